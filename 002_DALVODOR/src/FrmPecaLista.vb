' Searches parts through the CdvPecaWS web service and lists them in the dtgPecas grid, 50 rows
' per page, sorted ascending by nomeReduzido. Localizar builds a pecaED filter from the code box,
' the name combo and the two radio groups, and records the same criteria as text for the grid's
' criteria bar. A new search clears the grid and restarts the paging offset held in mPropLista,
' while the grid's "more" button keeps both and fetches the next page. Any change to a criterion
' clears the listed rows. The Details and Edit menu items open FrmPeca for the single selected
' row, and Edit also requires the ALTERAR permission.
Imports SELTETOR
Imports NorteNix
Imports SELTETOR.CCdvGen
Imports SELTETOR.tpAcaoTela
Imports NorteNix.Util.Relatorios
Imports NorteNix.Util.FunGen
Imports NorteNix.Controls

Public Class FrmPecaLista

#Region " Instanciando Objetos "

    ''' <summary>
    ''' Web service client created once in the constructor and reused by every Localizar call.
    ''' </summary>
    Private mPecaRN As CdvPecaWS.CdvPecaRNImplClient
    ''' <summary>
    ''' Paging state shared across Localizar calls: quantidade is the page size and primeiro is the
    ''' row offset of the next request.
    ''' </summary>
    Private mPropLista As CdvPecaWS.propriedadesLista
    ''' <summary>
    ''' Edit permission, bound to the Edit menu item and checked again when that item is clicked.
    ''' </summary>
    Private mPermEditar As Servidor.Permissoes.Permissao

#End Region

#Region " Métodos e Funções Locais "

    Public Sub New()

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()


        Try
            mPecaRN = Servidor.FunServ.CreateObjWebService(GetType(CdvPecaWS.CdvPecaRNImplClient))
            mPropLista = New CdvPecaWS.propriedadesLista
            ' With 50 rows per page, the first request covers rows 0 to 49, and primeiro then
            ' moves to 50 for the "more" request.
            mPropLista.quantidade = 50
            mPropLista.primeiro = 0
            Dim oOrdem As New CdvPecaWS.ordem
            oOrdem.propriedade = "nomeReduzido"
            oOrdem.crescente = True
            ' A single fixed sort key keeps the row order stable from one page to the next.
            mPropLista.ordenacao = New SELTETOR.CdvPecaWS.ordem() {oOrdem}
            ' The environment is part of the history key, so each environment keeps its own
            ' history of typed names.
            cboNome.NomeChaveHistorico = "CDV_Peca_nomeReduzido_" & Servidor.FunServ.getMTM.Ambiente

            'Permissões
            mPermEditar = goPermObjAcao("CDV").getPermissao("PECA", "ALTERAR")
            ' Binding the menu item to the permission here is paired with the Autorizado check in
            ' dtgPecas_ItemMenuClicado.
            dtgPecas.getItemMenu("mnuPRLObjEditar").SetaPermissao(mPermEditar)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub HabilitarItensMenu()
        Dim bHabilita As Boolean

        Try
            ' Detalhes and Editar read ItemEDSelecionado without checking it for Nothing, so both
            ' items are enabled only when exactly one row is selected and it holds a data object.
            bHabilita = (dtgPecas.ContaItensSelecionados = 1 AndAlso dtgPecas.ItemEDSelecionado IsNot Nothing)

            dtgPecas.getItemMenu("mnuPRLObjDetalhes").Enabled = bHabilita
            dtgPecas.getItemMenu("mnuPRLObjEditar").Enabled = bHabilita

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub Localizar(ByVal bMais As Boolean)
        Dim oPeca As CdvPecaWS.pecaED
        Dim aPecas As CdvPecaWS.pecaED()
        Dim oStr As Text.StringBuilder

        Try
            oPeca = New CdvPecaWS.pecaED
            ' A new search drops the old rows and restarts at offset 0. A "more" request keeps the
            ' rows and the current offset so the new page is appended.
            If Not bMais Then
                If dtgPecas.ContaItens > 0 Then
                    dtgPecas.ListClear()
                End If
                mPropLista.primeiro = 0
            End If

            oStr = New Text.StringBuilder

            ' Val reads leading digits, so "12a" filters on 12, while "abc" or "0" gives 0 and no
            ' code filter is sent.
            If Not String.IsNullOrEmpty(txtCodigo.Text.Trim) AndAlso Val(txtCodigo.Text) > 0 Then
                oPeca.nroIntPeca = Val(txtCodigo.Text)
                ' The Specified flag is set so that the numeric code is included in the request.
                oPeca.nroIntPecaSpecified = True
                oStr.Append("Código: ")
                oStr.Append(txtCodigo.Text.Trim)
                oStr.AppendLine()
            End If

            If Not String.IsNullOrEmpty(cboNome.Text.Trim) Then
                oPeca.nomeReduzido = cboNome.Text.Trim
                oStr.Append("Nome Reduzido: ")
                oStr.Append(cboNome.Text.Trim)
                oStr.AppendLine()
            End If

            ' If no situation radio is checked, tpSituacao stays unset, but a line break is still
            ' appended below.
            If rdoSituacaoAtivo.Checked Then
                oPeca.tpSituacao = "A"
                oStr.Append("Situação: Ativo")
            ElseIf rdoSituacaoInativo.Checked Then
                oPeca.tpSituacao = "I"
                oStr.Append("Situação: Inativo")
            ElseIf rdoSituacaoTodos.Checked Then
                oPeca.tpSituacao = "T"
                oStr.Append("Situação: Todos")
            End If
            oStr.AppendLine()

            If rdoIndDiversasSim.Checked Then
                oPeca.indDiversa = "S"
                oStr.Append("Peças Diversas: Sim")
            ElseIf rdoIndDiversasNao.Checked Then
                oPeca.indDiversa = "N"
                oStr.Append("Peças Diversas: Não")
            Else
                oStr.Append("Peças Diversas: Todos")
            End If
            oStr.AppendLine()

            dtgPecas.BarraCriteriosInfoMsg = oStr.ToString
            ' The criteria text is assigned before the call, so it is shown even when the search
            ' fails or finds nothing.
            aPecas = mPecaRN.lista(oPeca, mPropLista)

            If aPecas IsNot Nothing Then
                If aPecas.Length > 0 Then
                    dtgPecas.AddElemento(aPecas)
                    dtgPecas.AjustaTamanhoColunas()
                    ' The offset moves by the page size, not by the number of rows received.
                    mPropLista.primeiro += mPropLista.quantidade
                    ' "More" stays enabled only after a full page. Receiving 50 of 50 rows enables
                    ' it, and receiving 37 disables it. If exactly 50 rows remained, the next
                    ' request comes back empty and simply disables the button.
                    dtgPecas.BotaoRodapeEnabled = (mPropLista.quantidade = aPecas.Length)
                Else
                    ' The "no parts found" warning appears only for a new search. An empty "more"
                    ' page just disables the button.
                    If Not bMais Then
                        CCdvGen.Aviso("Nenhuma peça encontrada.", Nothing)
                    End If
                    dtgPecas.BotaoRodapeEnabled = False
                End If
            Else
                If Not bMais Then
                    CCdvGen.Aviso("Nenhuma peça encontrada.", Nothing)
                End If
                dtgPecas.BotaoRodapeEnabled = False
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub Detalhes()
        Dim oFrm As FrmPeca
        Dim oED As CdvPecaWS.pecaED

        ' Relies on HabilitarItensMenu having enabled this item only for a single selected row
        ' with a data object.
        oED = dtgPecas.ItemEDSelecionado
        oFrm = New FrmPeca(tpAcaoTela.Detalhes, oED.nroIntPeca)
        ShowForm(oFrm, False)
    End Sub

    Private Sub Editar()
        Dim oFrm As FrmPeca
        Dim oED As CdvPecaWS.pecaED

        oED = dtgPecas.ItemEDSelecionado
        oFrm = New FrmPeca(tpAcaoTela.Alterar, oED.nroIntPeca)
        ShowForm(oFrm, False)
    End Sub

