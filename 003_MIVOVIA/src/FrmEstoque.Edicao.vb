Imports SELTETOR
Imports SELTETOR.CdvEstoqueSoapWS
Imports System.Windows.Forms
Imports NorteNix.MDI
Imports NorteNix.Util
Imports NorteNix.Controls.Gerais

Partial Public Class FrmEstoque
    Inherits NorteNix.MDI.Forms.BaseDadosControle


    ''' <summary>
    ''' Editar and Alterar open the component condition and the notes for editing; every other
    ''' action shows the item read-only.
    ''' </summary>
    Public Sub New(ByVal tpTela As SELTETOR.tpAcaoTela, ByVal estoqueED As estoqueED)
        InitializeComponent()
        ' If consulta or MontaTela fails, TrataErro handles the error and the form still exists.
        ' It keeps only the fields filled before the failure.
        Try
            mTipoTela = tpTela
            mEstoqueRN = CCdvGen.CreateWS(GetType(EstoqueSoapClient))
            ' Reservations are listed through the same client instance as the stock calls.
            mEstoqueReservaRN = mEstoqueRN
            ' Only nroIntEstoque is taken from the argument, and the whole record is reloaded from
            ' the service. The Specified flag must be True, or the number is left out of the
            ' request.
            mEstoqueED = mEstoqueRN.consulta(New estoqueED With {.nroIntEstoque = estoqueED.nroIntEstoque, .nroIntEstoqueSpecified = True})
            MontaTela()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub MontaTela()
        ' bEdita decides both the title and which controls are editable at the end of MontaTela.
        Dim bEdita As Boolean = (mTipoTela = tpAcaoTela.Editar OrElse mTipoTela = tpAcaoTela.Alterar)
        ' The title adds the CDV sequence number. For example, sequence 123 in edit mode gives
        ' "Editar Estoque [123]".
        Me.Text = IIf(bEdita, "Editar Estoque", "Detalhes Estoque") & " [" & mEstoqueED.nroSequencialCdv & "]"

        ' The credentialed-party panel is shown only when the user is not logged in as CDV.
        pnCredenciado.Visible = Not CCdvGen.CDVLogado
        txtCredenciado.Text = mEstoqueED.codCredenciado
        txtSituacao.Text = CCdvGen.BuscaDescricaoSituacao(mEstoqueED.tpSituacao)

        'Geral
        txtGeralSequencial.Text = mEstoqueED.nroSequencialCdv.ToString
        If mEstoqueED.componenteED IsNot Nothing Then txtGeralComponente.Text = mEstoqueED.componenteED.nomeComponente
        txtGeralEtiquetaEmitida.Text = CCdvGen.BuscaDescricaoSimNao(mEstoqueED.indImpressaoEtiqueta)
        txtGeralComponenteAcoplado.Text = CCdvGen.BuscaDescricaoSimNao(mEstoqueED.indAcoplado)
        txtGeralComponenteDesmontado.Text = CCdvGen.BuscaDescricaoSimNao(mEstoqueED.indDesmontado)
        ' The entry date is filled only when the service marked it as present. Otherwise the field
        ' keeps its default text.
        If mEstoqueED.dtEntradaSpecified Then dhGeralDataEntrada.Text = mEstoqueED.dtEntrada.ToShortDateString
        txtObs.Text = mEstoqueED.txtObs
        txtSituacaoPeca.Text = CCdvGen.BuscaDescricaoSituacaoPeca(CInt(mEstoqueED.codSitPecaEstoque))
        CCdvGen.montaComboSituacaoPeca(cbSituacaoPeca, False)
        ' The combo must be filled before its Value is set, so that the stored condition code can
        ' be selected.
        cbSituacaoPeca.Value = mEstoqueED.codSitPecaEstoque

        'Veículo
        If mEstoqueED.veiculoED IsNot Nothing Then
            txtVeiculoPlaca.Text = mEstoqueED.veiculoED.txtPlaca
            txtVeiculoChassi.Text = mEstoqueED.veiculoED.txtChassi
            txtVeiculoCertidao.Text = mEstoqueED.veiculoED.txtCertidaoBaixa
        End If
        If mEstoqueED.modeloED IsNot Nothing Then
            ' Without a brand, only the model name is shown. With one, the result looks like
            ' "Brand/Model".
            txtVeiculoMarcaModelo.Text = IIf(mEstoqueED.modeloED.marcaED Is Nothing, "", mEstoqueED.modeloED.marcaED.nomeMarca & "/") & mEstoqueED.modeloED.nomeModelo
        End If
        ' A model year of 0 or less is treated as missing and left blank.
        If mEstoqueED.modeloAno IsNot Nothing AndAlso mEstoqueED.modeloAno.ano > 0 Then txtVeiculoAnoModelo.Text = mEstoqueED.modeloAno.ano.ToString
        lbPendenteValidacao.Visible = (mEstoqueED.indPendenteValidacaoCalmetec = "S")

        'Responsável técnico
        txtRgResponsavel.Text = mEstoqueED.nroRgRT
        ' The date shows only when it is later than Date.MinValue. prOk writes that same value
        ' when a condition change clears the RT validation, so a cleared record shows an empty
        ' date.
        If mEstoqueED.dthValidacaoRT > Date.MinValue Then txtDtValidacaoResponsavel.Text = mEstoqueED.dthValidacaoRT.ToShortDateString
        ' Any code other than these four leaves the validation-type field empty.
        Select Case mEstoqueED.tpValidacaoRT
            Case "S" : txtTipoValidacao.Text = "Sim"
            Case "R" : txtTipoValidacao.Text = "Reutilizável"
            Case "P" : txtTipoValidacao.Text = "Passível de Reutilização"
            Case "N" : txtTipoValidacao.Text = "Não Reutilizável"
        End Select

        'Notas fiscais
        If mEstoqueED.notaFiscalEntradaED IsNot Nothing Then
            With mEstoqueED.notaFiscalEntradaED
                txtNotaFiscalCod.Text = .nroNumeroInformadoCdv
                txtNotaFiscalSerieNNF.Text = .nroNumero & "/" & .nroSerie
                txtNotaFiscalCPFCNPJ.Text = .nroCnpjcpf
                txtNotaFiscalNomeRazaoSocial.Text = .nomePessoa
                txtTipoOperacaoEntrada.Text = DescricaoOperacao(.tpOperacao)
            End With
        End If
        If mEstoqueED.notaFiscalSaidaED IsNot Nothing Then
            With mEstoqueED.notaFiscalSaidaED
                txtNotaFiscalSaidaSerieNNF.Text = .nroNumero & "/" & .nroSerie
                txtNotaFiscalSaidaCPFCNPJ.Text = .nroCnpjcpf
                txtNotaFiscalSaidaNomeRazaoSocial.Text = .nomePessoa
                txtTipoOperacaoSaida.Text = DescricaoOperacao(.tpOperacao)
            End With
        End If
        ' Only reservations in situation "A" are fetched, and only the first one returned fills
        ' the inclusion date and NF-e key.
        Dim reservas() As estoqueReservaED = mEstoqueReservaRN.listaReservados(New estoqueReservaPesqED With {.nroIntEstoque = mEstoqueED.nroIntEstoque, .tpSituacao = "A"})
        If reservas IsNot Nothing AndAlso reservas.Length > 0 Then
            txtDataInclusao.Text = reservas(0).dthInclusaoReserva.ToString
            txtChaveAcessoNfe.Text = reservas(0).nroChaveAcessoNFe
        End If

        'Derivados e movimentação
        MontaDerivadas(mEstoqueRN.consultaHierarquicaEstoque(mEstoqueED, False))
        lsvEstoqueMovimentacao.View = View.Details
        lsvEstoqueMovimentacao.FullRowSelect = True
        Dim movimentos() As estoqueNotaFiscalED = mEstoqueRN.listaEstoqueMovimentacao(New estoqueNotaFiscalED With {.estoqueED = mEstoqueED})
        If movimentos IsNot Nothing Then
            For Each mov As estoqueNotaFiscalED In movimentos
                ' Movements with no attached invoice are skipped, so the list can have fewer rows
                ' than the service returned.
                If mov.notaFiscalED Is Nothing Then Continue For
                With mov.notaFiscalED
                    Dim item As New ListViewItem(.nroNumeroInformadoCdv)
                    item.SubItems.Add(.nroNumero & "/" & .nroSerie)
                    item.SubItems.Add(.tpNotaFiscal)
                    item.SubItems.Add(DescricaoOperacao(.tpOperacao))
                    item.SubItems.Add(CCdvGen.BuscaDescricaoSituacao(.tpSituacao))
                    ' An emission date of Date.MinValue counts as missing and shows as an empty
                    ' column.
                    item.SubItems.Add(IIf(.dthEmissao > Date.MinValue, .dthEmissao.ToShortDateString, ""))
                    lsvEstoqueMovimentacao.Items.Add(item)
                End With
            Next
        End If

        'Modo da tela
        cbSituacaoPeca.Visible = bEdita
        ' In edit mode the combo replaces the read-only condition text. Both controls sit in the
        ' same place, and only one is visible at a time.
        txtSituacaoPeca.Visible = Not bEdita
        If bEdita Then
            txtObs.ReadOnly = False
        Else
            txtObs.ReadOnly = True
            ' In view mode the OK control is read-only, so prOk_OKClick is not reached to save.
            prOk.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Turns an operation code ("C", "V", ...) into its text, as the tpNotaFiscalOperacao and
    ''' tpNotaFiscalOperacao_text enums pair them by value.
    ''' </summary>
    Private Function DescricaoOperacao(ByVal sCodigo As String) As String
        ' The two enums are matched by integer value, so their members must stay in the same
        ' numeric order.
        For Each op As tpNotaFiscalOperacao In [Enum].GetValues(GetType(tpNotaFiscalOperacao))
            If CCdvGen.EnumDescription(op) = sCodigo Then Return CCdvGen.EnumDescription(CType(CInt(op), tpNotaFiscalOperacao_text))
        Next
        ' A code with no matching description comes back unchanged. For example, an unlisted "X"
        ' shows as "X".
        Return sCodigo
    End Function

    Private Function Valida() As Boolean
        prValidacao.Clear()
        ' The condition is required only in edit mode, when the combo is visible.
        If cbSituacaoPeca.Visible AndAlso String.IsNullOrEmpty(cbSituacaoPeca.Text) Then
            prValidacao.SetError(cbSituacaoPeca, "Informe a situação do componente.")
        End If
        ' Valida is true only when no error was set on the form.
        Return prValidacao.Count = 0
    End Function

    Private Function Salva() As Boolean
        Try
            ' The record the service returns replaces the local one. If the call fails, the edited
            ' values stay in mEstoqueED and False is returned.
            mEstoqueED = mEstoqueRN.alteraEstoque(mEstoqueED)
            Return True
        Catch ex As Exception
            FunGen.TrataErro(ex)
            Return False
        End Try
    End Function


    Private Sub MontaDerivadas(ByVal listaDerivadas As estoqueHierarquicoVO)
        Try
            Dim itemX As New System.Windows.Forms.ListViewItem
            Dim Imagem As Integer = 0

            lsvEstoqueDerivados.View = View.Details
            lsvEstoqueDerivados.FullRowSelect = True

            ' When the item has no children, nothing is listed and the column width is left
            ' unchanged.
            If Not listaDerivadas.listaFilhos Is Nothing Then
                Dim idxFilho As Integer
                For idxFilho = 0 To listaDerivadas.listaFilhos.Length - 1
                    ' Direct children use image 0 and indent level 0.
                    itemX = New ListViewItem(listaDerivadas.listaFilhos(idxFilho).nomeReduzido, 0)

                    itemX.SubItems.Add(IIf(listaDerivadas.listaFilhos(idxFilho).indAcoplado = "S", "Sim", "Não"))

                    itemX.IndentCount = 0
                    ' Only coupled parts ("S") are listed.
                    If listaDerivadas.listaFilhos(idxFilho).indAcoplado = "S" Then
                        lsvEstoqueDerivados.Items.Add(itemX)
                    End If

                    ' Grandchildren are checked even when their parent was not listed, so one can
                    ' appear indented with no visible parent.
                    If Not listaDerivadas.listaFilhos(idxFilho).listaFilhos Is Nothing Then
                        Dim idxNeto As Integer

                        For idxNeto = 0 To listaDerivadas.listaFilhos(idxFilho).listaFilhos.Length - 1
                            ' The last grandchild gets image 0 and the others image 1; with three
                            ' grandchildren, indexes 0 and 1 get 1 and index 2 gets 0.
                            Imagem = IIf(idxNeto = listaDerivadas.listaFilhos(idxFilho).listaFilhos.Length - 1, 0, 1)

                            ' Grandchildren go into the list right after their parent's row and
                            ' are indented one level.
                            itemX = New ListViewItem(listaDerivadas.listaFilhos(idxFilho).listaFilhos(idxNeto).nomeReduzido, Imagem)

                            itemX.SubItems.Add(IIf(listaDerivadas.listaFilhos(idxFilho).listaFilhos(idxNeto).indAcoplado = "S", "Sim", "Não"))

                            itemX.IndentCount = 1
                            If listaDerivadas.listaFilhos(idxFilho).listaFilhos(idxNeto).indAcoplado = "S" Then
                                lsvEstoqueDerivados.Items.Add(itemX)
                            End If
                        Next
                    End If
                Next

                ' The width is recalculated once, after all rows are added.
                ResizeListDerivadas()
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ResizeListDerivadas()
        Try
            ' The first column takes all but 250 pixels; a 600-pixel list gives it 350.
            lsvEstoqueDerivados.Columns(0).Width = lsvEstoqueDerivados.Width - 250
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btFechar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        ' Closing the form ends the view with no save.
        Try
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prOk_OKClick(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        If Valida() Then
            ' When the combo is hidden, the stored condition is left unchanged and only the notes
            ' are copied.
            If Me.cbSituacaoPeca.Visible Then
                ' A changed condition clears the RT number and sets the RT validation date to
                ' Date.MinValue; keeping the same condition leaves both as they were.
                If Me.mEstoqueED.codSitPecaEstoque <> Me.cbSituacaoPeca.Value Then
                    Me.mEstoqueED.nroRgRT = String.Empty
                    Me.mEstoqueED.dthValidacaoRT = Date.MinValue
                End If
                ' The combo value is copied into the record even when it is unchanged.
                Me.mEstoqueED.codSitPecaEstoque = Me.cbSituacaoPeca.Value
            End If
            ' The notes are always copied from the text box, whether or not the combo is visible.
            Me.mEstoqueED.txtObs = Me.txtObs.Text

            ' Listeners are told only after a successful save, and before the form closes.
            If Salva() Then
                CCdvGen.Aviso("Alteração efetuada com sucesso!", "Confirmação de operação", MsgBoxStyle.OkOnly)
                RaiseEvent estoqueAtualizado()
                Me.Close()
            End If


        End If
    End Sub

    ''' <summary>
    ''' This delegate has no parameters, so listeners are not told which record changed and must
    ''' reload it themselves.
    ''' </summary>
    Public Delegate Sub estoqueAtualizadoEventHandler()
End Class
