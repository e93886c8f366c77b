' Handles editing for one row of the passive-component grid. It clears and fills the row's
' invoice, plate, vehicle, make, model, year and component cells, and reacts when the user edits
' them. The flags m_MontandoDetalhesPlaca and m_MontandoDetalhes are raised while cells are filled
' from code, so the change handlers skip their work during that time. Quantity and check cells
' feed m_ValoresColunas, the per-row list of selected quantities that ValorTotalPorIndicador sums.
' Component changes query a SOAP web service, reset the child rows through the owner grid and
' trigger a relayout. Errors are attached to a column's control through m_prValRowEditing, and the
' component column is the default.
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Web.Services.Protocols
Imports Microsoft.VisualBasic
Imports System.Web.Services.Description
Imports NorteNix.Controls.Wizards
Imports NorteNix.Util

Partial Public Class CdvTVGComponentePassivo
    Inherits System.Windows.Forms.UserControl

    Partial Public Class TVGRow
        Inherits System.Windows.Forms.Panel
        Implements SELTETOR.ICdvTVGRow

        'Controle de Editing das Linhas

        Public Sub LimpaLinha(ByVal bTravado As Boolean)
            Try
                ' Raising this flag first makes ModeloChanged, ComponenteChanged and
                ' ModeloAnoChanged ignore any change events fired while the combos below are
                ' cleared; it is lowered again at the end of the method.
                m_MontandoDetalhesPlaca = True

                ' Zero is the "nothing selected" value for these cached ids:
                ' CarregaInformacoesUltimaLinha and ComponenteChanged test them with "> 0".
                m_iCodTpVeiculo = 0
                m_nroIntMarca = 0
                m_nroIntModelo = 0
                m_nroIntComponente = 0
                m_bCodBarrasLido = False
                m_componenteED = Nothing

                ' A locked reset (bTravado True) leaves the invoice cell's value and lock
                ' untouched; only an unlocked reset clears it, and the assignment below then
                ' always sets Travado to False.
                If Not bTravado Then
                    Me.SetaNF(String.Empty)
                    DirectCast(Me.Controls(c_coluna_NF), TextBoxCell).Travado = bTravado
                End If

                Me.SetaPlaca(String.Empty)

                ' The plate cell is unlocked in both cases, while the vehicle-type combo takes its
                ' lock from bTravado.
                DirectCast(Me.Controls(c_coluna_PLACA), PlacaTextCell).Travado = False

                DirectCast(Me.Controls(c_coluna_TIPOVEICULO), ComboCell).Desmarca()
                DirectCast(Me.Controls(c_coluna_TIPOVEICULO), ComboCell).Travado = bTravado

                DirectCast(Me.Controls(c_coluna_MARCA), ComboCell).Limpa(True)
                DirectCast(Me.Controls(c_coluna_MODELO), ComboCell).Limpa(True)
                ' Unlike the other combos, the year combo is cleared with False.
                DirectCast(Me.Controls(c_coluna_ANO), ComboCell).Limpa(False)

                DirectCast(Me.Controls(c_coluna_COMPONENTE), ComboCell).Limpa(True)
                ' Runs while the suppression flag is still up, so adjusting the component controls
                ' cannot re-enter the change handlers.
                AjustaControlesComponente()


                m_MontandoDetalhesPlaca = False

                ' The owner removes the child rows before the row's own list is emptied, so the
                ' owner still sees the children listed when it removes them.
                If LinhasFilhas.Count > 0 Then
                    m_Owner.linhasFilhasRemover(Me)
                    LinhasFilhasLimpar()
                End If

            Catch ex As Exception
                ' Rethrows with the same message and keeps the original exception as the inner
                ' exception.
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Handler for quantity (ValueBoxCell) edits. It keeps m_ValoresColunas with one entry per
        ''' CodSitPecaEstoque/IndAcoplada pair of the edited column, then re-runs the cell rules for
        ''' the row.
        ''' </summary>
        Public Sub CellEdited(ByVal sender As Object, ByVal e As EventArgs)
            Try
                If Not sender Is Nothing Then
                    ' Errors left by an earlier save attempt are cleared before the new value is
                    ' processed.
                    LimparErrosAdicionadosDuranteSalvar(Me)
                    Dim cell As ValueBoxCell = CType(sender, ValueBoxCell)
                    Dim row As TVGRow = CType(cell.Parent, TVGRow)

                    Me.ErroRemover(c_coluna_COMPONENTE)

                    ' A positive quantity inserts or replaces the entry for the column's indicator
                    ' pair. Zero or a negative value removes that entry instead.
                    If cell.Valor > 0 Then
                        Dim valor As New ValorCelula
                        valor.CodSitPecaEstoque = m_Owner.g_Columns(cell.Coluna).CodSitPecaEstoque
                        valor.IndAcoplada = m_Owner.g_Columns(cell.Coluna).IndAcoplada
                        valor.QtdSelecionada = cell.Valor
                        valor.Coluna = cell.Coluna
                        valor.EstoqueSalvo = False

                        If m_ValoresColunas.Count > 0 Then
                            Dim size As Boolean = False
                            ' Entries match by indicator pair, not by column. For example, with an
                            ' entry holding 2 for the same pair, typing 5 removes it and appends a
                            ' new entry with 5, so two columns sharing a pair share one entry.
                            For Each iValue As ValorCelula In m_ValoresColunas
                                'Coluna pode ter os dois indicadores se não for especializada
                                If iValue.CodSitPecaEstoque = valor.CodSitPecaEstoque AndAlso _
                                iValue.IndAcoplada = valor.IndAcoplada Then
                                    m_ValoresColunas.Remove(iValue)
                                    m_ValoresColunas.Add(valor)
                                    size = True
                                    ' The loop exits right after the list it is enumerating has
                                    ' been changed, so enumeration never continues over the
                                    ' modified collection.
                                    Exit For
                                End If
                            Next
                            If Not size Then
                                m_ValoresColunas.Add(valor)
                            End If
                        Else
                            m_ValoresColunas.Add(valor)
                        End If
                    Else
                        If m_ValoresColunas.Count > 0 Then
                            ' Same pair match as above. Only the first matching entry is removed,
                            ' and the loop exits at once after the removal.
                            For Each iValue As ValorCelula In m_ValoresColunas
                                If iValue.CodSitPecaEstoque = m_Owner.g_Columns(cell.Coluna).CodSitPecaEstoque AndAlso _
                                iValue.IndAcoplada = m_Owner.g_Columns(cell.Coluna).IndAcoplada Then
                                    m_ValoresColunas.Remove(iValue)
                                    Exit For
                                End If
                            Next
                        End If
                    End If

                    ' Runs after m_ValoresColunas is up to date, so the rules see the new
                    ' quantities together with the owner's exclusion list and error table.
                    CCdvGen.RegrasValidarCelulaAlterada(row, m_Owner.c_ExcludentesLista, m_Owner.c_ExcludencesErros)

                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Handler for check cells. The inclusion column only asks the owner to re-check the
        ''' selection. Every other check column acts as a single choice within the row.
        ''' </summary>
        Public Sub CellChecked(ByVal sender As Object, ByVal e As EventArgs)
            Try
                If Not sender Is Nothing Then
                    Dim cell As CheckBoxCell
                    Dim row As TVGRow
                    LimparErrosAdicionadosDuranteSalvar(Me)
                    cell = CType(sender, CheckBoxCell)
                    row = CType(cell.Parent, TVGRow)

                    If cell.Coluna <> c_coluna_INCLUSAO Then

                        Me.ErroRemover(c_coluna_COMPONENTE)

                        If cell.Checked Then

                            'Remover erro caso já tenha sido apresentado e usuário selecione item manualmente
                            If Not Me.LinhaPai Is Nothing Then
                                If Me.LinhaPai.ErroExiste Then
                                    If String.Equals(Me.LinhaPai.ErroDescription, "O componente Principal e pelo menos mais um componente da estrutura devem ser informados e acoplados.", StringComparison.OrdinalIgnoreCase) Then
                                        Me.LinhaPai.ErroRemover()
                                    End If
                                End If
                            End If

                            ' Single choice: the list is emptied so that only the newly checked
                            ' column's entry, with quantity 1, remains.
                            m_ValoresColunas.Clear()

                            Dim valor As New ValorCelula
                            valor.CodSitPecaEstoque = m_Owner.g_Columns(cell.Coluna).CodSitPecaEstoque
                            valor.IndAcoplada = m_Owner.g_Columns(cell.Coluna).IndAcoplada
                            valor.QtdSelecionada = 1
                            valor.Coluna = cell.Coluna
                            valor.EstoqueSalvo = False

                            m_ValoresColunas.Add(valor)

                            ' Every control from VALCELL_INI up to ContaColunas - 1 is cast to
                            ' CheckBoxCell. The sender is skipped by comparing hash codes, and the
                            ' others are unchecked. If unchecking raises this handler again, the
                            ' else branch finds the sender still checked and leaves the list
                            ' alone.
                            For i As Integer = VALCELL_INI To (m_Owner.ContaColunas - 1)
                                Dim cellAux As TVGRow.CheckBoxCell = CType(row.Controls(i), TVGRow.CheckBoxCell)
                                If Not cellAux.GetHashCode = cell.GetHashCode Then
                                    If cellAux.Checked Then
                                        cellAux.Checked = False
                                    End If
                                End If
                            Next


                        Else

                            ' The counter is declared outside the loop so its final value can be
                            ' tested afterwards.
                            Dim i As Integer

                            For i = VALCELL_INI To (m_Owner.ContaColunas - 1)
                                Dim cellAux As TVGRow.CheckBoxCell = CType(row.Controls(i), TVGRow.CheckBoxCell)
                                If cellAux.Checked Then
                                    Exit For
                                End If
                            Next

                            ' The loop ends with i = ContaColunas only when no cell is checked.
                            ' For example, with ContaColunas 10 and nothing checked, i ends at 10
                            ' and the list is cleared; if a cell at 7 is checked, Exit For leaves
                            ' i at 7 and the list is kept.
                            If i = m_Owner.ContaColunas Then
                                m_ValoresColunas.Clear()
                            End If

                        End If

                        CCdvGen.RegrasValidarCelulaAlterada(row, m_Owner.c_ExcludentesLista, m_Owner.c_ExcludencesErros)
                    Else
                        ' Checking the inclusion column never touches m_ValoresColunas or the cell
                        ' rules.
                        m_Owner.VerificaSelecao()
                    End If

                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Replaces the component combo's items with a single entry built from the given id and
        ''' name. Unlike SetaMarca and SetaModelo, it does not update the cached id
        ''' m_nroIntComponente.
        ''' </summary>
        Public Sub SetaComponente(ByVal iNroComponente As Integer, ByVal sNome As String)
            Try
                ' This flag makes ComponenteChanged skip the events raised by clearing and
                ' refilling the combo, so no web service query or child-row reset happens here.
                m_MontandoDetalhes = True

                ' If the row has no control at this index yet, the call does nothing instead of
                ' failing on the index.
                If Me.Controls.Count > c_coluna_COMPONENTE Then
                    DirectCast(Me.Controls(c_coluna_COMPONENTE), TVGRow.ComboCell).Limpa(True)
                    Dim c As ComboCell = DirectCast(Me.Controls(c_coluna_COMPONENTE), TVGRow.ComboCell)
                    Dim vo As New SELTETOR.CdvComponenteSoapWS.componenteVO()
                    vo.nroIntComponente = iNroComponente
                    vo.nomeComponente = sNome
                    c.AddItem(vo)
                End If

                m_MontandoDetalhes = False

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public Sub SetaNF(ByVal sNFCodigo As String)
            Try
                If Me.Controls.Count > c_coluna_NF Then
                    DirectCast(Me.Controls(c_coluna_NF), TextBoxCell).Valor = sNFCodigo
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' The year combo ends up holding only the given year, wrapped in a veiculoED. m_anoModelo
        ''' is not updated here.
        ''' </summary>
        Public Sub SetaAno(ByVal lAno As Long)
            Try
                If Me.Controls.Count > c_coluna_ANO Then
                    DirectCast(Me.Controls(c_coluna_ANO), TVGRow.ComboCell).Limpa(True)
                    DirectCast(Me.Controls(c_coluna_ANO), TVGRow.ComboCell).AddItem(New SELTETOR.CdvVeiculoSoapWS.veiculoED With {.anoModelo = lAno})
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public Sub SetaMarca(ByVal nroIntMarca As Integer, ByVal sNome As String)
            Try
                If Me.Controls.Count > c_coluna_MARCA Then
                    DirectCast(Me.Controls(c_coluna_MARCA), TVGRow.ComboCell).Limpa(True)
                    Dim c As ComboCell = DirectCast(Me.Controls(c_coluna_MARCA), TVGRow.ComboCell)
                    Dim vo As New SELTETOR.CdvMarcaSoapWS.marcaVO
                    vo.nomeMarca = sNome
                    vo.nroIntMarca = nroIntMarca
                    c.AddItem(vo)
                    ' The cached make id is what CarregaInformacoesUltimaLinha copies from the
                    ' previous row.
                    m_nroIntMarca = nroIntMarca
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public Sub SetaModelo(ByVal nroIntModelo As Integer, ByVal sNome As String)
            Try
                If Me.Controls.Count > c_coluna_MODELO Then
                    DirectCast(Me.Controls(c_coluna_MODELO), TVGRow.ComboCell).Limpa(True)
                    Dim c As ComboCell = DirectCast(Me.Controls(c_coluna_MODELO), TVGRow.ComboCell)
                    Dim vo As New SELTETOR.CdvModeloSoapWS.modeloVO
                    vo.nomeModelo = sNome
                    vo.nroIntModelo = nroIntModelo
                    c.AddItem(vo)
                    m_nroIntModelo = nroIntModelo
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
        Public Sub SetaTpVeiculo(ByVal iCodTPVeiculo As Integer)
            Try
                If Me.Controls.Count > c_coluna_TIPOVEICULO Then
                    ' Selects by value among the combo's existing items instead of replacing the
                    ' item list as the make and model setters do.
                    DirectCast(Me.Controls(c_coluna_TIPOVEICULO), TVGRow.ComboCell).Value = iCodTPVeiculo
                    m_iCodTpVeiculo = iCodTPVeiculo
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public Sub SetaPlaca(ByVal sPlacaChassi As String)
            Try
                If Me.Controls.Count > c_coluna_PLACA Then
                    DirectCast(Me.Controls(c_coluna_PLACA), TVGRow.PlacaTextCell).SetaPlacaChassi(sPlacaChassi)
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Runs only when the row shows a general error or an error raised during save.
        ''' ErroRemover() with no argument targets the component column, so that error is cleared
        ''' twice, together with the invoice and plate errors.
        ''' </summary>
        Private Sub LimparErrosAdicionadosDuranteSalvar(ByVal filho As CdvTVGComponentePassivo.TVGRow)
            If filho.ErroExiste = True Or filho.ErroSalvar = True Then
                filho.ErroRemover()
                filho.ErroRemover(c_coluna_NF)
                filho.ErroRemover(c_coluna_PLACA)
                filho.ErroRemover(c_coluna_COMPONENTE)
            End If

        End Sub

        ''' <summary>
        ''' Sums QtdSelecionada over entries whose IndAcoplada equals the requested one. A zero
        ''' CodSitPecaEstoque argument accepts every stock situation. For example, with entries
        ''' {Acoplada, A, 2} and {Acoplada, B, 3}, the total is 5 with a zero situation and 2 with
        ''' situation A.
        ''' </summary>
        Public Function ValorTotalPorIndicador(Optional ByVal paramIndAcoplada As tpIndAcoplada = tpIndAcoplada.Acoplada, _
                                               Optional ByVal paramCodSitPecaEstoque As tpCodSitPecaEstoque = tpCodSitPecaEstoque.ND, _
                                               Optional ByVal bLerEstoqueJunto As Boolean = False) As Integer Implements ICdvTVGRow.ValorTotalPorIndicador
            Try
                Dim iValor As Integer = 0

                For Each v As ValorCelula In m_ValoresColunas

                    If v.IndAcoplada <> paramIndAcoplada Then
                        Continue For
                    End If

                    If paramCodSitPecaEstoque <> 0 AndAlso v.CodSitPecaEstoque <> paramCodSitPecaEstoque Then
                        Continue For
                    End If

                    iValor += v.QtdSelecionada

                Next

                Return iValor

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        'DUPLICAR INFORMAÇÕES DA LINHA ANTERIOR
        Public Function CarregaInformacoesUltimaLinha() As Boolean
            Try
                ' The copy source is the second-to-last row, on the assumption that the current
                ' row is the last one. With one row or fewer, nothing is copied and True is
                ' returned.
                If m_Owner.g_Rows.Count > 1 Then
                    Dim rowAux As TVGRow = m_Owner.g_Rows(m_Owner.g_Rows.Count - 2)
                    ' A plate takes priority. Otherwise make and model are both copied when either
                    ' one is positive, even if the other is zero. A previous row with neither is
                    ' the only case that returns False.
                    If rowAux.PlacaInformada Then
                        DirectCast(Me.Controls(c_coluna_PLACA), TVGRow.PlacaTextCell).Value = rowAux.Placa
                    ElseIf rowAux.m_nroIntMarca > 0 OrElse rowAux.m_nroIntModelo > 0 Then 'IDENTIFICADO
                        DirectCast(Me.Controls(c_coluna_MARCA), TVGRow.ComboCell).Value = rowAux.m_nroIntMarca
                        DirectCast(Me.Controls(c_coluna_MODELO), TVGRow.ComboCell).Value = rowAux.m_nroIntModelo
                    Else
                        Return False
                    End If
                End If
                Return True
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        Public Sub ErroAdicionar(ByVal sDescription As String, Optional ByVal iColunaErro As Integer = 0) Implements ICdvTVGRow.ErroAdicionar
            Try
                'DEFINE UMA COLUNA PADRAO CASO A COLUNA NÃO SEJA PASSADA
                If iColunaErro = 0 Then
                    iColunaErro = c_coluna_COMPONENTE
                End If

                m_prValRowEditing.SetError(Me.Controls(iColunaErro), sDescription)
                ' Records whether the owner was saving when the error was added, which
                ' LimparErrosAdicionadosDuranteSalvar later checks.
                Me.ErroSalvar = m_Owner.SalvarEmAndamento
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public Sub ErroRemover(Optional ByVal iColunaErro As Integer = 0) Implements ICdvTVGRow.ErroRemover
            Try
                'DEFINE UMA COLUNA PADRAO CASO A COLUNA NÃO SEJA PASSADA
                If iColunaErro = 0 Then
                    iColunaErro = c_coluna_COMPONENTE
                End If

                m_prValRowEditing.RemoveError(Me.Controls(iColunaErro))

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public Sub ControleFocar(ByVal bFazerScroll As Boolean, Optional ByVal iColunaControle As Integer = 0) Implements ICdvTVGRow.ControleFocar
            Try
                ' Unlike the error methods, here column 0 is used as given. For composite cells,
                ' focus goes to the first inner control when it can take focus.
                If Me.Controls(iColunaControle).CanFocus Then
                    If Me.Controls(iColunaControle).Controls.Count > 0 AndAlso Me.Controls(iColunaControle).Controls(0).CanFocus Then
                        Me.Controls(iColunaControle).Controls(0).Focus()
                    Else
                        Me.Controls(iColunaControle).Focus()
                    End If

                    If bFazerScroll Then
                        ' Scrolls only when the row lies below the visible height. For example,
                        ' with tvgScroll.Height 300, row Height 20 and Top 500, 500 > 280, so
                        ' Value becomes 220 and the row's bottom lines up with the bottom of the
                        ' view.
                        If Me.Top > (tvgScroll.Height - Me.Height) Then
                            tvgScroll.Value = Me.Top - (tvgScroll.Height - Me.Height)
                        End If
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Friend Function ValidaQtdeMaxInformada() As Boolean
            Try
                ' Checked only when a plate is informed and a component is loaded. Components with
                ' indDiversaPeca "S" are limited by c_QtdMaxComponentes; all others use their own
                ' qtdMaxPermitida. For example, a limit of 2 with ValorTotal 3 adds the error and
                ' returns False.
                If Me.PlacaInformada AndAlso Not Me.m_componenteED Is Nothing AndAlso _
                    ((Me.ValorTotal > Me.m_componenteED.qtdMaxPermitida And Me.m_componenteED.indDiversaPeca <> "S") _
                    Or (Me.ValorTotal > c_QtdMaxComponentes And Me.m_componenteED.indDiversaPeca = "S")) Then
                    Me.ErroAdicionar("Quantidade Informada Excede o Limite Máximo", c_coluna_COMPONENTE)
                    Return False
                Else
                    ' Every other case, including no plate or no component loaded, clears the
                    ' component error and counts as valid.
                    Me.ErroRemover(c_coluna_COMPONENTE)
                    Return True
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        Friend Sub LinhasFilhasLimpar()
            Try
                Me.g_LinhasFilhas.Clear()
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Friend Sub LinhasFilhasAdicionar(ByVal childRow As TVGRow)
            Try
                Me.g_LinhasFilhas.Add(childRow)
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Friend Sub LinhasFilhasAtualizaPropriedades(ByVal p_VeiculoEDPlaca As SELTETOR.CdvEstoqueSoapWS.veiculoED, _
                                                    ByVal p_nroIntMarca As Integer, _
                                                    ByVal p_nroIntModelo As Integer, _
                                                    ByVal p_anoModelo As Long, _
                                                    ByVal p_placaInformada As Boolean, _
                                                    ByVal p_notaFiscal As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
            'Não pode ser relativo à row, pois uma das colunas é Compontente que exige estes dados

            m_VeiculoEDPlaca = p_VeiculoEDPlaca
            ' Only fields are set here and no cell is updated, so a child row carries its parent's
            ' vehicle, invoice and year data for its component column.
            m_nroIntMarca = p_nroIntMarca
            m_nroIntModelo = p_nroIntModelo
            m_anoModelo = p_anoModelo
            m_placaInformada = p_placaInformada
            m_notaFiscalED = p_notaFiscal

        End Sub

        Friend Sub ControlesAdicionar(ByVal bLinhaFilha As Boolean)
            Try
                ' Grouping columns get no cell. Every other column gets a cell built with this row
                ' and, for most types, the column index; the local variables are not used after
                ' construction.
                For i As Integer = 0 To (m_Owner.g_Columns.Count - 1)

                    If m_Owner.g_Columns(i).Agrupador Then
                        Continue For
                    End If

                    Select Case i
                        'CHECK BOX (PARA SERVIÇO OU CHECK LIST OU PARA MARCACAO DE DIVERSAS)
                        Case c_coluna_INCLUSAO
                            Dim c As New CheckBoxCell(Me, i)
                            ' Reads as Visible = (bLinhaFilha = False), so these cells are visible
                            ' only on main rows.
                            c.Visible = bLinhaFilha = False
                        Case c_coluna_NROCOMPONENTE, c_coluna_NF
                            Dim t As New TextBoxCell(Me, i)
                            t.Visible = bLinhaFilha = False
                        Case c_coluna_PLACA
                            Dim t As New PlacaTextCell(Me)
                            t.Visible = bLinhaFilha = False
                        Case tpColuna.PesquisaModelo
                            Dim pb As New PesquisaBtnCell(Me)
                            pb.Visible = bLinhaFilha = False
                        Case c_coluna_TIPOVEICULO, c_coluna_MARCA, c_coluna_MODELO, c_coluna_ANO, c_coluna_COMPONENTE
                            ' A child row edits its component through a tree cell. The identifying
                            ' combos are created on child rows too, but stay hidden there.
                            If bLinhaFilha And i = c_coluna_COMPONENTE Then 'EDITA COMPONENTE SOMENTE SE FOR LINHA FILHA
                                Dim tv As New TreeViewCell(Me, i, False)
                            Else
                                Dim c As New TVGRow.ComboCell(Me, i)
                                c.Visible = bLinhaFilha = False
                            End If
                        Case Else
                            ' Value columns on child rows use quantity boxes when more than one
                            ' unit is allowed or the component is standalone (avulso); otherwise
                            ' they use the single-choice check cells handled by CellChecked. Main
                            ' rows get hidden check cells.
                            If bLinhaFilha Then
                                'CHECK BOX (para selecionar da grid da linha)
                                If m_iQtdMaximaPermitida > 1 Or m_bComponenteAvulso Then
                                    Dim c As New ValueBoxCell(Me, i)
                                    'ACOPLADOS COM INDICADOR APRESENTADOS INDEVIDAMENTE
                                    If m_linhaPai Is Nothing AndAlso m_Owner.g_Columns(i).IndAcoplada = tpIndAcoplada.Acoplada Then
                                        c.Visible = False
                                    End If
                                Else
                                    Dim c As New TVGRow.CheckBoxCell(Me, i)
                                    If m_linhaPai Is Nothing AndAlso m_Owner.g_Columns(i).IndAcoplada = tpIndAcoplada.Acoplada Then
                                        c.Visible = False
                                    End If
                                End If
                            Else
                                Dim c As New TVGRow.CheckBoxCell(Me, i)
                                c.Visible = False
                            End If

                    End Select

                Next

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public Sub ModeloAnoChanged(ByVal sender As Object, ByVal e As EventArgs)
            Try
                ' Ignored while either fill flag is raised. It otherwise stores the selected year
                ' and pushes it to the child rows.
                If Not (m_MontandoDetalhesPlaca OrElse m_MontandoDetalhes) Then
                    If Not sender Is Nothing Then
                        LimparErrosAdicionadosDuranteSalvar(Me)

                        m_anoModelo = CLng(TryCast(sender, ComboCell).Value)
                        Me.linhasFilhasAtualizar(Me)
                    End If
                End If
            Catch ex As Exception
                ' Unlike the setters, event handlers report errors through FunGen.TrataErro
                ' instead of rethrowing them.
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Public Sub ModeloChanged(ByVal sender As Object, ByVal e As EventArgs)
            Try

                'Incluída verificação de duplicação
                'Se estiver montando detalhes da placa lida, não mexer
                If Not (Me.m_MontandoDetalhesPlaca OrElse bDuplicandoInfoUltimaLinha OrElse m_MontandoDetalhes) Then
                    If Not sender Is Nothing Then
                        LimparErrosAdicionadosDuranteSalvar(Me)

                        If Me.Controls.Count > c_coluna_ANO Then

                            m_nroIntModelo = CInt(TryCast(sender, ComboCell).Value)

                            ' A positive model clears the plate error and enables the year combo
                            ' for that model. Zero disables the year combo.
                            If m_nroIntModelo > 0 Then
                                Me.ErroRemover(c_coluna_PLACA)
                                HabilitaAno(CInt(TryCast(sender, ComboCell).Value))
                            Else
                                DesabilitaAno()
                            End If

                            Me.linhasFilhasAtualizar(Me)
                        End If
                    End If
                End If
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Resets all cached component state and the child rows, then re-adjusts the component
        ''' controls.
        ''' </summary>
        Private Sub LimpaComponente()
            Try
                m_componenteED = Nothing
                m_nroIntComponente = 0

                ' Here the check is only that the child list exists, so removal and reordering
                ' also run when it is empty. Reordering starts just below this row.
                If Not Me.LinhasFilhas Is Nothing Then
                    m_Owner.linhasFilhasRemover(Me)
                    LinhasFilhasLimpar()
                    m_Owner.ReordenaLinhas(Me, Me.Top + Me.Height)
                End If

                m_iQtdMaximaPermitida = 0
                m_bComponenteAvulso = False
                m_bDerivadaPrincipal = False
                m_bPrazoInclusao = False

                AjustaControlesComponente()

            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub
        Public Sub ComponenteChanged(ByVal sender As Object, ByVal e As EventArgs)
            Try

                'Incluída verificação de duplicação
                'Se estiver montando detalhes da placa lida, não mexer
                If Not (Me.m_MontandoDetalhesPlaca OrElse bDuplicandoInfoUltimaLinha OrElse m_MontandoDetalhes) Then
                    If Not sender Is Nothing Then
                        ' Runs first and sets m_nroIntComponente to 0 before the comparison below.
                        LimpaComponente()
                        LimparErrosAdicionadosDuranteSalvar(Me)
                        Dim bLimpaControles As Boolean
                        ' Because of that reset, this compares the new value with 0. For example,
                        ' reselecting component 5 gives True, while choosing 0 gives False, which
                        ' skips AjustaControlesComponente below; LimpaComponente has already
                        ' called it in that case.
                        bLimpaControles = (TryCast(sender, ComboCell).Value <> m_nroIntComponente)
                        m_nroIntComponente = CInt(TryCast(sender, ComboCell).Value)

                        If m_nroIntComponente > 0 Then
                            ' The SOAP client comes from CCdvGen.CreateWS. The Specified flag must
                            ' be True for the web service serializer to send the numeric id, and
                            ' the query is also filtered by tpSituacao "A".
                            Dim ws As SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient = CType(CCdvGen.CreateWS(GetType(SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient)), SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient)
                            'DEIXAR PREPARADO PARA VOLTAR A CONSULTAR POR ÁRVORES, BASTA TROCAR ESTA LINHA
                            m_componenteED = ws.consultaHierarquicaComponenteReduzido(New SELTETOR.CdvComponenteSoapWS.componenteED() With {.nroIntComponenteSpecified = True, .nroIntComponente = m_nroIntComponente, .tpSituacao = "A"})
                        Else
                            m_componenteED = Nothing
                        End If

                        'LIMPA FILHOS SE EXISTIREM
                        If Not Me.LinhasFilhas Is Nothing Then
                            m_Owner.linhasFilhasRemover(Me)
                            LinhasFilhasLimpar()
                            m_Owner.ReordenaLinhas(Me, Me.Top + Me.Height)
                        End If

                        m_iQtdMaximaPermitida = 0
                        m_bComponenteAvulso = False
                        m_bDerivadaPrincipal = False
                        m_bPrazoInclusao = False

                        ' Child rows are refreshed with the new component before the owner redraws
                        ' the grid layout.
                        Me.linhasFilhasAtualizar(Me)
                        If bLimpaControles Then
                            AjustaControlesComponente()
                        End If
                        m_Owner.atualizaLayout(False)
                    End If
                End If
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

    End Class

End Class
