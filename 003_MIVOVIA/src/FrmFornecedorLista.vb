' Lists suppliers returned by a SOAP person service, filtered by credenciado, person type,
' CPF/CNPJ, name and situation, and pages them into the dtgFornecedor grid. The constructor
' creates the service client and fills the type combo, then verificaLogado shapes panels, columns
' and menu permissions according to CDVLogado. Grid events drive the rest: the validate handler
' can cancel a search, Localizar builds the filter and fetches one page, the "more" button appends
' the next page using paging state kept between calls, and menu clicks open FrmFornecedor or call
' ativa/inativa before reloading. m_Localizando keeps the Ativar/Inativar items off while rows are
' being added.
Imports NorteNix.Controls.Gerais
Imports NorteNix.Servidor
Imports NorteNix.Util.FunGen
Imports SELTETOR.CCdvGen
Imports SELTETOR.CdvPropriedades
Imports NorteNix.Controls.Listas
Imports SELTETOR.CdvPessoaSoapWS
Imports NorteNix.Controls.Wizards
Imports NorteNix
Imports System.Text

Public Class FrmFornecedorLista
    ''' <summary>
    ''' Service client created once in the constructor and shared by Localizar (pesquisaFornecedor)
    ''' and ativarFornecedor (ativa/inativa).
    ''' </summary>
    Private m_PessoaRN As PessoaSoapClient

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try

            m_PessoaRN = CreateWS(GetType(PessoaSoapClient))

            montaComboTipoPessoa(Me.cboTpPessoa, True)
            verificaLogado()
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' True only while AddElemento inserts rows, so HabilitaItensMenuLista raised during that time
    ''' leaves Ativar/Inativar disabled; Localizar sets them itself once loading ends.
    ''' </summary>
    Private m_Localizando As Boolean = False
    ''' <summary>
    ''' With bMais False a new search clears the grid and restarts at offset zero; with bMais True
    ''' the next page is appended starting at the offset saved by the previous call.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            ' Static, so the paging offset survives between calls and a "more" click continues
            ' where the last page ended; tamanho is never assigned in this form, so the page size
            ' is whatever this object already holds.
            Static oPropListaED As New propLista
            Dim oOrdemED As New ordem
            With oOrdemED
                .propriedade = "nomePessoa"
                .asc = True
            End With
            ' The order is rebuilt on every call so that each appended page follows the same
            ' name-ascending sort.
            oPropListaED.ordem = New ordem() {oOrdemED}

            If Not bMais Then
                If dtgFornecedor.ContaItens() > 0 Then
                    dtgFornecedor.ListClear()
                End If
                oPropListaED.inicio = 0
            End If

            Dim oED As New pessoaED
            Dim sbAux As New StringBuilder

            ' A non-CDV user filters by the chosen credenciado, whose text is also kept in
            ' CdvSelecionado; a CDV user is always restricted to the logged client code from
            ' getMTM and the combo is ignored.
            If (Not CDVLogado) AndAlso cbCredenciado.Value <> "" Then
                oED.codCredenciado = cbCredenciado.Value
                If Not String.IsNullOrEmpty(cbCredenciado.Text) Then
                    CdvSelecionado = cbCredenciado.Text
                End If
                sbAux.Append("Credenciado: ")
                sbAux.Append(cbCredenciado.Text.Trim)
                sbAux.AppendLine()
            ElseIf CDVLogado Then
                oED.codCredenciado = Servidor.FunServ.getMTM.Cliente
            End If

            If Not String.IsNullOrEmpty(cboTpPessoa.Text.Trim) Then
                oED.tpPessoa = cboTpPessoa.Value
                sbAux.Append("Tipo: ")
                sbAux.Append(cboTpPessoa.Text.Trim)
                sbAux.AppendLine()
            End If

            If Not String.IsNullOrEmpty(txtDocumento.Text.Trim) Then
                oED.nroCnpjcpf = txtDocumento.Text.Trim
                ' Only type "F" is labelled CPF in the summary; "J" or an empty type is labelled
                ' CNPJ.
                If cboTpPessoa.Value = "F" Then
                    sbAux.Append("CPF: ")
                Else
                    sbAux.Append("CNPJ: ")
                End If
                sbAux.Append(txtDocumento.Text.Trim)
                sbAux.AppendLine()
            End If

            If Not String.IsNullOrEmpty(txtNome.Text.Trim) Then
                oED.nomePessoa = txtNome.Text.Trim
                sbAux.Append("Razão Social/Nome: ")
                sbAux.Append(txtNome.Text.Trim)
                sbAux.AppendLine()
            End If

            ' A situation is always sent: "A" or "I" from the radios, otherwise "T" for all.
            sbAux.Append("Situação: ")
            If rdoSituacaoAtivo.Checked Then
                oED.tpSituacao = "A"
                sbAux.Append("Ativo")
            ElseIf rdoSituacaoInativo.Checked Then
                oED.tpSituacao = "I"
                sbAux.Append("Inativo")
            Else
                oED.tpSituacao = "T"
                sbAux.Append("Todos")
            End If
            sbAux.AppendLine()

            ' The accumulated text, one criterion per line, is shown in the grid's criteria bar.
            dtgFornecedor.BarraCriteriosInfoMsg = sbAux.ToString

            oED.propLista = oPropListaED
            Dim arr() As pessoaED = m_PessoaRN.pesquisaFornecedor(oED)

            If arr IsNot Nothing AndAlso arr.Length > 0 Then
                m_Localizando = True
                dtgFornecedor.AddElemento(arr)
                dtgFornecedor.AjustaTamanhoColunas()

                ' Advance the offset by one page; with a page size of 50 the first search moves
                ' inicio from 0 to 50, and "more" then asks from 50 and moves it to 100.
                oPropListaED.inicio += oPropListaED.tamanho

                ' The "more" button stays enabled only when a full page came back, e.g. 50
                ' requested and 37 returned disables it.
                dtgFornecedor.BotaoRodapeEnabled = oPropListaED.tamanho = arr.Length

                m_Localizando = False
                ' Ativar is enabled only with a selection for which contaTpSituacao finds zero "A"
                ' rows; Inativar likewise with zero "I" rows.
                dtgFornecedor.getItemMenu("mnuAtivar").Enabled = dtgFornecedor.ContaItensSelecionados > 0 AndAlso contaTpSituacao("A", dtgFornecedor) = 0
                dtgFornecedor.getItemMenu("mnuInativar").Enabled = dtgFornecedor.ContaItensSelecionados > 0 AndAlso contaTpSituacao("I", dtgFornecedor) = 0

            Else
                ' An empty result is reported only for a new search; an empty "more" page just
                ' disables the button.
                If Not bMais Then
                    SELTETOR.CCdvGen.Aviso("Nenhum Fornecedor Localizado.", "Pesquisar Fornecedor", MsgBoxStyle.OkOnly)
                End If
                dtgFornecedor.BotaoRodapeEnabled = False
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub verificaLogado()
        Try
            ' Details follows the CONSULTAR permission whatever the login; the branches below set
            ' the other items.
            dtgFornecedor.getItemMenu("mnuPRLObjDetalhes").SetaPermissao(goPermObjAcao("CDV").getPermissao("PESSOA", "CONSULTAR"))
            ' For a CDV login the credenciado panel is hidden and the filters move into its place,
            ' the criteria bar height is recomputed and the credenciado column removed; otherwise
            ' create, edit, activate and inactivate are denied and the combo is filled with active
            ' credenciados.
            If CDVLogado Then
                pnlFiltros.Top = pnlCredenciado.Top
                pnlCredenciado.Visible = False
                dtgFornecedor.BarraCriteriosAltura = pnlFiltros.Top + pnlFiltros.Height

                dtgFornecedor.ColunaRemove(dtgFornecedor.getColumnIndex("colCredenciado"))

                dtgFornecedor.getItemMenu("mnuPRLObjNovo").SetaPermissao(goPermObjAcao("CDV").getPermissao("PESSOA", "INCLUIR"))
                dtgFornecedor.getItemMenu("mnuPRLObjEditar").SetaPermissao(goPermObjAcao("CDV").getPermissao("PESSOA", "ALTERAR"))
                dtgFornecedor.getItemMenu("mnuAtivar").SetaPermissao(goPermObjAcao("CDV").getPermissao("PESSOA", "ATIVAR"))
                dtgFornecedor.getItemMenu("mnuInativar").SetaPermissao(goPermObjAcao("CDV").getPermissao("PESSOA", "INATIVAR"))
            Else
                dtgFornecedor.getItemMenu("mnuPRLObjNovo").PossuiPermissao = False
                dtgFornecedor.getItemMenu("mnuPRLObjEditar").PossuiPermissao = False
                dtgFornecedor.getItemMenu("mnuAtivar").PossuiPermissao = False
                dtgFornecedor.getItemMenu("mnuInativar").PossuiPermissao = False

                montaComboCredenciado(cbCredenciado, False, tpSituacao.Ativo)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub incluirFornecedor()
        Try

            ' Assigned to the WithEvents field so that fornecedorEditado from the opened form
            ' triggers a reload.
            oFormConsulta = New FrmFornecedor
            ShowForm(oFormConsulta, True)

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub consultarFornecedor()
        Try
            If dtgFornecedor.ItemEDSelecionado IsNot Nothing Then
                oFormConsulta = New FrmFornecedor(dtgFornecedor.ItemEDSelecionado, tpAcaoTela.Consultar)
                ShowForm(oFormConsulta, False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub editarFornecedor()
        Try
            If dtgFornecedor.ItemEDSelecionado IsNot Nothing Then
                oFormConsulta = New FrmFornecedor(dtgFornecedor.ItemEDSelecionado, tpAcaoTela.Alterar)
                ShowForm(oFormConsulta, True)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' bAtivar True sends the selected rows to ativa, False to inativa, then reloads the list from
    ''' the first page with the current filters.
    ''' </summary>
    Private Sub ativarFornecedor(ByVal bAtivar As Boolean)
        Try
            If dtgFornecedor.ContaItensSelecionados > 0 Then
                Dim iIndexFornecedor() As Integer
                ' Starts with one empty slot; RetornaIndicesSelecionados fills it by reference and
                ' returning False skips the whole operation.
                ReDim iIndexFornecedor(0)


                If dtgFornecedor.RetornaIndicesSelecionados(iIndexFornecedor) Then
                    Dim oED() As pessoaED
                    ReDim oED(0)

                    For Each iIndex As Integer In iIndexFornecedor
                        ' Slot 0 is filled first and the array grows only when its last slot is
                        ' taken, so it ends with exactly one entry per selected index.
                        If oED(UBound(oED)) IsNot Nothing Then
                            ReDim Preserve oED(UBound(oED) + 1)
                        End If
                        oED(UBound(oED)) = New pessoaED
                        oED(UBound(oED)) = dtgFornecedor.ItemED(iIndex)
                    Next

                    Dim sMsg As String
                    If bAtivar Then
                        m_PessoaRN.ativa(oED)
                        sMsg = "Registro(s) ativado(s) com sucesso!"
                    Else
                        m_PessoaRN.inativa(oED)
                        sMsg = "Registro(s) inativado(s) com sucesso!"
                    End If

                    SELTETOR.CCdvGen.Aviso(sMsg, Me.Text, MsgBoxStyle.Information)

                    ' Reloaded so the situation column reflects the change.
                    Localizar(False)

                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Holds the most recently opened detail form; WithEvents lets oFormConsulta_fornecedorEditado
    ''' react to it.
    ''' </summary>
    Private WithEvents oFormConsulta As FrmFornecedor
    Private Sub LimpaCampos()
        Try
            If dtgFornecedor.ContaItens() > 0 Then
                dtgFornecedor.ListClear()
            End If

            ResetaCamposPesquisa(MyBase.Controls)

            ' After the reset the situation filter goes back to Ativo.
            rdoSituacaoAtivo.Checked = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub oFormConsulta_fornecedorEditado() Handles oFormConsulta.fornecedorEditado
        Try

            ' Localizar is called directly here, bypassing BotaoLocalizarValida, so the search
            ' runs with the fields as LimpaCampos leaves them.
            LimpaCampos()
            Localizar(False)

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgFornecedor_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgFornecedor.BotaoLimparClick
        Try

            LimpaCampos()
            ' LimpaCampos has already cleared and set defaults, so the grid's own clearing is
            ' cancelled to keep the Ativo default.
            e.bCancelaLimpezaAutomatica = True

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgFornecedor_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgFornecedor.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgFornecedor_BotaoLocalizarValida(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLocalizarValidaEventArgs) Handles dtgFornecedor.BotaoLocalizarValida
        Try
            prValidacao.Clear()

            ' The document is validated only when something was typed; the message names CPF for
            ' type "F", otherwise CNPJ.
            If Not String.IsNullOrEmpty(txtDocumento.Text) AndAlso Not txtDocumento.IsValid Then
                prValidacao.SetError(txtDocumento, String.Format("{0} inválido.", IIf(cboTpPessoa.Value = "F", "CPF", "CNPJ")))
            End If

            ' Non-CDV users must pick a credenciado before searching.
            If Not CDVLogado And String.IsNullOrEmpty(Me.cbCredenciado.Text) Then
                prValidacao.SetError(cbCredenciado, "Selecione o Credenciado.")
            End If

            ' Any error recorded above cancels the search.
            e.bCancelaEnvio = prValidacao.Count > 0

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgFornecedor_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgFornecedor.BotaoMaisClick
        Try
            Localizar(True)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgFornecedor_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgFornecedor.CellAddValue
        Try

            ' Only these three columns get computed display text; other columns are left to the
            ' grid.
            Select Case e.ColunaED.Name
                Case "colTpPessoa"
                    With DirectCast(e.ObjetoED, pessoaED)
                        e.ValorCelula = descricaoTpPessoa(.tpPessoa)
                    End With
                Case "colSituacao"
                    With DirectCast(e.ObjetoED, pessoaED)
                        e.ValorCelula = BuscaDescricaoSituacao(.tpSituacao)
                    End With
                Case "colDocumento"
                    With DirectCast(e.ObjetoED, pessoaED)
                        e.ValorCelula = formataDocumento(.tpPessoa, .nroCnpjcpf)
                    End With
            End Select

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgFornecedor_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgFornecedor.HabilitaItensMenuLista
        Try
            ' Details needs exactly one selected row.
            dtgFornecedor.getItemMenu("mnuPRLObjDetalhes").Enabled = dtgFornecedor.ContaItensSelecionados = 1 AndAlso dtgFornecedor.ItemEDSelecionado IsNot Nothing

            If dtgFornecedor.ContaItensSelecionados = 1 AndAlso dtgFornecedor.ItemEDSelecionado IsNot Nothing Then
                With DirectCast(dtgFornecedor.ItemEDSelecionado, pessoaED)
                    ' Editing is blocked when the record has codCredenciado but an empty
                    ' codCredenciadoCadastro; with codCredenciado empty, or both filled, it is
                    ' allowed.
                    dtgFornecedor.getItemMenu("mnuPRLObjEditar").Enabled = Not (Not String.IsNullOrEmpty(.codCredenciado) And String.IsNullOrEmpty(.codCredenciadoCadastro))
                End With
            Else
                dtgFornecedor.getItemMenu("mnuPRLObjEditar").Enabled = False
            End If

            ' Same rules as in Localizar, plus both items stay off while rows are still being
            ' loaded.
            dtgFornecedor.getItemMenu("mnuAtivar").Enabled = Not m_Localizando AndAlso dtgFornecedor.ContaItensSelecionados > 0 AndAlso contaTpSituacao("A", dtgFornecedor) = 0
            dtgFornecedor.getItemMenu("mnuInativar").Enabled = Not m_Localizando AndAlso dtgFornecedor.ContaItensSelecionados > 0 AndAlso contaTpSituacao("I", dtgFornecedor) = 0

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub cboTpPessoa_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTpPessoa.SelectedValueChanged
        Try
            ' The document is cleared on every type change so a value typed for one type is not
            ' kept under the other's mask.
            txtDocumento.Text = ""
            ' "J" selects CNPJ labels and mask and any other non-empty value selects CPF; an empty
            ' type makes the field read-only and restores the combined headers.
            If Not String.IsNullOrEmpty(cboTpPessoa.Value) Then
                txtDocumento.ReadOnly = False
                txtDocumento.LabelText = IIf(cboTpPessoa.Value = "J", "CNPJ:", "CPF:")
                txtDocumento.Tipo = IIf(cboTpPessoa.Value = "J", prCPFCNPJ.TipoDocumento.Cnpj, prCPFCNPJ.TipoDocumento.Cpf)
                dtgFornecedor.Colunas.Item("colDocumento").HeaderText = IIf(cboTpPessoa.Value = "J", "CNPJ", "CPF")

                dtgFornecedor.Colunas.Item("colNome").HeaderText = IIf(cboTpPessoa.Value = "J", "Razão Social", "Nome")
                txtDocumento.Focus()
            Else
                txtDocumento.LabelText = "Documento:"
                txtDocumento.ReadOnly = True
                dtgFornecedor.Colunas.Item("colDocumento").HeaderText = "CNPJ/CPF"
                dtgFornecedor.Colunas.Item("colNome").HeaderText = "Razão Social/Nome"
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgFornecedor_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgFornecedor.ItemMenuClicado
        Try
            With e
                ' Each menu item maps to one action; Ativar and Inativar share ativarFornecedor
                ' with opposite flags.
                Select Case .sToolName
                    Case "mnuPRLObjNovo"
                        incluirFornecedor()
                    Case "mnuPRLObjDetalhes"
                        consultarFornecedor()
                    Case "mnuPRLObjEditar"
                        editarFornecedor()
                    Case "mnuAtivar"
                        ativarFornecedor(True)
                    Case "mnuInativar"
                        ativarFornecedor(False)
                End Select
            End With
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
