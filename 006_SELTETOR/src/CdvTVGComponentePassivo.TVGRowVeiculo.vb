' A vehicle row in a component grid: typing a plate or chassis makes the row look the vehicle up
' through the web services, check its restrictions, and then fill and lock the type, brand, model
' and year cells before the component combo is enabled. When no plate is used, the type, brand and
' model combos drive each other instead, from TipoChanged to MarcaChanged and on to the component
' list. While code fills cells itself, the flags m_MontandoDetalhesPlaca, m_MontandoDetalhes and
' bDuplicandoInfoUltimaLinha are set so the change handlers skip their own work. Cells are reached
' by their position in Controls: the first ten are the fixed cells, and per-column value or check
' cells start at index 10. Each change that alters the vehicle ends by pushing plate, brand,
' model, year and invoice data down the tree of child rows through linhasFilhasAtualizar.
Imports System.ServiceModel
Imports SELTETOR.CdvVeiculoSoapWS
Imports SELTETOR.CdvNotaFiscalSoapWS
Imports SELTETOR.CdvTipoVeiculoSoapWS
Imports SELTETOR.CdvModeloSoapWS
Imports SELTETOR.CdvPessoaSoapWS
Imports SELTETOR.CdvComponenteSoapWS
Imports NorteNix.Util.FunGen
Imports System.Text

Partial Public Class CdvTVGComponentePassivo
    Inherits System.Windows.Forms.UserControl

    Partial Public Class TVGRow
        Inherits System.Windows.Forms.Panel
        Implements SELTETOR.ICdvTVGRow

        'Detalhes do componente adicionado na linha

