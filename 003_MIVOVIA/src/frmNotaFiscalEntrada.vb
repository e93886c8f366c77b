' Creates, shows or edits a purchase invoice (nota fiscal) through SOAP web-service clients, with
' each save sent to the note service. The parameterless constructor starts an inclusion. The other
' constructor loads a note by its internal number for Consulta or Edicao and fills the controls
' through MontaTela. The sender (remetente) is found either by typing a CPF/CNPJ, which is
' searched on the person service, or by picking it in a combo that then fills the document and
' contact fields. bComboRemetenteSelecionado is shared by the combo handler and limpaRemetente so
' that the two do not clear each other. On OK, validaNotaFiscal must pass before montaNotaED
' copies the controls into mNotaFiscalED, which then goes to altera or inclui and is announced
' through notaFicalAtualizada.
Imports SELTETOR
Imports SELTETOR.CdvPessoaSoapWS
Imports SELTETOR.CCdvGen
Imports NorteNix.Servidor
Imports NorteNix.Util
Imports NorteNix.Controls.Gerais

Public Class frmNotaFiscalEntrada

    ''' <summary>
    ''' Note service client created in each constructor and reused for consulta, lista, altera and
    ''' inclui.
    ''' </summary>
    Private mNotaFiscalRN As CdvNotaFiscalSoapWS.NotaFiscalSoapClient
    ''' <summary>
    ''' Note being shown or edited. Each constructor gives it an empty pessoa so montaNotaED can
    ''' write pessoa fields directly. It is replaced by the object returned from consulta and from
    ''' inclui.
    ''' </summary>
    Private mNotaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED
    ''' <summary>
    ''' Screen mode. It decides the title, the read-only state, the visible buttons and whether OK
    ''' calls altera or inclui.
    ''' </summary>
    Private mTipoTela As tpAcaoTela
    Private mCliente As String = ""
    ''' <summary>
    ''' True only while txtRemetenteNomeRazaoSocial_SelectedValueChanged is filling fields. It tells
    ''' limpaRemetente, which runs when the radio buttons change, to keep the combo text that was
    ''' just chosen.
    ''' </summary>
    Private bComboRemetenteSelecionado As Boolean = False
    ''' <summary>
    ''' Raised after a successful save, with the mode and the saved note (for inclusions, the object
    ''' returned by inclui).
    ''' </summary>
    Public Event notaFicalAtualizada(ByVal tpTela As [SELTETOR].tpAcaoTela, ByVal objNota As [SELTETOR].CdvNotaFiscalSoapWS.notaFiscalED)

    ''' <summary>
    ''' Opens an existing note. Only Consulta and Edicao are accepted; any other mode throws and is
    ''' reported by TrataErro, leaving the form unfilled. When verificaLogado fails, the note is not
    ''' loaded and OK stays read-only.
    ''' </summary>
    Public Sub New(ByVal tpTela As tpAcaoTela, ByVal nroIntNotaFiscal As Long, ByVal Cliente As String)
        Try
            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            ' The *Specified flags set here and elsewhere make the SOAP serializer send the value
            ' types they pair with; without them the id would not be sent.
            mNotaFiscalRN = CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
            mNotaFiscalED = New CdvNotaFiscalSoapWS.notaFiscalED
            mNotaFiscalED.pessoa = New SELTETOR.CdvNotaFiscalSoapWS.pessoaED
            mNotaFiscalED.nroIntNotaFiscal = nroIntNotaFiscal
            mNotaFiscalED.nroIntNotaFiscalSpecified = True
            mTipoTela = tpTela
            mCliente = Cliente

            If verificaLogado() Then
                montaComboTipoNota(cbTipoNota, True)

                If mTipoTela = tpAcaoTela.Consulta Or mTipoTela = tpAcaoTela.Edicao Then
                    ' consulta returns Nothing for an unknown id. This is turned into an
                    ' exception, so TrataErro shows the message and MontaTela is never reached.
                    mNotaFiscalED = mNotaFiscalRN.consulta(mNotaFiscalED)
                    If mNotaFiscalED Is Nothing Then
                        Throw New Exception("Nota Fiscal Compra não foi encontrada.")
                    End If
                    ' The combo is built before MontaTela assigns its Value. The note's person is
                    ' passed so that a person with situation "I" is appended and can still be
                    ' selected.
                    montaComboFornecedor(mNotaFiscalED.pessoa)
                    If mTipoTela = tpAcaoTela.Consulta Then
                        prOk.ReadOnly = True
                    Else
                        ' Only Edicao offers relating items.
                        btnRelacionarItens.Visible = True
                        prOk.ReadOnly = False
                    End If
                Else
                    Throw New Exception("Tipo de tela não suportado.")
                End If

                MontaTela()
            Else
                prOk.ReadOnly = True
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new note. The note client is created only after verificaLogado succeeds. Otherwise
    ''' it stays Nothing and OK is read-only.
    ''' </summary>
    Public Sub New()
        Try
            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            mCliente = getMTM.Cliente

            If verificaLogado() Then
                montaComboFornecedor(Nothing)
                montaComboTipoNota(cbTipoNota, True)
                mTipoTela = tpAcaoTela.Inclusao
                HabilitaCamposInclusaoEdicao()
                Me.Text = "Nova Nota Fiscal Compra"

                mNotaFiscalRN = CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
                mNotaFiscalED = New CdvNotaFiscalSoapWS.notaFiscalED
                mNotaFiscalED.pessoa = New SELTETOR.CdvNotaFiscalSoapWS.pessoaED
                ' Inclusion starts at index 0. MontaTela uses indexes 1 and 2 for existing notes.
                cbTipoNota.SelectedIndex = 0
                prOk.ReadOnly = False
                txtRemetenteCPFCNPJ.Focus()
            Else
                prOk.ReadOnly = True
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the new-note constructor and the Edicao branch of MontaTela. It hides the
    ''' parts-list button and locks the credenciado fields, which verificaLogado fills.
    ''' </summary>
    Private Sub HabilitaCamposInclusaoEdicao()
        Try
            btListarPecas.Visible = False
            txtCredenciadoCPFCNPJ.ReadOnly = True
            txtCredenciadoNomeRazaoSocial.ReadOnly = True
            cbTipoNota.Enabled = True
            cbTipoNota.ReadOnly = False
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the sender combo after frmRemetente closes. When the id is positive and the
    ''' person's situation is "I", the person-service object is copied into the note-service
    ''' pessoaED type, so montaComboFornecedor appends it. A zero id or a missing person gives a
    ''' plain reload.
    ''' </summary>
    Private Sub montaComboRemetente(ByVal nroIntPessoa As Long)
        Try
            If nroIntPessoa > 0 Then
                Dim pessoaRN As PessoaSoapClient = CreateWS(GetType(PessoaSoapClient))
                Dim pessoaED As New CdvPessoaSoapWS.pessoaED
                pessoaED.nroIntPessoa = nroIntPessoa
                pessoaED.nroIntPessoaSpecified = True
                pessoaED = pessoaRN.consulta(pessoaED)
                If Not pessoaED Is Nothing AndAlso pessoaED.tpSituacao = "I" Then
                    montaComboFornecedor(New CdvNotaFiscalSoapWS.pessoaED With {.nroIntPessoa = pessoaED.nroIntPessoa, .nomePessoa = pessoaED.nomePessoa, .tpSituacao = pessoaED.tpSituacao})
                Else
                    montaComboFornecedor(Nothing)
                End If
            Else
                montaComboFornecedor(Nothing)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub montaComboFornecedor(ByVal notaPessoaED As CdvNotaFiscalSoapWS.pessoaED)
        Try
            CCdvGen.montaComboFornecedor(txtRemetenteNomeRazaoSocial, getMTM.Cliente, True, tpSituacao.Todos, "T"c)

            If Not notaPessoaED Is Nothing AndAlso notaPessoaED.tpSituacao = "I" Then
                txtRemetenteNomeRazaoSocial.AddItem(notaPessoaED, -1)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True both when nobody is logged in and when the credenciado is found. It returns
    ''' False only through the catch, which includes the "Credenciado Inativo." case raised when
    ''' lista gives no first element.
    ''' </summary>
    Private Function verificaLogado() As Boolean
        Try
            If Not CDVLogado Then
                '' Usuário deslogado - Somente permite inclusão de novo fornecedor
                txtCredenciadoCPFCNPJ.Enabled = False
                txtCredenciadoCPFCNPJ.Visible = False
                txtCredenciadoNomeRazaoSocial.Enabled = False
                txtCredenciadoNomeRazaoSocial.Visible = False
                pnCredenciado.Visible = False
                ' With the credenciado panel hidden, the filters panel moves up into its place.
                pnFiltros.Top = pnCredenciado.Top
            Else
                Dim pesCredenciadoED() As CdvPessoaSoapWS.pessoaED
                Dim pesCredenciadoRN As PessoaSoapClient = Nothing
                Dim pesCredenciadoED2 As New CdvPessoaSoapWS.pessoaED
                pesCredenciadoRN = CreateWS(GetType(PessoaSoapClient))
                pesCredenciadoED2.codCredenciado = getMTM.Cliente
                pesCredenciadoED = pesCredenciadoRN.lista(pesCredenciadoED2)
                ' Only the first element of the lista result is used. Its person type picks the
                ' CPF or CNPJ mask and label.
                If Not pesCredenciadoED Is Nothing AndAlso Not pesCredenciadoED(0) Is Nothing Then
                    If pesCredenciadoED(0).tpPessoa = "F" Then
                        txtCredenciadoCPFCNPJ.LabelText = "CPF:"
                        txtCredenciadoCPFCNPJ.Tipo = prCPFCNPJ.TipoDocumento.CPF
                    Else
                        txtCredenciadoCPFCNPJ.LabelText = "CNPJ:"
                        txtCredenciadoCPFCNPJ.Tipo = prCPFCNPJ.TipoDocumento.CNPJ
                    End If
                    txtCredenciadoCPFCNPJ.Text = pesCredenciadoED(0).nroCnpjcpf
                    txtCredenciadoNomeRazaoSocial.Text = getMTM.Cliente
                Else
                    Throw New Exception("Credenciado Inativo.")
                End If
            End If
            Return True
        Catch ex As Exception
            TrataErro(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Does nothing unless the mode is Consulta or Edicao. The title bracket joins code, number and
    ''' series: code "A1", number 123 and series 1 give "[A1 - 123/1]".
    ''' </summary>
    Private Sub MontaTela()
        Try
            If mTipoTela = tpAcaoTela.Consulta Then ' tela consulta
                Me.Text = String.Format("Detalhes Nota Fiscal Compra [{0}]", mNotaFiscalED.nroNumeroInformadoCdv.ToString & " - " & mNotaFiscalED.nroNumero.ToString & "/" & mNotaFiscalED.nroSerie.ToString)
            ElseIf mTipoTela = tpAcaoTela.Edicao Then
                Me.Text = String.Format("Editar Nota Fiscal Compra [{0}]", mNotaFiscalED.nroNumeroInformadoCdv.ToString & " - " & mNotaFiscalED.nroNumero.ToString & "/" & mNotaFiscalED.nroSerie.ToString)
            End If

            If mTipoTela = tpAcaoTela.Consulta Or mTipoTela = tpAcaoTela.Edicao Then
                ' The document field and combo are filled only when the note carries a pessoa. The
                ' radio is set first because its change event clears the sender fields.
                If Not mNotaFiscalED.pessoa Is Nothing Then
                    If mNotaFiscalED.pessoa.tpPessoa = "F" Then
                        rbTpDocumento_CPF.Checked = True
                    Else
                        rbTpDocumento_CNPJ.Checked = True
                    End If
                    txtRemetenteCPFCNPJ.Text = mNotaFiscalED.nroCnpjcpf.ToString
                    txtRemetenteNomeRazaoSocial.Value = mNotaFiscalED.pessoa.nroIntPessoa
                End If

                With mNotaFiscalED
                    txtNotaCodigo.Text = .nroNumeroInformadoCdv
                    txtNotaNumero.Text = .nroNumero.ToString
                    txtNotaSerie.Text = .nroSerie.ToString
                    ' The date goes through its string form and CDate, then is shown in
                    ' GeneralDate format.
                    txtNotaDataEmissao.Text = FormatDateTime(CDate(.dthEmissao.ToString), DateFormat.GeneralDate)

                    If Not .nroCfop Is Nothing Then
                        txtNotaCFOP.Text = .nroCfop.ToString
                    End If

                    ' tpNotaFiscal "E" selects index 1; any other value selects index 2.
                    If .tpNotaFiscal.ToString = "E" Then
                        cbTipoNota.SelectedIndex = 1
                    Else
                        cbTipoNota.SelectedIndex = 2
                    End If

                    If Not .nroTelefone Is Nothing Then
                        txtAdicionaisTelefone.Text = .nroTelefone.ToString
                    End If

                    If Not .txtEmail Is Nothing Then
                        txtAdicionaisEmail.Text = .txtEmail.ToString
                    End If

                    If Not .txtObs Is Nothing Then
                        txtAdicionaisObservacoes.Text = .txtObs.ToString
                    End If
                End With

                ' Consulta hides the document-type choice and the sender buttons. It labels the
                ' document field from the radio chosen above and aligns that field with the combo
                ' before SetaFormDetalhes.
                If mTipoTela = tpAcaoTela.Consulta Then
                    gbTpDocumento.Visible = False
                    btnRemetenteNovo.Visible = False
                    btnRemetenteEditar.Visible = False
                    btnRemetenteLimpar.Visible = False
                    txtRemetenteCPFCNPJ.LabelText = IIf(rbTpDocumento_CPF.Checked, "CPF:", "CNPJ:")
                    txtRemetenteCPFCNPJ.Left = txtRemetenteNomeRazaoSocial.Left
                    txtRemetenteCPFCNPJ.LeftControl = txtRemetenteNomeRazaoSocial.LeftControl
                    txtRemetenteCPFCNPJ.Width = txtRemetenteNomeRazaoSocial.Width
                    SetaFormDetalhes(Me, True)
                Else
                    HabilitaCamposInclusaoEdicao()
                    txtRemetenteCPFCNPJ.Focus()
                    prOk.ReadOnly = False
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Lookups run only when validaCNPJCPFNotaFiscal(True) passes and the text has full length: 14
    ''' for CNPJ, 11 for CPF. For example, 13 digits under CNPJ do nothing. The search order is this
    ''' client's active suppliers, then pesquisaCredenciado, then an offer to register.
    ''' </summary>
    Private Sub txtRemetenteCPFCNPJ_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRemetenteCPFCNPJ.KeyUp
        If validaCNPJCPFNotaFiscal(True) AndAlso ((rbTpDocumento_CNPJ.Checked And txtRemetenteCPFCNPJ.Text.Length = 14) Or (rbTpDocumento_CPF.Checked And txtRemetenteCPFCNPJ.Text.Length = 11)) Then
            Dim pesCredenciadoED() As CdvPessoaSoapWS.pessoaED
            Dim pesCredenciadoRN As PessoaSoapClient = CreateWS(GetType(PessoaSoapClient))
            Dim pesCredenciadoED2 As New CdvPessoaSoapWS.pessoaED
            pesCredenciadoED2.codCredenciadoCadastro = getMTM.Cliente
            pesCredenciadoED2.nroCnpjcpf = txtRemetenteCPFCNPJ.Text.Trim
            pesCredenciadoED2.tpSituacao = EnumDescription(tpSituacao.Ativo)
            pesCredenciadoED = pesCredenciadoRN.listaFornecedoresNaoCredenciados(pesCredenciadoED2)
            If Not pesCredenciadoED Is Nothing Then
                ' Results are added to the combo before selection only when the first result has
                ' situation "I" and the screen is Consulta. Otherwise the first result's id is
                ' selected from the existing list.
                If pesCredenciadoED(0).tpSituacao = "I" And mTipoTela = tpAcaoTela.Consulta Then
                    txtRemetenteNomeRazaoSocial.AddItem(pesCredenciadoED)
                    txtRemetenteNomeRazaoSocial.Value = pesCredenciadoED(0).nroIntPessoa
                Else
                    txtRemetenteNomeRazaoSocial.Value = pesCredenciadoED(0).nroIntPessoa
                End If
            Else
                ' The same filter is reused with the client code emptied, leaving document and
                ' situation as the criteria.
                pesCredenciadoED2.codCredenciadoCadastro = String.Empty
                pesCredenciadoED = pesCredenciadoRN.pesquisaCredenciado(pesCredenciadoED2)
                If Not pesCredenciadoED Is Nothing Then
                    ' Found persons are added to the combo so that the Value assignment can select
                    ' the first one.
                    txtRemetenteNomeRazaoSocial.AddItem(pesCredenciadoED)
                    txtRemetenteNomeRazaoSocial.Value = pesCredenciadoED(0).nroIntPessoa
                Else
                    ' Yes opens frmRemetente for inclusion with the typed document. No clears the
                    ' field.
                    If MessageBox.Show("CPF/CNPJ não cadastrado. Deseja proceder o cadastro?", getAppTitle, MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                        exibeFormRemetente(tpAcaoTela.Inclusao)
                    Else
                        txtRemetenteCPFCNPJ.Text = String.Empty
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets a prValidacao error for each missing or invalid sender field. validaNotaFiscal reads
    ''' prValidacao.Count afterwards rather than this function's result. An invalid document only
    ''' sets the error message and does not change valido.
    ''' </summary>
    Private Function validaRemetente() As Boolean
        Try
            Dim valido As Boolean = True
            If txtRemetenteCPFCNPJ.Text.Trim = String.Empty Then
                prValidacao.SetError(txtRemetenteCPFCNPJ, "Campo 'CPF/CNPJ' é obrigatório.")
                valido = False
            End If

            If Not String.IsNullOrEmpty(txtRemetenteCPFCNPJ.Text) Then
                If Not txtRemetenteCPFCNPJ.IsValid Then
                    prValidacao.SetError(txtRemetenteCPFCNPJ, String.Format("{0} inválido.", IIf(rbTpDocumento_CPF.Checked, "CPF", "CNPJ social")))
                End If
            End If

            If txtRemetenteNomeRazaoSocial.Text.Trim = String.Empty Then
                prValidacao.SetError(txtRemetenteNomeRazaoSocial, "Campo 'Nome/Razão Social' é obrigatório.")
                valido = False
            End If

            If txtAdicionaisRemetente.Text.Trim = String.Empty Then
                prValidacao.SetError(txtAdicionaisRemetente, "Campo 'Nome/Razão Social' é obrigatório.")
                valido = False
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' A code must be unique among the client's notes. No match means unique. A match counts as
    ''' unique only when the first result is the note being edited: editing note 57, a result of
    ''' [57] gives True and [60] gives False. In Inclusao the id is 0 or unset, so any match counts
    ''' as a duplicate.
    ''' </summary>
    Private Function ValidaUnicidadeCodigo() As Boolean
        Try
            Dim notaED As CdvNotaFiscalSoapWS.notaFiscalED() = Nothing
            Dim notaPesED As New CdvNotaFiscalSoapWS.notaFiscalPesqED
            notaPesED.codCredenciado = getMTM.Cliente
            notaPesED.nroNumeroInformadoCdv = txtNotaCodigo.Text.Trim
            notaED = mNotaFiscalRN.lista(notaPesED)
            If Not notaED Is Nothing Then
                If Not mNotaFiscalED Is Nothing AndAlso notaED(0).nroIntNotaFiscal = mNotaFiscalED.nroIntNotaFiscal Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return True
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function


    ''' <summary>
    ''' Runs every check on OK and collects errors in prValidacao; the result is True only with zero
    ''' errors. The person lookup by combo value happens before the errors are cleared. Only in
    ''' Edicao does the filter carry situation "T".
    ''' </summary>
    Private Function validaNotaFiscal() As Boolean
        Try
            Dim pessoaRN As CdvPessoaSoapWS.PessoaSoapClient = CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient))
            Dim pessoaED() As CdvPessoaSoapWS.pessoaED
            Dim pessoaED2 As New CdvPessoaSoapWS.pessoaED
            If Me.mTipoTela = tpAcaoTela.Edicao Then
                pessoaED2.tpSituacao = "T"
            End If
            pessoaED2.nroIntPessoa = txtRemetenteNomeRazaoSocial.Value
            pessoaED2.nroIntPessoaSpecified = True
            pessoaED = pessoaRN.lista(pessoaED2)

            ' Clearing drops errors left by the Leave handlers and by earlier attempts, so only
            ' this run's errors count.
            prValidacao.Clear()

            validaRemetente()

            ' "Fornecedor não cadastrado" is added only when validaRemetente raised nothing and
            ' lista returned Nothing.
            If prValidacao.Count = 0 And pessoaED Is Nothing Then
                prValidacao.SetError(txtRemetenteCPFCNPJ, "Fornecedor não cadastrado.")
            End If

            If txtNotaNumero.Text.Trim = String.Empty Then
                prValidacao.SetError(txtNotaNumero, "Campo 'Número' é obrigatório.")
            End If

            If txtNotaCodigo.Text.Trim = String.Empty Then
                prValidacao.SetError(txtNotaCodigo, "Campo 'Código' é obrigatório.")
            Else
                ' A code with leading or trailing spaces is rejected rather than trimmed, so " 12"
                ' fails. Uniqueness is checked only for codes without such spaces.
                If txtNotaCodigo.Text.Trim <> txtNotaCodigo.Text Then
                    prValidacao.SetError(txtNotaCodigo, "Campo 'Código' deve ser válido.")
                Else
                    If Not ValidaUnicidadeCodigo() Then
                        prValidacao.SetError(txtNotaCodigo, "Campo 'Código' já foi utilizado.")
                    End If
                End If
            End If

            If txtNotaSerie.Text.Trim = String.Empty Then
                prValidacao.SetError(txtNotaSerie, "Campo 'Série' é obrigatório.")
            End If

            If txtNotaDataEmissao.Text.Trim = String.Empty Then
                prValidacao.SetError(txtNotaDataEmissao, "Campo 'Data Emissão' é obrigatório.")
            Else
                ' Checks run in sequence: a parseable date, not after today, year 1950 or later,
                ' then the period rule. Only the first failure is reported.
                If Not IsDate(txtNotaDataEmissao.TextMask) Then
                    prValidacao.SetError(txtNotaDataEmissao, "Campo 'Data Emissão' deve ser válido.")
                Else
                    If txtNotaDataEmissao.TextMask > Today Then
                        prValidacao.SetError(txtNotaDataEmissao, "Campo 'Data Emissão' deve ser menor ou igual à data atual.")
                    Else
                        If CDate(txtNotaDataEmissao.TextMask).Year < 1950 Then
                            prValidacao.SetError(txtNotaDataEmissao, "O ano do campo 'Data Emissão' não deve ser menor do que 1950.")
                        Else
                            ' A new date on or after the stored emission date always passes. An
                            ' earlier date fails when verificaColunaEstoqueInicial gives a
                            ' different column for the old and the new date.
                            If IsDate(mNotaFiscalED.dthEmissao) Then
                                Dim tpColunaEstoqueInicial_NF As tpColunasEstoqueInicial = verificaColunaEstoqueInicial(mNotaFiscalED.dthEmissao)
                                If CDate(txtNotaDataEmissao.TextMask) < mNotaFiscalED.dthEmissao AndAlso tpColunaEstoqueInicial_NF <> verificaColunaEstoqueInicial(txtNotaDataEmissao.TextMask) Then
                                    prValidacao.SetError(txtNotaDataEmissao, "Campo 'Data Emissão' fora do período permitido.")
                                Else
                                    prValidacao.RemoveError(txtNotaDataEmissao)
                                End If
                            Else
                                prValidacao.RemoveError(txtNotaDataEmissao)
                            End If
                        End If
                    End If
                End If
            End If

            If String.IsNullOrEmpty(cbTipoNota.Text) Then
                prValidacao.SetError(cbTipoNota, "Campo 'Tipo nota fiscal' é obrigatório")
            End If

            ' E-mail is optional and is checked only when filled.
            If Not String.IsNullOrEmpty(txtAdicionaisEmail.Text) Then
                If Not validaEmail(txtAdicionaisEmail.Text) Then
                    prValidacao.SetError(txtAdicionaisEmail, "E-Mail inválido.")
                End If
            End If

            Return (prValidacao.Count = 0)

        Catch ex As Exception
            TrataErro(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' With validaTamanho True (KeyUp), CNPJ is checked once the length passes 11 and CPF only at
    ''' exactly 11, so partial typing is not flagged. With False (Leave), any non-empty text is
    ''' checked. Returns False only when validation of the digits fails.
    ''' </summary>
    Private Function validaCNPJCPFNotaFiscal(ByVal validaTamanho As Boolean) As Boolean
        Try
            If rbTpDocumento_CNPJ.Checked Then
                If (Not validaTamanho And Not String.IsNullOrEmpty(txtRemetenteCPFCNPJ.Text)) Or (validaTamanho And txtRemetenteCPFCNPJ.Text.Length > 11) Then
                    If Not FisJur.ValidaCNPJ(txtRemetenteCPFCNPJ.Text) Then
                        prValidacao.SetError(txtRemetenteCPFCNPJ, "Campo 'CNPJ' deve ser válido.")
                        Return False
                    Else
                        prValidacao.RemoveError(txtRemetenteCPFCNPJ)
                    End If
                End If
            ElseIf rbTpDocumento_CPF.Checked Then
                If (Not validaTamanho And Not String.IsNullOrEmpty(txtRemetenteCPFCNPJ.Text)) Or (validaTamanho And txtRemetenteCPFCNPJ.Text.Length = 11) Then
                    If Not FisJur.ValidaCPF(txtRemetenteCPFCNPJ.Text) Then
                        prValidacao.SetError(txtRemetenteCPFCNPJ, "Campo 'CPF' deve ser válido.")
                        Return False
                    Else
                        prValidacao.RemoveError(txtRemetenteCPFCNPJ)
                    End If
                End If
            End If

            ' In Leave mode, reaching here means the check passed or the field was empty, so any
            ' error on the field is cleared.
            If Not validaTamanho Then
                prValidacao.RemoveError(txtRemetenteCPFCNPJ)
            End If

            Return True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Copies the controls into mNotaFiscalED. It relies on validaNotaFiscal having passed, because
    ''' CLng and CDate throw on bad text. tpOperacao is always "C".
    ''' </summary>
    Private Sub montaNotaED()
        Try
            ' pessoa exists because both constructors create it before any save.
            mNotaFiscalED.pessoa.nroIntPessoa = txtRemetenteNomeRazaoSocial.Value
            mNotaFiscalED.pessoa.nroIntPessoaSpecified = True
            mNotaFiscalED.nroNumero = CLng(txtNotaNumero.Text.Trim)
            mNotaFiscalED.nroNumeroSpecified = True
            mNotaFiscalED.nroNumeroInformadoCdv = txtNotaCodigo.Text.Trim
            mNotaFiscalED.nroSerie = txtNotaSerie.Text.Trim
            mNotaFiscalED.dthEmissao = CDate(txtNotaDataEmissao.TextMask.Trim)
            mNotaFiscalED.dthEmissaoSpecified = True
            mNotaFiscalED.codCredenciado = getMTM.Cliente
            mNotaFiscalED.tpNotaFiscal = cbTipoNota.Value
            mNotaFiscalED.tpOperacao = "C"
            mNotaFiscalED.nroCfop = txtNotaCFOP.Text.Trim
            mNotaFiscalED.nroTelefone = txtAdicionaisTelefone.Text.Trim
            mNotaFiscalED.txtEmail = txtAdicionaisEmail.Text
            mNotaFiscalED.txtObs = txtAdicionaisObservacoes.Text.Trim
            mNotaFiscalED.nroCnpjcpf = txtRemetenteCPFCNPJ.Text.Trim
            mNotaFiscalED.nomePessoa = txtAdicionaisRemetente.Text.Trim

            ' Only new notes get id 0, finalization flag Nao and a cleared finalization date. In
            ' Edicao the loaded values stay.
            If mTipoTela = tpAcaoTela.Inclusao Then
                mNotaFiscalED.nroIntNotaFiscal = 0
                mNotaFiscalED.nroIntNotaFiscalSpecified = True
                mNotaFiscalED.indDigitacaoFinalizada = EnumDescription(tpIndSimNao.Nao)
                mNotaFiscalED.dthNotaFinalizada = Nothing
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the selected person and copies document, name, phone and e-mail into the form. The
    ''' Edit button is disabled only for a person with codCredenciado set and codCredenciadoCadastro
    ''' empty. For example, "X" and empty disables it, and both set enables it.
    ''' </summary>
    Private Sub txtRemetenteNomeRazaoSocial_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRemetenteNomeRazaoSocial.SelectedValueChanged
        Try
            Dim pessoaRN As CdvPessoaSoapWS.PessoaSoapClient = CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient))
            Dim pessoaED As CdvPessoaSoapWS.pessoaED
            Dim pessoaED2 As New CdvPessoaSoapWS.pessoaED
            pessoaED2.nroIntPessoa = txtRemetenteNomeRazaoSocial.Value
            pessoaED2.nroIntPessoaSpecified = True
            pessoaED = pessoaRN.consulta(pessoaED2)

            If Not pessoaED Is Nothing Then
                ' The flag is set before the radio change, whose handler calls limpaRemetente, so
                ' the chosen combo text survives. The document is written after that clear.
                bComboRemetenteSelecionado = True
                If pessoaED.tpPessoa = "F" Then
                    rbTpDocumento_CPF.Checked = True
                Else
                    rbTpDocumento_CNPJ.Checked = True
                End If
                txtRemetenteCPFCNPJ.Text = pessoaED.nroCnpjcpf.ToString
                If Not pessoaED.nomePessoa Is Nothing Then
                    txtAdicionaisRemetente.Text = pessoaED.nomePessoa.ToString
                End If
                If Not pessoaED.nroTelefone Is Nothing Then
                    txtAdicionaisTelefone.Text = pessoaED.nroTelefone.ToString
                End If
                If Not pessoaED.txtEmail Is Nothing Then
                    txtAdicionaisEmail.Text = pessoaED.txtEmail.ToString
                End If
                bComboRemetenteSelecionado = False

                btnRemetenteEditar.Enabled = Not (Not String.IsNullOrEmpty(pessoaED.codCredenciado) And String.IsNullOrEmpty(pessoaED.codCredenciadoCadastro))

                validaRemetente()
            End If
        Catch ex As Exception
            ' Reset here so that a failed lookup does not leave limpaRemetente always keeping the
            ' combo text.
            bComboRemetenteSelecionado = False
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Handles both radios, so one toggle can run this twice: once for the radio that is unchecked
    ''' and once for the one that is checked. The mask is switched before the sender is cleared.
    ''' </summary>
    Private Sub rbCPF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTpDocumento_CPF.CheckedChanged, rbTpDocumento_CNPJ.CheckedChanged
        Try
            If rbTpDocumento_CPF.Checked Then
                txtRemetenteCPFCNPJ.Tipo = prCPFCNPJ.TipoDocumento.CPF
            Else
                txtRemetenteCPFCNPJ.Tipo = prCPFCNPJ.TipoDocumento.CNPJ
            End If
            limpaRemetente()
            If txtRemetenteCPFCNPJ.CanFocus Then
                txtRemetenteCPFCNPJ.Focus()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears only when a combo item is selected, so a document typed without a selection is kept.
    ''' The combo text itself stays while bComboRemetenteSelecionado is True.
    ''' </summary>
    Private Sub limpaRemetente()
        If txtRemetenteNomeRazaoSocial.SelectedIndex > -1 Then
            If Not bComboRemetenteSelecionado Then
                txtRemetenteNomeRazaoSocial.Text = String.Empty
            End If
            txtRemetenteCPFCNPJ.Text = String.Empty
            txtAdicionaisRemetente.Text = String.Empty
            txtAdicionaisTelefone.Text = String.Empty
            txtAdicionaisEmail.Text = String.Empty
            txtRemetenteCPFCNPJ.Focus()
        End If
    End Sub

    Private Sub btnRemetenteLimpar_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btnRemetenteLimpar.Click
        Try
            limpaRemetente()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub btnRemetenteNovo_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btnRemetenteNovo.Click
        Try
            exibeFormRemetente(tpAcaoTela.Inclusao)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Editing needs both a typed document and a selected person id. A Value of 0 means no person
    ''' was selected.
    ''' </summary>
    Private Sub btnRemetenteEditar_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btnRemetenteEditar.Click
        Try
            If txtRemetenteCPFCNPJ.Text = String.Empty Then
                Aviso("Campo 'CPF/CNPJ' deve estar preenchido.", Nothing)
                Exit Sub
            End If
            If txtRemetenteNomeRazaoSocial.Value = 0 Then
                Aviso("CPF/CNPJ não cadastrado.", Nothing)
                Exit Sub
            End If
            exibeFormRemetente(tpAcaoTela.Edicao)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Edicao passes the selected id. Inclusao passes the typed document and a person type of "F"
    ''' or "J" from the radio.
    ''' </summary>
    Private Sub exibeFormRemetente(ByVal tpTela As tpAcaoTela)
        Try
            Dim pessoaED As New CdvPessoaSoapWS.pessoaED
            If tpTela = tpAcaoTela.Edicao Then
                pessoaED.nroIntPessoa = txtRemetenteNomeRazaoSocial.Value
                pessoaED.nroIntPessoaSpecified = True
            ElseIf tpTela = tpAcaoTela.Inclusao Then
                pessoaED.nroCnpjcpf = txtRemetenteCPFCNPJ.Text
                If rbTpDocumento_CPF.Checked Then
                    pessoaED.tpPessoa = "F"
                Else
                    pessoaED.tpPessoa = "J"
                End If
            End If

            Dim formRemetente As New frmRemetente(tpTela, pessoaED)
            If Not formRemetente.IsDisposed Then ' Verifica se o form possui as condições requeridas para estar aberta
                ShowForm(formRemetente, True)

                ' pessoaED is read after ShowForm returns. When it holds a positive id and a
                ' document, the sender is rebuilt in this order: clear, set radio, set document,
                ' reload combo, select.
                If Not pessoaED Is Nothing AndAlso pessoaED.nroIntPessoa > 0 AndAlso Not pessoaED.nroCnpjcpf Is Nothing Then
                    limpaRemetente()
                    If pessoaED.tpPessoa = "F" Then
                        rbTpDocumento_CPF.Checked = True
                    Else
                        rbTpDocumento_CNPJ.Checked = True
                    End If
                    txtRemetenteCPFCNPJ.Text = pessoaED.nroCnpjcpf
                    montaComboRemetente(pessoaED.nroIntPessoa)
                    txtRemetenteNomeRazaoSocial.Value = pessoaED.nroIntPessoa
                End If
                If Not formRemetente Is Nothing Then
                    formRemetente.Close()
                    formRemetente = Nothing
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' HabilitaCamposInclusaoEdicao hides this button, so in Inclusao and Edicao it is not visible.
    ''' </summary>
    Private Sub btListarPecas_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btListarPecas.Click
        If Not mNotaFiscalED Is Nothing Then
            Dim frmEntradaLista As New FrmEstoqueEntradaLista(mNotaFiscalED, True)
            If Not frmEntradaLista.IsDisposed Then ' Verifica se o form possui as condições requeridas para estar aberta
                ShowForm(frmEntradaLista, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter is swallowed in the number field so the key is not processed further by the form.
    ''' </summary>
    Private Sub txtNotaNumero_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNotaNumero.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Leave runs the full document check whatever the text length.
    ''' </summary>
    Private Sub txtRemetenteCPFCNPJ_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRemetenteCPFCNPJ.Leave
        validaCNPJCPFNotaFiscal(False)
    End Sub

    ''' <summary>
    ''' Checks only date validity and the future-date rule. The 1950 and period rules run in
    ''' validaNotaFiscal. An empty field clears the error.
    ''' </summary>
    Private Sub txtNotaDataEmissao_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNotaDataEmissao.Leave
        Try
            If TypeOf sender Is prDataHora Then
                Dim campoTela As prDataHora = CType(sender, prDataHora)
                If Not String.IsNullOrEmpty(campoTela.Text) Then
                    If Not IsDate(campoTela.TextMask) Then
                        prValidacao.SetError(campoTela, "Campo 'Data Emissão' deve ser válido.")
                    Else
                        If campoTela.TextMask > Today Then
                            prValidacao.SetError(campoTela, "'Data Emissão' deve ser menor ou igual à data atual.")
                        Else
                            prValidacao.RemoveError(campoTela)
                        End If
                    End If
                Else
                    prValidacao.RemoveError(campoTela)
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Validates, copies the controls, then saves. inclui's result replaces mNotaFiscalED, so the
    ''' items form and the event get the returned note. The items prompt defaults to No. Failed
    ''' validation keeps the form open with its errors.
    ''' </summary>
    Private Sub prOk_OKClick(ByVal Sender As Object, ByVal e As EventArgs) Handles prOk.OKClick
        Try
            If validaNotaFiscal() Then
                montaNotaED()
                If mTipoTela = tpAcaoTela.Edicao Then
                    mNotaFiscalRN.altera(mNotaFiscalED)
                    MsgBox("Nota Fiscal alterada com sucesso.", MsgBoxStyle.Information)
                Else

                    mNotaFiscalED = mNotaFiscalRN.inclui(mNotaFiscalED, 0)

                    MsgBox("Nota Fiscal incluída com sucesso.", MsgBoxStyle.Information)
                    If MsgBox(String.Format("Deseja incluir itens da NF de Compra?"), vbQuestion + vbYesNo + vbDefaultButton2) = MsgBoxResult.Yes Then
                        Dim frmItens_NotaFiscal As New FrmItensNotaFiscalCompra(mNotaFiscalED)
                        ShowForm(frmItens_NotaFiscal, False)
                    End If
                End If
                RaiseEvent notaFicalAtualizada(mTipoTela, mNotaFiscalED)
                Me.Close()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the items form for the note loaded in Edicao, the only mode that shows this button.
    ''' </summary>
    Private Sub btnRelacionarItens_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btnRelacionarItens.Click
        Try
            Dim frmItens_NotaFiscal As New FrmItensNotaFiscalCompra(mNotaFiscalED)
            ShowForm(frmItens_NotaFiscal, False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
End Class