#End Region

#Region " dtgPecas "

    Private Sub dtgPecas_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgPecas.BotaoLimparClick
        Try
            If dtgPecas.ContaItens > 0 Then
                dtgPecas.ListClear()
            End If

            ResetaCamposPesquisa(Me.Controls)

            rdoSituacaoAtivo.Checked = True
            rdoIndDiversasTodos.Checked = True

            ' The grid is told to skip its own automatic clearing, because the list and fields
            ' were already cleared here.
            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgPecas_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgPecas.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgPecas_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgPecas.BotaoMaisClick
        Try
            Localizar(True)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgPecas_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgPecas.CellAddValue
        Dim oED As CdvPecaWS.pecaED
        Dim sColuna As String

        Try
            sColuna = e.ColunaED.Name

            ' Coded values in these two columns are shown through their descriptions. All other
            ' columns keep the value the grid supplies.
            If sColuna = "indDiversa" Then
                oED = e.ObjetoED
                e.ValorCelula = BuscaDescricaoSimNao(oED.indDiversa)
                oED = Nothing

            ElseIf sColuna = "tpSituacao" Then
                oED = e.ObjetoED
                e.ValorCelula = BuscaDescricaoSituacao(oED.tpSituacao)
                oED = Nothing
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgPecas_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgPecas.HabilitaItensMenuLista
        Try
            HabilitarItensMenu()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgPecas_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgPecas.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjDetalhes"
                    Detalhes()
                Case "mnuPRLObjEditar"
                    ' Checking the permission again means a click on the item cannot open the
                    ' editor without authorization.
                    If mPermEditar.Autorizado Then
                        Editar()
                    End If
            End Select
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " Eventos dos Controles "

#Region " cboNome "

    ''' <summary>
    ''' One handler serves both the name and the code boxes, so every keystroke clears the rows and
    ''' the grid never shows results for outdated criteria.
    ''' </summary>
    Private Sub cboNome_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNome.TextChanged, txtCodigo.TextChanged
        Try
            dtgPecas.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " rdoSituacao... "

    ''' <summary>
    ''' CheckedChanged also fires on the radio being unchecked, so switching between options clears
    ''' the list twice, which does no harm.
    ''' </summary>
    Private Sub rdoSituacaoAtivo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSituacaoAtivo.CheckedChanged
        Try
            dtgPecas.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoSituacaoInativo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSituacaoInativo.CheckedChanged
        Try
            dtgPecas.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoSituacaoTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSituacaoTodos.CheckedChanged
        Try
            dtgPecas.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " rdoIndDiversas... "

    ''' <summary>
    ''' Like the situation radios, any change to the diversas choice clears the results until the
    ''' next search.
    ''' </summary>
    Private Sub rdoIndDiversasSim_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoIndDiversasSim.CheckedChanged
        Try
            dtgPecas.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoIndDiversasNao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoIndDiversasNao.CheckedChanged
        Try
            dtgPecas.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoIndDiversasTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoIndDiversasTodos.CheckedChanged
        Try
            dtgPecas.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#End Region

End Class