#Region "Controles"
        ''' <summary>
        ''' Rebuilds the per-column cells from index 10 to match the selected component. It does
        ''' nothing at all unless the row already holds more than the ten fixed cells.
        ''' </summary>
        Public Sub AjustaControlesComponente()
            Try
                If Me.Controls.Count > 10 Then
                    ' Removes from the last control down to index 10, so each remaining index
                    ' stays valid while items are taken out.
                    For i As Integer = Me.Controls.Count - 1 To 10 Step -1
                        Me.Controls.Remove(Me.Controls.Item(i))
                    Next
                    ' A selected component gets editable cells. Without one, every column gets a
                    ' hidden check box, so the row keeps the same number of controls as the column
                    ' list.
                    If m_nroIntComponente > 0 Then
                        ' A component with children may be picked once only, so its maximum is 1.
                        ' One without children uses its own qtdMaxPermitida.
                        m_iQtdMaximaPermitida = IIf(m_componenteED.listaFilhos IsNot Nothing, 1, m_componenteED.qtdMaxPermitida)
                        ' "Avulso" means the component has no children and no parent. Because it
                        ' already implies no children, the test further down reduces to
                        ' listaFilhos being Nothing.
                        m_bComponenteAvulso = (m_componenteED.listaFilhos Is Nothing And m_componenteED.nroIntComponentePai = 0)
                        m_bDerivadaPrincipal = (m_componenteED.indComponentePrincipal = "S")
                        m_bPrazoInclusao = (m_componenteED.indPrazoInclusao = "S")
                        ' Grouping columns are skipped, so they get no cell here. The new cells
                        ' are not added to Controls in this method; each is built with this row as
                        ' its owner.
                        For ColIndex As Integer = 10 To m_Owner.g_Columns.Count - 1
                            If Not m_Owner.g_Columns(ColIndex).Agrupador Then
                                ' Leaf components take a quantity in a value box. Components that
                                ' have children take a check box per column instead.
                                If (m_componenteED.listaFilhos Is Nothing Or m_bComponenteAvulso) Then
                                    Dim oVBC As TVGRow.ValueBoxCell = New TVGRow.ValueBoxCell(Me, ColIndex)
                                    ' A top-level row hides cells in "Acoplada" columns.
                                    ' m_iPrimeiroValor keeps the first visible column index, and
                                    ' it is set only while it is still zero.
                                    If m_linhaPai Is Nothing AndAlso m_Owner.g_Columns(ColIndex).IndAcoplada = tpIndAcoplada.Acoplada Then
                                        oVBC.Visible = False
                                    Else
                                        If m_iPrimeiroValor = 0 Then m_iPrimeiroValor = ColIndex
                                    End If
                                Else
                                    Dim oCBC As TVGRow.CheckBoxCell = New TVGRow.CheckBoxCell(Me, ColIndex)
                                    If m_linhaPai Is Nothing AndAlso m_Owner.g_Columns(ColIndex).IndAcoplada = tpIndAcoplada.Acoplada Then
                                        oCBC.Visible = False
                                    Else
                                        If m_iPrimeiroValor = 0 Then m_iPrimeiroValor = ColIndex
                                    End If
                                End If
                            End If
                        Next
                        ' The child rows are built from the component's children, and then icons
                        ' are set for them.
                        If m_componenteED.listaFilhos IsNot Nothing Then m_Owner.AddChildRow(Me, m_componenteED.listaFilhos)
                        m_Owner.addIcons(Me.LinhasFilhas)
                    Else
                        For ColIndex As Integer = 10 To m_Owner.g_Columns.Count - 1
                            Dim oCBC As TVGRow.CheckBoxCell = New TVGRow.CheckBoxCell(Me, ColIndex)
                            oCBC.Visible = False
                        Next
                        ' Zero marks that this row has no visible value column.
                        m_iPrimeiroValor = 0
                    End If

                    linhasFilhasAtualizar(Me)
                End If
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub
        ''' <summary>
        ''' Runs when the vehicle type combo changes. It clears the component, closes up the rows
        ''' below, and resets the cells that depend on the type before enabling new ones.
        ''' </summary>
        Sub TipoChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Try
                ' This is ignored while code is filling the row, so setting cell values from a
                ' lookup does not clear what was just filled.
                If Not (m_MontandoDetalhesPlaca OrElse bDuplicandoInfoUltimaLinha OrElse m_MontandoDetalhes) Then
                    If sender IsNot Nothing Then
                        LimparErrosAdicionadosDuranteSalvar(Me)

                        ' The component is cleared first, and then rows below are shifted to this
                        ' row's bottom edge, since the child rows may be gone.
                        LimpaComponente()
                        m_Owner.ReordenaLinhas(Me, Me.Top + Me.Height)
                        'os controles vão sendo adicionados: PLACA, MONTADORA, MARCA, ANO
                        'se o controle existe, desabilita
                        If Me.Controls.Count > 7 Then DesabilitaModelo()
                        ' Index thresholds used here: more than 6 controls means the brand cell
                        ' exists, more than 7 the model cell, more than 8 the year cell and more
                        ' than 9 the component cell.
                        If Me.Controls.Count > 8 Then DesabilitaAno()
                        ' The combo value is the type code. A value of 0 or less is treated as no
                        ' type, and it disables brand and component.
                        m_iCodTpVeiculo = CType(CType(sender, TVGRow.ComboCell).Value, Integer)
                        If m_iCodTpVeiculo > 0 Then
                            If Me.Controls.Count > 6 Then HabilitaMarca(CType(CType(sender, TVGRow.ComboCell).SelectedItem, CdvTipoVeiculoSoapWS.tipoVeiculoED))
                            ' The component list is loaded locally, with no restriction overrides
                            ' and nothing hidden.
                            If Me.Controls.Count > 9 Then HabilitaComponente(CType(CType(sender, TVGRow.ComboCell).SelectedItem, CdvTipoVeiculoSoapWS.tipoVeiculoED), True, False, False, False)
                        Else
                            If Me.Controls.Count > 6 Then DesabilitaMarca()
                            If Me.Controls.Count > 9 Then DesabilitaComponente()
                        End If

                        linhasFilhasAtualizar(Me)
                    End If
                End If
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub
        ''' <summary>
        ''' Runs when the brand changes. It needs the model cell (more than 7 controls) to do
        ''' anything.
        ''' </summary>
        Sub MarcaChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Try
                If Not (m_MontandoDetalhesPlaca OrElse bDuplicandoInfoUltimaLinha OrElse m_MontandoDetalhes) Then
                    If sender IsNot Nothing Then
                        LimparErrosAdicionadosDuranteSalvar(Me)
                        'os controles vão sendo adicionados: PLACA, MONTADORA, MARCA, ANO
                        'se o controle existe, desabilita
                        If Me.Controls.Count > 7 Then
                            m_nroIntMarca = CType(CType(sender, TVGRow.ComboCell).Value, Integer)
                            ' The year always depends on the model, so it is reset before the
                            ' model list is rebuilt for the new brand and current type.
                            DesabilitaAno()
                            If m_nroIntMarca > 0 Then
                                ' This removes the error raised with code 3 elsewhere in this
                                ' file, such as "Veículo não Encontrado".
                                ErroRemover(3)
                                HabilitaModelo(CType(CType(sender, TVGRow.ComboCell).Value, Integer), Me.CodTpVeiculo)
                            Else
                                DesabilitaModelo()
                            End If

                            linhasFilhasAtualizar(Me)
                        End If
                    End If
                End If
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub
        ''' <summary>
        ''' Runs when the plate/chassis cell changes. It looks the vehicle up, checks restrictions,
        ''' fills the row and then checks the invoice and cancellation certificate rules.
        ''' </summary>
        Sub PlacaChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Try
                ' Unlike the other handlers, this does not check m_MontandoDetalhesPlaca. During
                ' duplication or detail building, the Else branch below only marks the plate as
                ' informed.
                If Not (bDuplicandoInfoUltimaLinha OrElse m_MontandoDetalhes) Then
                    If sender IsNot Nothing Then
                        ' Any child rows belong to the previous vehicle, so they are removed and
                        ' the rows below are moved up before the lookup.
                        If Not Me.LinhasFilhas Is Nothing Then
                            m_Owner.linhasFilhasRemover(Me)
                            Me.LinhasFilhasLimpar()
                            m_Owner.ReordenaLinhas(Me, Me.Top + Me.Height)
                        End If
                        LimparErrosAdicionadosDuranteSalvar(Me)
                        If CType(sender, TVGRow.PlacaTextCell).PlacaChassi IsNot Nothing AndAlso CType(sender, TVGRow.PlacaTextCell).PlacaChassi.Length > 0 Then
                            Dim oVeiculoED As CdvVeiculoSoapWS.veiculoED = Nothing
                            ' The text is sorted by its untrimmed length. Seven characters that
                            ' pass VerificaFormatoPlaca count as a plate, 10 to 21 characters
                            ' count as a chassis, and under 7 characters that pass the old-plate
                            ' check also count as a plate. For example, a 17-character chassis
                            ' takes the second branch, while 8 or 9 characters fall to the Else
                            ' and clear the row.
                            If CType(sender, TVGRow.PlacaTextCell).PlacaChassi.Length = 7 AndAlso VerificaFormatoPlaca(CType(sender, TVGRow.PlacaTextCell).PlacaChassi) Then
                                oVeiculoED = New CdvVeiculoSoapWS.veiculoED
                                oVeiculoED.txtPlaca = CType(sender, TVGRow.PlacaTextCell).PlacaChassi.Trim
                            ElseIf CType(sender, TVGRow.PlacaTextCell).PlacaChassi.Length >= 10 And CType(sender, TVGRow.PlacaTextCell).PlacaChassi.Length <= 21 Then
                                oVeiculoED = New CdvVeiculoSoapWS.veiculoED
                                oVeiculoED.txtChassi = CType(sender, TVGRow.PlacaTextCell).PlacaChassi.Trim
                            ElseIf (CType(sender, TVGRow.PlacaTextCell).PlacaChassi.Length < 7 AndAlso VerificaFormatoPlacaAntiga(CType(sender, TVGRow.PlacaTextCell).PlacaChassi)) Then
                                oVeiculoED = New CdvVeiculoSoapWS.veiculoED
                                oVeiculoED.txtPlaca = CType(sender, TVGRow.PlacaTextCell).PlacaChassi.Trim
                            Else
                                placaLimpar(True)
                                Exit Sub
                            End If

                            Dim oVeiculoRetED As CdvVeiculoSoapWS.veiculoED
                            Dim aRestricoes() As tipoRestricoes
                            Dim sRestricoes As New StringBuilder
                            ' If registration or the restriction check fails, the message is shown
                            ' with code 0 and the row is left as it was.
                            Try
                                oVeiculoRetED = registraVeiculo(oVeiculoED)
                                aRestricoes = verificaRestricoesVeiculo(oVeiculoRetED, sRestricoes)
                            Catch ex As Exception
                                ErroAdicionar(ex.Message, 0)
                                Exit Sub
                            End Try

                            If oVeiculoRetED IsNot Nothing Then
                                ' Engine restrictions are ignored unless the vehicle is flagged
                                ' "S". The plate release comes from the service for the accredited
                                ' code and the plate of the vehicle found.
                                m_IgnoraRestMotor = IIf(oVeiculoRetED.indRestricaoMotor = "S", False, True)
                                m_IgnoraRestPlaca = mPessoaRN.possuiLiberacaoRestricaoPlaca(m_CodCredenciado, oVeiculoRetED.txtPlaca)
                                ' If filling m_VeiculoEDPlaca leaves it Nothing, the row reports
                                ' "Veículo não Encontrado" and is then cleared below.
                                PreencheVeiculoED(oVeiculoRetED, m_VeiculoEDPlaca)
                                If m_VeiculoEDPlaca IsNot Nothing Then
                                    ' Restrictions only block the row when some are returned and
                                    ' neither override is active. Slot 1 is compared with
                                    ' ContatarCRVA before slot 2 with ContatarDIVDES, so CRVA wins
                                    ' when both match.
                                    If (aRestricoes IsNot Nothing AndAlso aRestricoes.Length > 0) And Not (m_IgnoraRestMotor Or m_IgnoraRestPlaca) Then
                                        If aRestricoes(1) = tipoRestricoes.ContatarCRVA Then
                                            ErroAdicionar("VEÍCULO COM IMPEDIMENTOS DE CADASTRAMENTO. " & EnumDescription(tipoRestricoes.ContatarCRVA), 3)
                                            ' The type cells are locked and the handler returns
                                            ' early, so the vehicle's brand, model and year are
                                            ' never filled.
                                            TravaTipoVeiculo(True)
                                            Exit Sub
                                        ElseIf aRestricoes(2) = tipoRestricoes.ContatarDIVDES Then
                                            ErroAdicionar("VEÍCULO COM IMPEDIMENTOS DE CADASTRAMENTO. " & EnumDescription(tipoRestricoes.ContatarDIVDES), 3)
                                            TravaTipoVeiculo(True)
                                            Exit Sub
                                        End If
                                    End If
                                    ' The certificate rules run only when placaInformar has filled
                                    ' and locked the cells.
                                    If placaInformar(m_VeiculoEDPlaca, m_IgnoraRestMotor, m_IgnoraRestPlaca) Then
                                        ErroRemover(3)
                                        Dim ExigeCertidao As Boolean = False
                                        If NotaFiscalED IsNot Nothing Then
                                            ' The acquisition date decides when it is set.
                                            ' Otherwise the emission date is used. For example,
                                            ' with no acquisition date and an emission date on or
                                            ' after CdvDataExigeCertidao, a certificate is
                                            ' required.
                                            If NotaFiscalED.dthAquisicaoSpecified And (CDate(NotaFiscalED.dthAquisicao.ToString) >= CDate(CdvDataExigeCertidao)) Then
                                                ExigeCertidao = True
                                            ElseIf (Not NotaFiscalED.dthAquisicaoSpecified And NotaFiscalED.dthEmissaoSpecified) And (CDate(NotaFiscalED.dthEmissao.ToString) >= CDate(CdvDataExigeCertidao)) Then
                                                ExigeCertidao = True
                                            End If
                                            ' Vehicles flagged "S" for Calmetec authorization never
                                            ' trigger the certificate step.
                                            If ExigeCertidao And Not (oVeiculoRetED.indAutorizadoCalmetec.Equals("S")) Then
                                                ' Only a cancelled vehicle with no certificate text
                                                ' opens the certificate form. The reloaded vehicle
                                                ' then replaces m_VeiculoEDPlaca.
                                                If oVeiculoRetED.codSituacao = tpSituacaoVeiculo.Baixado AndAlso String.IsNullOrEmpty(oVeiculoRetED.txtCertidaoBaixa) Then
                                                    oVeiculoRetED = cadastrarCertidaoBaixa(CInt(m_VeiculoEDPlaca.nroIntVeiculo))
                                                    PreencheVeiculoED(oVeiculoRetED, m_VeiculoEDPlaca)
                                                End If
                                            End If
                                            ' With an invoice present, the row keeps its filled
                                            ' cells. Without one, the error below is followed by
                                            ' clearing the row.
                                            Exit Sub
                                        Else
                                            ErroAdicionar("Obrigatório informar a Nota Fiscal.", 3)
                                        End If
                                    End If
                                Else
                                    ErroAdicionar("Veículo não Encontrado.", 3)
                                End If
                            Else
                                ErroAdicionar("Veículo não Encontrado.", 3)
                                TravaTipoVeiculo(True)
                                Exit Sub
                            End If

                            ' This is reached after the missing-invoice error, when placaInformar
                            ' returns False, or when no vehicle data was filled. It undoes
                            ' whatever the row had filled.
                            placaLimpar(True)
                        Else
                            ' Empty or Nothing text reaches here, so the argument is always False.
                            placaLimpar(Not String.IsNullOrEmpty(CType(sender, TVGRow.PlacaTextCell).PlacaChassi))
                        End If
                    End If
                Else
                    ' Rows being duplicated or rebuilt keep their data, and are only flagged as
                    ' having a plate.
                    m_placaInformada = True
                End If
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub
        ''' <summary>
        ''' Fills the type, brand, model and year cells from the vehicle and locks them, then
        ''' enables the component list. It returns False without touching the row unless the model,
        ''' its type and its brand are all present.
        ''' </summary>
        Private Function placaInformar(ByVal VeiculoED As CdvEstoqueSoapWS.veiculoED, ByVal bIgnoraRestricaoMotor As Boolean, ByVal bIgnoraRestPlaca As Boolean) As Boolean
            Try
                If VeiculoED.modelo IsNot Nothing AndAlso VeiculoED.modelo.tipoVeiculoED IsNot Nothing AndAlso VeiculoED.modelo.marcaED IsNot Nothing Then
                    m_placaInformada = False
                    ' Setting combo values below fires TipoChanged and MarcaChanged. This flag
                    ' makes them skip their work until it is reset at the end or in the Catch.
                    m_MontandoDetalhesPlaca = True
                    m_iCodTpVeiculo = VeiculoED.modelo.tipoVeiculoED.codTipoVeiculo
                    ' A type missing from the owner's list is added to the combo so the vehicle's
                    ' type can still be shown.
                    If verificaListaTipoVeiculo(m_iCodTpVeiculo) Then
                        CType(Me.Controls(c_coluna_TIPOVEICULO), TVGRow.ComboCell).Value = m_iCodTpVeiculo
                    Else
                        CType(Me.Controls(c_coluna_TIPOVEICULO), TVGRow.ComboCell).AddItem(New CdvTipoVeiculoSoapWS.tipoVeiculoED() With {.codTipoVeiculo = m_iCodTpVeiculo, .codTipoVeiculoSpecified = True, .txtDescricao = VeiculoED.modelo.tipoVeiculoED.txtDescricao})
                    End If
                    ' Locking the type also locks the model search button, so the user cannot pick
                    ' another model for a looked-up vehicle.
                    CType(Me.Controls(c_coluna_TIPOVEICULO), TVGRow.ComboCell).Travado = True

                    CType(Me.Controls(tpColuna.PesquisaModelo), TVGRow.PesquisaBtnCell).Travado = True

                    m_nroIntMarca = VeiculoED.modelo.marcaED.nroIntMarca
                    ' Brand and model combos are emptied and given only the vehicle's own entry,
                    ' so no other choice is offered.
                    CType(Me.Controls(c_coluna_MARCA), TVGRow.ComboCell).Limpa(False)
                    CType(Me.Controls(c_coluna_MARCA), TVGRow.ComboCell).AddItem(New CdvMarcaSoapWS.marcaVO() With {.nomeMarca = VeiculoED.modelo.marcaED.nomeMarca, .nroIntMarca = VeiculoED.modelo.marcaED.nroIntMarca})
                    CType(Me.Controls(c_coluna_MARCA), TVGRow.ComboCell).Travado = True
                    m_nroIntModelo = VeiculoED.modelo.nroIntModelo
                    CType(Me.Controls(c_coluna_MODELO), TVGRow.ComboCell).Limpa(False)
                    CType(Me.Controls(c_coluna_MODELO), TVGRow.ComboCell).AddItem(New CdvModeloSoapWS.modeloVO() With {.nomeModelo = VeiculoED.modelo.nomeModelo, .nroIntModelo = VeiculoED.modelo.nroIntModelo})
                    CType(Me.Controls(c_coluna_MODELO), TVGRow.ComboCell).Travado = True

                    ' A known model year fills and locks the year cell. With a year of 0, the year
                    ' list for the model is enabled so the user can choose.
                    If VeiculoED.anoModelo > 0 Then
                        m_anoModelo = VeiculoED.anoModelo
                        CType(Me.Controls(c_coluna_ANO), TVGRow.ComboCell).Limpa(False)
                        CType(Me.Controls(c_coluna_ANO), TVGRow.ComboCell).addAno(CInt(VeiculoED.anoModelo))
                        CType(Me.Controls(c_coluna_ANO), TVGRow.ComboCell).Value = VeiculoED.anoModelo
                        CType(Me.Controls(c_coluna_ANO), TVGRow.ComboCell).Travado = True
                    Else
                        HabilitaAno(m_nroIntModelo)
                    End If

                    Dim bWS As Boolean = False

                    ' The component list is loaded locally with the vehicle's restriction
                    ' overrides. Controlled components are not hidden (bWS is False).
                    HabilitaComponente(New CdvTipoVeiculoSoapWS.tipoVeiculoED() With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = m_iCodTpVeiculo}, True, bIgnoraRestricaoMotor, bWS, bIgnoraRestPlaca)
                    ' This is set before checking quantities and updating children, so they see
                    ' the plate as informed. The function returns it as True.
                    m_placaInformada = True

                    ValidaQtdeMaxInformada()

                    linhasFilhasAtualizar(Me)
                    m_MontandoDetalhesPlaca = False

                    Return m_placaInformada
                Else
                    Return False
                End If
            Catch ex As Exception
                m_MontandoDetalhesPlaca = False
                Throw New System.Exception(ex.Message, ex)
            End Try
        End Function

        ''' <summary>
        ''' Shows the cancellation certificate form for the vehicle and returns the vehicle the form
        ''' holds. It returns Nothing if the form was disposed on creation or anything throws, since
        ''' the error is handled here.
        ''' </summary>
        Private Function cadastrarCertidaoBaixa(ByVal nroIntVeiculo As Integer) As SELTETOR.CdvVeiculoSoapWS.veiculoED
            Try
                Dim frmCertidao As SELTETOR.FrmCertidaoBaixa = New SELTETOR.FrmCertidaoBaixa(nroIntVeiculo)
                If Not frmCertidao.IsDisposed Then
                    ShowForm(frmCertidao, True)
                    ' With no certificate given, only vehicles whose origin state is "RS" block
                    ' the row: the error is shown and the component combo is disabled.
                    If Not frmCertidao.temCertidao Then
                        Dim UFOrigem As String = consultaOrigemVei(New CdvVeiculoSoapWS.veiculoED With {.nroIntVeiculoSpecified = True, .nroIntVeiculo = m_VeiculoEDPlaca.nroIntVeiculo, .txtPlaca = m_VeiculoEDPlaca.txtPlaca, .txtChassi = m_VeiculoEDPlaca.txtChassi})
                        If UFOrigem.Equals("RS") Then
                            ErroAdicionar("Informar o número da Certidão de Baixa", 3)
                            DesabilitaComponente()
                        End If
                    Else
                        ' A certificate entered in the form is saved through the vehicle service
                        ' before the vehicle is returned.
                        CCdvGen.CreateWS(GetType(CdvVeiculoSoapWS.VeiculoSoapClient)).altera(frmCertidao.veiculoED)
                    End If
                    Return frmCertidao.veiculoED
                End If
            Catch ex As Exception
                TrataErro(ex)
            End Try
            Return Nothing
        End Function


        ''' <summary>
        ''' Returns True when the type code is in the owner's type list. Otherwise the preset False
        ''' is returned.
        ''' </summary>
        Private Function verificaListaTipoVeiculo(ByVal iCodTipoVeiculo As Integer) As Boolean
            Try
                Dim bExiste As Boolean = False
                verificaListaTipoVeiculo = bExiste
                For Each oVeiculo As CdvTipoVeiculoSoapWS.tipoVeiculoED In m_Owner.ListaTPVeiculos
                    If oVeiculo.codTipoVeiculo = iCodTipoVeiculo Then
                        Return True
                    End If
                Next
            Catch ex As Exception
                Throw New System.Exception(ex.Message, ex)
            End Try
        End Function
        ''' <summary>
        ''' Pushes this row's vehicle data down to each child, depth first. Each child receives its
        ''' direct parent's values right after that parent was updated, so the whole subtree ends up
        ''' with the same vehicle, and each child re-checks its maximum quantity.
        ''' </summary>
        Private Sub linhasFilhasAtualizar(ByRef oRow As TVGRow)
            Try
                If Not oRow.LinhasFilhas Is Nothing AndAlso oRow.LinhasFilhas.Count > 0 Then
                    For Each lFilha As TVGRow In oRow.LinhasFilhas
                        lFilha.LinhasFilhasAtualizaPropriedades(oRow.VeiculoEDPlaca, oRow.nroIntMarca, oRow.nroIntModelo,
                                                                   oRow.AnoModelo, oRow.PlacaInformada, oRow.NotaFiscalED)
                        lFilha.ValidaQtdeMaxInformada()
                        If Not lFilha.LinhasFilhas Is Nothing AndAlso lFilha.LinhasFilhas.Count > 0 Then
                            linhasFilhasAtualizar(lFilha)
                        End If
                    Next
                End If
            Catch ex As Exception
                Throw New System.Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' Resets the row to having no vehicle. The flag keeps the combo events from reacting while
        ''' cells are emptied, and it is cleared again on both the normal and the error path.
        ''' </summary>
        Private Sub placaLimpar(Optional ByVal bTravar As Boolean = False)
            Try
                m_MontandoDetalhesPlaca = True
                CType(Me.Controls(c_coluna_ANO), TVGRow.ComboCell).Limpa(True)
                CType(Me.Controls(c_coluna_MODELO), TVGRow.ComboCell).Limpa(True)
                CType(Me.Controls(c_coluna_MARCA), TVGRow.ComboCell).Limpa(True)
                CType(Me.Controls(c_coluna_TIPOVEICULO), TVGRow.ComboCell).Desmarca()
                ' When a plate is required (m_ExigePlaca), the type stays locked until a valid
                ' plate fills the row.
                TravaTipoVeiculo(m_ExigePlaca)
                m_nroIntMarca = 0
                m_nroIntModelo = 0
                m_anoModelo = 0
                m_iCodTpVeiculo = 0
                m_placaInformada = False
                m_VeiculoEDPlaca = Nothing
                ValidaQtdeMaxInformada()
                ' Component errors are cleared on every descendant row, because their components
                ' no longer match a vehicle.
                If Not LinhasFilhas Is Nothing Then linhasFilhasErroLimpar(LinhasFilhas)
                CType(Me.Controls(c_coluna_COMPONENTE), TVGRow.ComboCell).Limpa(True)
                ' Children receive the zeroed brand, model and year and the Nothing vehicle.
                linhasFilhasAtualizar(Me)

                m_MontandoDetalhesPlaca = False
            Catch ex As Exception
                m_MontandoDetalhesPlaca = False
                Throw New System.Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' Removes the error for a column from every row in the tree. Descendants are cleared
        ''' before their parent, and every item must be a TVGRow for the loop's cast to succeed.
        ''' </summary>
        Private Sub linhasFilhasErroLimpar(ByVal Rows As List(Of ICdvTVGRow), _
                                           Optional ByVal iColuna As tpColuna = tpColuna.Componente)
            Try
                For Each lFilha As TVGRow In Rows
                    If Not lFilha.LinhasFilhas Is Nothing AndAlso lFilha.LinhasFilhas.Count > 0 Then
                        linhasFilhasErroLimpar(lFilha.LinhasFilhas, iColuna)
                    End If
                    lFilha.ErroRemover(iColuna)
                Next
            Catch ex As Exception
                Throw New System.Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' The combo's own HabilitaComponente takes the type in fourth place, after the motor
        ''' override, so the arguments are reordered here.
        ''' </summary>
        Sub HabilitaComponente(ByVal TipoVeiculoED As CdvTipoVeiculoSoapWS.tipoVeiculoED, ByVal bCargaLocal As Boolean, ByVal bIgnoraRestricaoMotor As Boolean, _
                                          ByVal bOcultaControlados As Boolean, ByVal bIgnoraRestPlaca As Boolean)
            Try
                CType(Me.Controls(c_coluna_COMPONENTE), TVGRow.ComboCell).HabilitaComponente(True, bCargaLocal, bIgnoraRestricaoMotor, TipoVeiculoED, bOcultaControlados, bIgnoraRestPlaca)
            Catch ex As Exception
                Throw New System.Exception(ex.Message, ex)
            End Try

        End Sub
        Sub HabilitaMarca(ByVal TipoVeiculoED As CdvTipoVeiculoSoapWS.tipoVeiculoED)
            Try
                CType(Me.Controls(c_coluna_MARCA), TVGRow.ComboCell).HabilitaMarca(True, TipoVeiculoED)
            Catch ex As Exception
                Throw New System.Exception(ex.Message, ex)
            End Try
        End Sub
        Sub HabilitaModelo(ByVal iNroIntMarca As Integer, ByVal iCodTpVeiculo As Integer)
            Try
                CType(Me.Controls(c_coluna_MODELO), TVGRow.ComboCell).HabilitaModelo(True, iNroIntMarca, iCodTpVeiculo)
            Catch ex As Exception
                Throw New System.Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' Disabling the model also resets m_nroIntModelo to 0.
        ''' </summary>
        Sub DesabilitaModelo()
            Try
                CType(Me.Controls(c_coluna_MODELO), TVGRow.ComboCell).HabilitaModelo(False, 0, 0)
                m_nroIntModelo = 0
            Catch ex As Exception
                Throw New System.Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' Disabling the brand also resets m_nroIntMarca to 0.
        ''' </summary>
        Sub DesabilitaMarca()
            Try
                CType(Me.Controls(c_coluna_MARCA), TVGRow.ComboCell).HabilitaMarca(False, Nothing)
                m_nroIntMarca = 0
            Catch ex As Exception
                Throw New System.Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' Disabling the component resets m_nroIntComponente to 0. With no component,
        ''' AjustaControlesComponente builds only hidden cells.
        ''' </summary>
        Sub DesabilitaComponente()
            Try
                CType(Me.Controls(c_coluna_COMPONENTE), TVGRow.ComboCell).HabilitaComponente(False, True, False, Nothing, False, False)
                m_nroIntComponente = 0
            Catch ex As Exception
                Throw New System.Exception(ex.Message, ex)
            End Try
        End Sub
        Sub HabilitaAno(ByVal iNroIntModelo As Integer)
            Try
                CType(Me.Controls(c_coluna_ANO), TVGRow.ComboCell).HabilitaAno(True, iNroIntModelo)
            Catch ex As Exception
                Throw New System.Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' Unlike the model and brand versions, this leaves m_anoModelo as it is.
        ''' </summary>
        Sub DesabilitaAno()
            Try
                CType(Me.Controls(c_coluna_ANO), TVGRow.ComboCell).HabilitaAno(False, 0)
            Catch ex As Exception
                Throw New System.Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' The type combo and the model search button are always locked or unlocked together.
        ''' </summary>
        Private Sub TravaTipoVeiculo(ByVal bTrava As Boolean)
            Try
                CType(Me.Controls(c_coluna_TIPOVEICULO), TVGRow.ComboCell).Travado = bTrava
                CType(Me.Controls(tpColuna.PesquisaModelo), TVGRow.PesquisaBtnCell).Travado = bTrava
            Catch ex As Exception
                Throw New System.Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' Enables or disables the fixed cells, and the first value cell only when it is a value
        ''' box, since a check-box row leaves it alone. Any exception is discarded.
        ''' </summary>
        Public Sub SomenteLeitura(ByVal bSomenteLeitura As Boolean)
            Try
                CType(Me.Controls(c_coluna_PLACA), TVGRow.PlacaTextCell).Enabled = Not bSomenteLeitura
                CType(Me.Controls(c_coluna_TIPOVEICULO), TVGRow.ComboCell).Enabled = Not bSomenteLeitura
                CType(Me.Controls(tpColuna.PesquisaModelo), TVGRow.PesquisaBtnCell).Enabled = Not bSomenteLeitura
                CType(Me.Controls(c_coluna_MARCA), TVGRow.ComboCell).Enabled = Not bSomenteLeitura
                CType(Me.Controls(c_coluna_MODELO), TVGRow.ComboCell).Enabled = Not bSomenteLeitura
                CType(Me.Controls(c_coluna_ANO), TVGRow.ComboCell).Enabled = Not bSomenteLeitura
                CType(Me.Controls(c_coluna_COMPONENTE), TVGRow.ComboCell).Enabled = Not bSomenteLeitura
                If TypeOf Me.Controls(VALCELL_INI) Is TVGRow.ValueBoxCell Then
                    CType(Me.Controls(VALCELL_INI), TVGRow.ValueBoxCell).Enabled = Not bSomenteLeitura
                End If
            Catch ex As Exception

            End Try

        End Sub
#End Region

        Partial Public Class PlacaTextCell
            Inherits System.Windows.Forms.Panel
            ''' <summary>
            ''' Backing field for contemPlaca. Nothing in this file assigns it except the property
            ''' setter.
            ''' </summary>
            Private bContemPlaca As Boolean
            ''' <summary>
            ''' Places the cell in the row, as tall as the row and narrower than the plate column by
            ''' c_ErrorTab, which leaves room for the error marker. The name takes the owner's
            ''' ContaLinhas, and the plate editor is built with this cell as its owner.
            ''' </summary>
            Public Sub New(ByVal Parent As TVGRow)
                Try
                    Me.Parent = Parent
                    Me.Top = 0
                    Me.Height = Parent.Height
                    Me.Width = Parent.m_Owner.g_Columns(tpColuna.Placa).Width - c_ErrorTab
                    Me.Name = "PLACA" & Parent.m_Owner.ContaLinhas
                    Dim objPlacaCtrl As CtrlPlaca = New CtrlPlaca(Me)

                Catch ex As Exception
                    Throw New System.Exception(ex.Message, ex)
                End Try
            End Sub
            Public Property contemPlaca() As Boolean
                Get
                    Return bContemPlaca
                End Get
                Set(ByVal value As Boolean)
                    bContemPlaca = value
                End Set
            End Property
        End Class
    End Class
End Class
