' Runs a search dialog that finds accredited companies or professionals through two web services
' and hands the chosen record back to the caller. The constructor keeps the tabs that match the
' search type, fills the combos, and binds the shared grid columns through AjustaAba. Localizar
' builds the request from the filled fields of the active tab and appends results in pages of
' miQtdReg rows, using miContinuacao as the offset. The Find button restarts paging and the "more"
' button advances it. The OK button and double-click set mbOK through ValidarOK, and CarregaForm
' reads mbOK and the selected row once ShowForm returns.
Imports NorteNix.Servidor
Imports System.ServiceModel
Imports System.Text

Namespace Util.Forms
Public Class frmPesquisaCredenciado

    ''' <summary>
    ''' Page size: it is sent as the request quantity and also decides whether another page may
    ''' exist, because the footer button is enabled only when the grid holds exactly offset plus
    ''' this many rows.
    ''' </summary>
    Private Const miQtdReg As Integer = 50

    ''' <summary>
    ''' The constructor must receive the list matching the search type. MontaComboTipoEmpresa
    ''' iterates the company list, AjustaAba calls Contains(5) on it, and Localizar falls back to
    ''' its authorized types while the company tab is active.
    ''' </summary>
    Dim mLstEmpresas As Util.Credenciamento.FunSoldaren.ListaTipoEmpresaProfissinal
    Dim mLstProfissionais As Util.Credenciamento.FunSoldaren.ListaTipoEmpresaProfissinal

    ''' <summary>
    ''' Set only by ValidarOK through the OK button or double-click, and read by CarregaForm after
    ''' the form is gone.
    ''' </summary>
    Dim mbOK As Boolean = False

    ''' <summary>
    ''' Zero-based index of the first row of the next request: 0 for a fresh search, raised by
    ''' miQtdReg for each "more" click.
    ''' </summary>
    Dim miContinuacao As Integer = 0

    Private Shared moTrataBD As MDI.GDD.ManutBD

    ''' <summary>
    ''' Once ShowForm returns, objCredenciado is overwritten with the selected grid item only if
    ''' mbOK is True. Otherwise the argument is left as passed and False is returned.
    ''' </summary>
    Public Function CarregaForm(ByRef objCredenciado As Object) As Boolean

        Try

            FunGen.ShowForm(Me, True)

            If mbOK Then objCredenciado = prLista.ItemEDSelecionado
            Return mbOK

        Catch ex As Exception
            ' Rewraps the exception with the same message and keeps the original as the inner
            ' exception, as every method here does.
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' tipoPesquisa decides which tab survives: Empresa removes the professional tab, Profissional
    ''' removes the company tab, and Ambos keeps both and fills both type combos.
    ''' </summary>
    Public Sub New(ByVal tipoPesquisa As Util.Credenciamento.FunSoldaren.TiposDeCredenciado, Optional ByVal lstGruposEmpresa As Util.Credenciamento.FunSoldaren.ListaTipoEmpresaProfissinal = Nothing, Optional ByVal lstGruposProfissionais As Util.Credenciamento.FunSoldaren.ListaTipoEmpresaProfissinal = Nothing)

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione quaisquer inicializações após a chamada InitializeComponent().

        Try

            prLista.SetTrataBD(Util.Credenciamento.FunSoldaren.getTrataBD)

            mLstEmpresas = lstGruposEmpresa
            mLstProfissionais = lstGruposProfissionais

            Util.Enderecos.FunEnd.MontaComboMunicCep(cboMunicipioE, "RS", True, True, False)
            Util.Enderecos.FunEnd.MontaComboMunicCep(cboMunicipioP, "RS", True, True, False)
            ' Drops the first entry that MontaComboMunicCep adds, so neither municipality combo
            ' starts with that item.
            cboMunicipioE.RemoveItem(0)
            cboMunicipioP.RemoveItem(0)

            If tipoPesquisa = Util.Credenciamento.FunSoldaren.TiposDeCredenciado.Empresa Then

                TabPesquisa.TabPages.RemoveByKey("tabProfissional")
                MontaComboTipoEmpresa(lstGruposEmpresa)

            ElseIf tipoPesquisa = Util.Credenciamento.FunSoldaren.TiposDeCredenciado.Profissional Then

                TabPesquisa.TabPages.RemoveByKey("tabEmpresa")
                MontaComboAtividadeProfissional(lstGruposProfissionais)

            ElseIf tipoPesquisa = Util.Credenciamento.FunSoldaren.TiposDeCredenciado.Ambos Then

                MontaComboTipoEmpresa(lstGruposEmpresa)
                MontaComboAtividadeProfissional(lstGruposProfissionais)

            End If

            ' Starts the company document field as CNPJ. The CheckedChanged handler derives
            ' txtCpfCnpjE.Tipo from these option buttons.
            optCnpjE.Checked = True

            prLista.BarraCriteriosSSTab = TabPesquisa

            ' Called after the tabs are removed, so the column bindings match whichever tab is
            ' left selected.
            AjustaAba()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub MontaComboTipoEmpresa(ByVal lstEmpresas As List(Of Util.Credenciamento.FunSoldaren.TipoEmpresaProfissinal))

        Try

            cboTipoEmpresa.Clear()
            ' The blank first entry carries value "0", which Localizar reads as no type chosen and
            ' replaces with all authorized types.
            cboTipoEmpresa.AddItem("" & cboTipoEmpresa.ColDelim & "0", -1)

            For Each item As Util.Credenciamento.FunSoldaren.TipoEmpresaProfissinal In lstEmpresas
                ' Each item text is description, ColDelim, numeric code, so the combo Value gives
                ' the code that Localizar sends. Permissao travels with the item through
                ' AddItemComPerm.
                cboTipoEmpresa.AddItemComPerm(Util.Credenciamento.FunSoldaren.DescricaoCredenciado(item.TipoEmpresaProfissional) & cboTipoEmpresa.ColDelim & item.TipoEmpresaProfissional, item.Permissao, -1)
            Next

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub MontaComboAtividadeProfissional(ByVal lstProfissionais As Util.Credenciamento.FunSoldaren.ListaTipoEmpresaProfissinal)

        Try

            cboAtividadeProfissional.Clear()
            cboAtividadeProfissional.AddItem("" & cboAtividadeProfissional.ColDelim & "0", -1)

            For Each item As Util.Credenciamento.FunSoldaren.TipoEmpresaProfissinal In lstProfissionais
                ' Same layout as the company combo, but the descriptions come from
                ' DescricaoTipoProf.
                cboAtividadeProfissional.AddItemComPerm(Util.Credenciamento.FunSoldaren.DescricaoTipoProf(item.TipoEmpresaProfissional) & cboAtividadeProfissional.ColDelim & item.TipoEmpresaProfissional, item.Permissao, -1)
            Next

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' One fixed set of grid columns serves both tabs. This rebinds each column to the fields of
    ''' the company or professional result type and sets visibility. An empty DataPropertyName
    ''' leaves a column unbound.
    ''' </summary>
    Private Sub AjustaAba()

        Try

            With prLista

                If TabPesquisa.SelectedTab Is tabEmpresa Then
                    .Colunas("Credenciado").DataPropertyName = "codCliente"
                    .Colunas("NomeFantasia").DataPropertyName = "nomeFantasia"
                    .Colunas("NomeFantasia").HeaderText = "Nome Fantasia"
                    .Colunas("Atividade").DataPropertyName = "tipoCredenciadoED.descricao"
                    .Colunas("Municipio").DataPropertyName = "enderecoCredenciado.municipio"
                    .Colunas("Identidade").DataPropertyName = ""
                    .Colunas("UF").DataPropertyName = ""
                    .Colunas("CpfCnpj").DataPropertyName = "cnpj"
                    ' When type 5 is among the company types, the column is left unmasked because
                    ' rows may hold either document. Localizar then formats each row: a type-5 row
                    ' as CPF, any other as CNPJ.
                    .Colunas("CpfCnpj").Mascara = IIf(mLstEmpresas.Contains(5), "", "00\.000\.000/0000-00")
                    .Colunas("Situacao").DataPropertyName = "situacao"
                    .Colunas("Situacao").Tabela_Dominio = "TPSITCREDEN"

                    .Colunas("Credenciado").Visible = True
                    .Colunas("NomeFantasia").Visible = True
                    .Colunas("Atividade").Visible = True
                    .Colunas("Municipio").Visible = True
                    .Colunas("Identidade").Visible = False
                    .Colunas("UF").Visible = False
                    .Colunas("CpfCnpj").Visible = True
                    .Colunas("Situacao").Visible = True
                Else
                    .Colunas("Credenciado").DataPropertyName = ""
                    .Colunas("NomeFantasia").DataPropertyName = "nome"
                    .Colunas("NomeFantasia").HeaderText = "Nome"
                    .Colunas("Atividade").DataPropertyName = ""
                    .Colunas("Municipio").DataPropertyName = ""
                    .Colunas("Identidade").DataPropertyName = "docIdent"
                    .Colunas("UF").DataPropertyName = "ufDocIdent"
                    .Colunas("CpfCnpj").DataPropertyName = "cpf"
                    .Colunas("CpfCnpj").Mascara = "000\.000\.000-00"
                    .Colunas("Situacao").DataPropertyName = "situacao"
                    .Colunas("Situacao").Tabela_Dominio = "TPSITPROFIS"

                    .Colunas("Credenciado").Visible = False
                    .Colunas("NomeFantasia").Visible = True
                    .Colunas("Atividade").Visible = True
                    .Colunas("Municipio").Visible = True
                    .Colunas("Identidade").Visible = False
                    .Colunas("UF").Visible = False
                    .Colunas("CpfCnpj").Visible = True
                    .Colunas("Situacao").Visible = True

                End If

                .Refresh()

            End With

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub prLista_BotaoLocalizarEnvia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prLista.BotaoLocalizarEnvia

        Try

            ' A new search discards earlier rows and restarts at offset 0, since Localizar always
            ' appends.
            prLista.ListClear(False)
            miContinuacao = 0

            Localizar()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Handles both option buttons. If neither is checked, CNPJ is forced back, so the field always
    ''' has a document type. Any switch clears the results.
    ''' </summary>
    Private Sub optCnpjE_optCpfE_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCpfE.CheckedChanged, optCnpjE.CheckedChanged

        Try

            If Not optCnpjE.Checked And Not optCpfE.Checked Then
                optCnpjE.Checked = True
            End If

            ' IIf returns Object, hence the CType back to TipoDocumento.
            txtCpfCnpjE.Tipo = CType(IIf(optCnpjE.Checked, NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ, NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF), Controls.Gerais.prCPFCNPJ.TipoDocumento)
            prLista.ListClear(False)
            txtCpfCnpjE.Focus()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub prLista_BotaoMaisClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prLista.BotaoMaisClick
        Try
            ' The count before the request is the baseline for the rollback in Finally, which also
            ' runs when Localizar exits early on a validation warning or throws.
            Dim iQtdAnterior As Integer = prLista.ContaItens
            ' Example: after a first page of 50 rows the offset becomes 50, and the request asks
            ' for rows starting at index 50.
            miContinuacao += miQtdReg
            Try
                Localizar()
            Finally
                ' With no rows appended the offset goes back, so the next page is not skipped.
                If prLista.ContaItens = iQtdAnterior Then miContinuacao -= miQtdReg
            End Try
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each filled field sets its request member, marks bActived and appends a line to the criteria
    ''' text shown in the grid's bar. Results are appended to the grid, and the post-processing
    ''' loops start at miContinuacao so only the rows just added are touched.
    ''' </summary>
    Private Sub Localizar()

        Try

            Dim sbCriterios As New StringBuilder

            Dim bActived As Boolean = False

            If TabPesquisa.SelectedTab Is tabEmpresa Then

                Dim dc As WebServices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImplClient = FunServ.CreateObjWebService(GetType(WebServices.SoldarenCredenciadoWS.SoldarenCredenciadoRNImplClient))

                Dim d As New WebServices.SoldarenCredenciadoWS.credenciadoPesqArq3ED
                Dim p As New WebServices.SoldarenCredenciadoWS.propriedadesLista

                ' The sort on codCliente is sent on every page, so offset-based pages follow one
                ' order.
                p.primeiro = miContinuacao
                p.quantidade = miQtdReg
                p.ordenacao = {New WebServices.SoldarenCredenciadoWS.ordem}
                p.ordenacao(0).propriedade = "codCliente"
                p.ordenacao(0).crescente = True

                'Cidade
                If cboMunicipioE.SelectedItem IsNot Nothing Then
                    d.codMunic = CType(cboMunicipioE.Value, Integer)
                    ' Value-type members of the generated service classes are serialized only when
                    ' their ...Specified flag is True, so the code alone would not be sent.
                    d.codMunicSpecified = True
                    bActived = True
                    sbCriterios.AppendLine(cboMunicipioE.LabelText & " " & cboMunicipioE.Text)
                End If

                'Codigo Credenciado 
                If Not txtCodCreden.Text.Trim.Equals(String.Empty) Then
                    d.codCliente = txtCodCreden.Text
                    bActived = True
                    sbCriterios.AppendLine(txtCodCreden.LabelText & " " & txtCodCreden.Text)
                End If

                'CPF/CNPJ 
                If Not txtCpfCnpjE.Text.Trim.Equals(String.Empty) Then

                    ' An invalid document stops the search with a warning before any request goes
                    ' out.
                    If Not txtCpfCnpjE.IsValid Then
                        FunGen.Aviso(IIf(optCnpjE.Checked, "CNPJ", "CPF") & " inválido", Nothing)
                        Exit Sub
                    Else
                        ' The document goes into the cnpj member whether CPF or CNPJ is chosen.
                        ' The criteria text shows the masked form.
                        d.cnpj = txtCpfCnpjE.Text
                        sbCriterios.AppendLine(IIf(optCnpjE.Checked, "CNPJ: ", "CPF: ") & txtCpfCnpjE.TextMask)
                        bActived = True
                    End If

                End If

                'Nome Fantasia 
                If Not txtNomeFantasia.Text.Trim.Equals(String.Empty) Then
                    ' Wrapped in % wildcards for a contains-style name match.
                    d.nomeFantasia = "%" & txtNomeFantasia.Text & "%"
                    bActived = True
                    sbCriterios.AppendLine(txtNomeFantasia.LabelText & " " & txtNomeFantasia.Text)
                End If

                'TipoEmpresa
                If Val(cboTipoEmpresa.Value) > 0 Then
                    ReDim d.tpCredenLista(0)
                    d.tpCredenLista(0) = cboTipoEmpresa.Value
                    bActived = True
                    sbCriterios.AppendLine(cboTipoEmpresa.LabelText & " " & cboTipoEmpresa.Text)
                Else
                    d.tpCredenLista = mLstEmpresas.TipoEmpresaProfissionalAutorizado.ToArray
                End If

                ' Set before the bActived check, so the bar shows the criteria even when the
                ' search is refused.
                prLista.BarraCriteriosInfoMsg = sbCriterios.ToString

                If Not bActived Then
                    FunGen.Aviso("Informe pelo menos um critério de pesquisa.", Nothing)
                    Exit Sub
                End If

                Dim empresas As WebServices.SoldarenCredenciadoWS.credenciadoArq3ED() = dc.lista(d, p)

                If Not empresas Is Nothing AndAlso empresas.Length > 0 Then

                    prLista.AddElemento(empresas)
                    prLista.AjustaTamanhoColunas()

                    ' Enabled only when this page came back full. Example: offset 50 with 50 rows
                    ' returned gives 100 = 50 + 50, so enabled. With 37 returned, 87 is less than
                    ' 100, so disabled.
                    prLista.BotaoRodapeEnabled = (prLista.ContaItens = miQtdReg + miContinuacao)

                    For iCont As Integer = miContinuacao To prLista.ContaItens - 1

                        Dim creden As WebServices.SoldarenCredenciadoWS.credenciadoArq3ED = prLista.ItemED(iCont)

                        ' Per-row formatting is needed only in the unmasked case set up by
                        ' AjustaAba.
                        If mLstEmpresas.Contains(5) Then
                            If creden.tipoCredenciadoED.tpCredenciado = 5 Then
                                prLista.ItemValue(iCont, "CpfCnpj") = FisJur.FormataCPFCNPJ(FisJur.TiposDeDocumentoDePessoa.CPF, prLista.ItemValue(iCont, "CpfCnpj"), False, False)
                            Else
                                prLista.ItemValue(iCont, "CpfCnpj") = FisJur.FormataCPFCNPJ(FisJur.TiposDeDocumentoDePessoa.CNPJ, prLista.ItemValue(iCont, "CpfCnpj"), False, False)
                            End If
                        End If

                    Next

                    prLista.AjustaTamanhoColunas()

                Else
                    ' Also shown when a "more" request returns nothing; the rows already listed
                    ' stay in the grid.
                    MsgBox("Nenhuma empresa encontrada.", MsgBoxStyle.Information)
                End If

            Else

                Dim dc As WebServices.SoldarenProfissionalWS.SoldarenProfissionalRNImplClient = FunServ.CreateObjWebService(GetType(WebServices.SoldarenProfissionalWS.SoldarenProfissionalRNImplClient))

                Dim d As New WebServices.SoldarenProfissionalWS.profisPesqED

                ' Unlike the company service, the paging and sort properties travel inside the
                ' search object itself, sorted by nome.
                d.propsLista = New WebServices.SoldarenProfissionalWS.propriedadesLista()
                d.propsLista.primeiro = miContinuacao
                d.propsLista.quantidade = miQtdReg

                d.propsLista.ordenacao = {New WebServices.SoldarenProfissionalWS.ordem}
                d.propsLista.ordenacao(0).propriedade = "nome"
                d.propsLista.ordenacao(0).crescente = True

                'Cidade
                If cboMunicipioP.SelectedItem IsNot Nothing Then
                    d.codMunic = CType(cboMunicipioP.Value, Integer)
                    d.codMunicSpecified = True
                    bActived = True
                    sbCriterios.AppendLine(cboMunicipioP.LabelText & " " & cboMunicipioP.Text)
                End If

                'Nome
                If Not txtNomeP.Text.Trim.Equals(String.Empty) Then
                    d.nome = txtNomeP.Text
                    bActived = True
                    sbCriterios.AppendLine(txtNomeP.LabelText & " " & txtNomeP.Text)
                End If

                ' Documento Identidade
                If Not txtDocIdentP.Text.Trim.Equals(String.Empty) AndAlso cboUFP.Text.Trim.Equals(String.Empty) Then
                    FunGen.Aviso("Campo 'UF' obrigatório quando o campo 'Nº Identidade' estiver preenchido.", Nothing)
                    Exit Sub
                End If

                If Not cboUFP.Text.Trim.Equals(String.Empty) AndAlso txtDocIdentP.Text.Trim.Equals(String.Empty) Then
                    FunGen.Aviso("Campo 'Nº Identidade' obrigatório quando o campo 'UF' estiver preenchido.", Nothing)
                    Exit Sub
                End If

                If Not txtDocIdentP.Text.Trim.Equals(String.Empty) And Not cboUFP.Text.Trim.Equals(String.Empty) Then
                    d.docIdent = txtDocIdentP.Text
                    d.ufDocIdent = cboUFP.Text
                    bActived = True
                    ' The identity label's ":" becomes "/" so the line reads as number label/UF
                    ' label, then number/UF.
                    sbCriterios.AppendLine(txtDocIdentP.LabelText.Replace(":", "/") & cboUFP.LabelText & " " & txtDocIdentP.Text & "/" & cboUFP.Text.ToUpper)
                End If

                'CPF
                If Not txtCpfP.Text.Trim.Equals(String.Empty) Then
                    ' CPF is sent as a number, with its Specified flag so it is serialized.
                    d.cpf = CLng(txtCpfP.Text)
                    d.cpfSpecified = True
                    sbCriterios.AppendLine(txtCpfP.LabelText & " " & txtCpfP.TextMask)
                    bActived = True
                End If

                'TipoEmpresa
                If Val(cboAtividadeProfissional.Value) > 0 Then
                    ReDim d.tpProfisLista(0)
                    d.tpProfisLista(0) = cboAtividadeProfissional.Value
                    bActived = True
                    sbCriterios.AppendLine(cboAtividadeProfissional.LabelText & " " & cboAtividadeProfissional.Text)
                Else
                    ' Same fallback as the company tab, using the authorized professional types.
                    d.tpProfisLista = mLstProfissionais.TipoEmpresaProfissionalAutorizado.ToArray
                End If

                prLista.BarraCriteriosInfoMsg = sbCriterios.ToString

                If Not bActived Then
                    FunGen.Aviso("Informe pelo menos um critério de pesquisa.", Nothing)
                    Exit Sub
                End If

                ' The reply reuses the search type; the rows come back in profisListaRet.
                Dim retRaiz As WebServices.SoldarenProfissionalWS.profisPesqED = dc.listaProfis(d)

                If Not retRaiz Is Nothing AndAlso Not retRaiz.profisListaRet Is Nothing Then

                    prLista.AddElemento(retRaiz.profisListaRet)
                    prLista.AjustaTamanhoColunas()

                    prLista.BotaoRodapeEnabled = (prLista.ContaItens = miQtdReg + miContinuacao)

                    ' Only the new rows get their activity description and municipality name,
                    ' looked up from tpProfis and codMunic, because these columns are unbound on
                    ' this tab.
                    For iCont As Integer = miContinuacao To prLista.ContaItens - 1
                        prLista.ItemValue(iCont, "Atividade") = Util.Credenciamento.FunSoldaren.DescricaoTipoProf(DirectCast(prLista.ItemED(iCont), WebServices.SoldarenProfissionalWS.profissionalED).tpProfis)
                        prLista.ItemValue(iCont, "Municipio") = Util.Enderecos.FunEnd.ConsultaMunicipioCEP(DirectCast(prLista.ItemED(iCont), WebServices.SoldarenProfissionalWS.profissionalED).codMunic).NomeMunicipio
                    Next

                    prLista.AjustaTamanhoColunas()

                Else
                    MsgBox("Nenhum profissional encontrado.", MsgBoxStyle.Information)
                End If

            End If

            ' Reached only when a request was made. Early exits leave the OK button as it was, and
            ' ListCleared disables it whenever the grid is emptied.
            prLista.BotaoOkEnabled = prLista.ContaItens > 0

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub prLista_BotaoOkClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoOkClickEventArgs) Handles prLista.BotaoOkClick
        Try
            mbOK = ValidarOK()
            ' With no row selected, the automatic unload is cancelled so the dialog stays open for
            ' another choice.
            e.bCancelaUnloadAutomatico = Not mbOK
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub TabPesquisa_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPesquisa.SelectedIndexChanged
        Try
            ' Switching tabs drops results and criteria and rebinds the columns. The offset is not
            ' reset here, but the Find button resets it before searching.
            prLista.ListClear(False)
            prLista.LimpaCriterios()
            AjustaAba()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prLista_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prLista.DoubleClick
        Try
            ' Same validation as the OK button, but the form is closed here directly.
            mbOK = ValidarOK()
            If mbOK = True Then
                Me.Close()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False after a warning when no row is selected, otherwise True.
    ''' </summary>
    Private Function ValidarOK() As Boolean
        Try
            If prLista.ItemEDSelecionado Is Nothing Then
                FunGen.Aviso("Selecione um registro.", Nothing)
                Return False
            End If

            ValidarOK = True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub prLista_ListCleared(ByVal sender As Object, ByVal e As System.EventArgs) Handles prLista.ListCleared
        Try
            ' Keeps OK disabled until Localizar puts rows in the grid again.
            prLista.BotaoOkEnabled = False
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
End Namespace
