' Shows a supplier (fornecedor) form that creates, edits or only displays a pessoaED record
' through the PessoaSoapClient web service. Each constructor sets the screen mode, creates the
' service client and calls ajustaTela to lay the form out. The editing constructor then calls
' consultaFornecedor to reload the record and fill the controls. On OK, validaFornecedor checks
' the fields and asks the service whether the CPF/CNPJ is already taken; montaFornecedorED then
' copies the controls into m_FornecedorED, which is sent to altera or inclui. The type-of-person
' combo and the UF box re-arrange or re-fill dependent controls as the user changes them.
Imports NorteNix
Imports NorteNix.Util
Imports NorteNix.Servidor
Imports NorteNix.Controls.Gerais
Imports SELTETOR
Imports SELTETOR.CdvPessoaSoapWS

Public Class FrmFornecedor

#Region "Private fields"
    ''' <summary>
    ''' Service client used for every lookup and save; both constructors create it before any method
    ''' that calls the service runs.
    ''' </summary>
    Private m_PessoaRN As SELTETOR.CdvPessoaSoapWS.PessoaSoapClient
    ''' <summary>
    ''' Record being shown or edited; consultaFornecedor, altera and inclui each replace it with the
    ''' object the service returns.
    ''' </summary>
    Private m_FornecedorED As SELTETOR.CdvPessoaSoapWS.pessoaED
    ''' <summary>
    ''' Screen mode chosen at construction; it drives the layout, the duplicate-document exception
    ''' and the success message.
    ''' </summary>
    Private m_tpAcaoTela As SELTETOR.tpAcaoTela
#End Region

#Region "Eventos"
    ''' <summary>
    ''' Raised after a validated save, whether or not a success message was shown and the form
    ''' closed.
    ''' </summary>
    Public Event fornecedorEditado()
#End Region

#Region "Construtores"
    Public Sub New()
        InitializeComponent()
        Try
            Me.Text = "Novo Fornecedor"
            ' New-record mode, so ajustaTela hides the code panel and the situation panel.
            m_tpAcaoTela = SELTETOR.tpAcaoTela.Inclusao
            m_PessoaRN = CCdvGen.CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient))
            m_FornecedorED = New CdvPessoaSoapWS.pessoaED()
            ajustaTela(m_tpAcaoTela)

            ' Defaults to "J", the branch of cboTpPessoa_SelectedValueChanged that sets up CNPJ,
            ' Razão Social, Nome Fantasia and Inscrição Estadual.
            cboTpPessoa.Value = "J"
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Public Sub New(ByVal fornecedor As SELTETOR.CdvPessoaSoapWS.pessoaED, ByVal telaAcao As SELTETOR.tpAcaoTela)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Try
            ' Gives "Detalhes Fornecedor" in Detalhes mode and "Editar Fornecedor" in any other
            ' mode passed here.
            Me.Text = String.Format("{0} Fornecedor", IIf(telaAcao = tpAcaoTela.Detalhes, "Detalhes", "Editar"))
            m_tpAcaoTela = telaAcao
            m_PessoaRN = CCdvGen.CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient))
            m_FornecedorED = fornecedor
            ' Runs before consultaFornecedor because ajustaTela fills the type combo that
            ' consultaFornecedor then sets a value on.
            ajustaTela(m_tpAcaoTela)
            consultaFornecedor()

            If telaAcao = SELTETOR.tpAcaoTela.Detalhes Then
                CCdvGen.SetaFormDetalhes(Me, True)
            Else
                'Foi colocado pelos srs. usuários como sendo uma funcionalidade
                'não necessária mas sim vital.
                cboTpPessoa.ReadOnly = True
                ' The combo is swapped for the read-only txtTpPessoa, and the document is locked,
                ' so neither the type nor the CPF/CNPJ of a saved supplier can be changed here.
                cboTpPessoa.Visible = False
                txtTpPessoa.Visible = True
                txtTpPessoa.ReadOnly = True
                txtDocumento.ReadOnly = True
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "Métodos e Funções Privadas"
    ''' <summary>
    ''' Each hidden block shrinks the form by its own height plus a 5-pixel gap, and the blocks
    ''' below are moved up so no empty space is left.
    ''' </summary>
    Private Sub ajustaTela(ByVal telaAcao As SELTETOR.tpAcaoTela)
        Try
            'monta combos
            CCdvGen.montaComboTipoPessoa(cboTpPessoa, True)

            ' txtCredenciado stays visible only in Detalhes mode when CCdvGen.CDVLogado is false;
            ' in every other case it is hidden and gboxGeral takes its place.
            If ((Not telaAcao = tpAcaoTela.Detalhes) Or CCdvGen.CDVLogado) Then
                txtCredenciado.Visible = False
                Me.Height = Me.Height - (txtCredenciado.Height + 5)
                gboxGeral.Top = txtCredenciado.Top
            End If

            If telaAcao = tpAcaoTela.Inclusao Then
                pnlGeralDados.Top = pnlGeralCodigos.Top
                pnlGeralCodigos.Visible = False
                Me.Height = Me.Height - (pnlGeralCodigos.Height + 5)
                gboxGeral.Height = pnlGeralDados.Top + pnlGeralDados.Height + 5
            End If

            ' Must follow the gboxGeral resizing above so the address group sits 5 pixels below
            ' its final height.
            gboxEndereco.Top = gboxGeral.Top + gboxGeral.Height + 5

            ' The situation panel is kept only in Detalhes mode; in Inclusao and Alteracao its
            ' height is taken off the form.
            If telaAcao = tpAcaoTela.Inclusao Or telaAcao = tpAcaoTela.Alteracao Then
                Me.Height = Me.Height - (pnlSituacao.Height + 5)
            ElseIf telaAcao = tpAcaoTela.Detalhes Then
                pnlSituacao.Visible = True
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up an active person with the typed document under the current client and, if one is
    ''' found, passes the first match and m_FornecedorED to FunGen.ClonarObjeto; the fixed flags and
    ''' every edited field are then written over it.
    ''' </summary>
    Private Sub montaFornecedorED()
        Try
            Dim fornecedorED As New CdvPessoaSoapWS.pessoaED
            fornecedorED.codCredenciadoCadastro = FunServ.getMTM.Cliente
            fornecedorED.nroCnpjcpf = txtDocumento.Text.Trim
            fornecedorED.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Ativo)
            Dim pessoas As CdvPessoaSoapWS.pessoaED() = m_PessoaRN.lista(fornecedorED)
            If Not pessoas Is Nothing Then
                FunGen.ClonarObjeto(m_FornecedorED, pessoas(0))
            End If
            ' These four values are set whatever the lookup returned, so the flags and the type
            ' combo always win over the cloned data.
            m_FornecedorED.codCredenciadoCadastro = FunServ.getMTM.Cliente
            m_FornecedorED.indFornecedor = CCdvGen.EnumDescription(tpIndSimNao.Sim)
            m_FornecedorED.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Inativo_INFRAERO)
            m_FornecedorED.tpPessoa = CStr(cboTpPessoa.Value)

            m_FornecedorED.nroInscEstadual = txtInscricaoEstadual.Text.Trim
            m_FornecedorED.nroCnpjcpf = txtDocumento.Text.Trim
            m_FornecedorED.nroRg = txtRG.Text.Trim
            m_FornecedorED.nomePessoa = txtRazaoSocial.Text.Trim
            m_FornecedorED.nomeFantasia = txtNomeFantasia.Text.Trim
            m_FornecedorED.txtEmail = txtEmail.Text.Trim
            m_FornecedorED.nroTelefone = txtTelefone.Text.Trim
            m_FornecedorED.nroCelular = txtCelular.Text.Trim
            m_FornecedorED.nomeLogradouro = txtLogradouro.Text.Trim
            m_FornecedorED.nroNumero = txtNumero.Text.Trim
            m_FornecedorED.txtComplemento = txtComplemento.Text.Trim
            m_FornecedorED.nomeBairro = txtBairro.Text.Trim
            m_FornecedorED.nroCep = txtCEP.Text.Trim
            m_FornecedorED.txtUf = CStr(prUF.Value)
            m_FornecedorED.codMunicipio = CLng(prCboMunicipio.Value)
            ' The specified flag tells the service whether to send codMunicipio; for example, no
            ' city selected gives 0 and the flag is False.
            m_FornecedorED.codMunicipioSpecified = (m_FornecedorED.codMunicipio > 0)
            m_FornecedorED.tpIntegrado = CCdvGen.EnumDescription(tpIntegrado.Manual)
        Catch ex As Exception
            ' Rethrows so the OK handler's catch reports the error and no save is attempted.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the document may be used and otherwise returns False with the reason in
    ''' mensagem; only the first record of each query is compared.
    ''' </summary>
    Private Function ValidaCNPJCPF(ByRef mensagem As String) As Boolean
        Try
            Dim fornecedorED As New CdvPessoaSoapWS.pessoaED()
            fornecedorED.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Ativo)
            fornecedorED.codCredenciadoCadastro = FunServ.getMTM.Cliente
            fornecedorED.nroCnpjcpf = txtDocumento.Text
            Dim fornecedores As CdvPessoaSoapWS.pessoaED() = m_PessoaRN.listaFornecedoresNaoCredenciados(fornecedorED)
            ' Any match under the current client is a conflict, except in Alteracao when it is the
            ' same person (equal nroIntPessoa) being edited.
            If Not fornecedores Is Nothing Then
                If Me.m_tpAcaoTela = tpAcaoTela.Alteracao AndAlso fornecedores(0).nroIntPessoa = Me.m_FornecedorED.nroIntPessoa Then
                    Return True
                End If

                mensagem = "CPF/CNPJ já cadastrado."
                Return False
            End If

            ' Clearing the client widens the second query to pesquisaCredenciado across all
            ' clients, which blocks documents it returns.
            fornecedorED.codCredenciadoCadastro = String.Empty
            Dim fornecedoresVirtuais() As CdvPessoaSoapWS.pessoaED = m_PessoaRN.pesquisaCredenciado(fornecedorED)
            If Not fornecedoresVirtuais Is Nothing Then
                If Me.m_tpAcaoTela = tpAcaoTela.Alteracao AndAlso fornecedoresVirtuais(0).nroIntPessoa = Me.m_FornecedorED.nroIntPessoa Then
                    Return True
                End If

                mensagem = "CPF/CNPJ de CDV não pode ser cadastrado."
                Return False
            End If

            Return True
        Catch ex As Exception
            ' Returns False with the error's message, which is placed on txtDocumento.
            mensagem = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Collects every error on prValidacao instead of stopping at the first, so all bad fields are
    ''' flagged at once.
    ''' </summary>
    Private Function validaFornecedor() As Boolean
        Try
            prValidacao.Clear()
            'Valida tipo de pessoa
            If String.IsNullOrEmpty(CStr(cboTpPessoa.Value)) Then
                prValidacao.SetError(cboTpPessoa, "Campo 'Tipo de Pessoa' é obrigatório.")
            End If

            If String.IsNullOrEmpty(txtRazaoSocial.Text.Trim) Then
                ' When the type is "F" the labels say Nome and CPF; any other type gets Razão
                ' Social and CNPJ.
                prValidacao.SetError(txtRazaoSocial, String.Format("Campo '{0}' é obrigatório.", IIf(cboTpPessoa.Value = "F", "Nome", "Razão Social")))
            End If

            If String.IsNullOrEmpty(txtDocumento.Text) Then
                prValidacao.SetError(txtDocumento, String.Format("Campo '{0}' é obrigatório.", IIf(cboTpPessoa.Value = "F", "CPF", "CNPJ")))
            ElseIf Not String.IsNullOrEmpty(txtDocumento.Text) AndAlso Not txtDocumento.IsValid Then
                prValidacao.SetError(txtDocumento, String.Format("{0} inválido.", IIf(cboTpPessoa.Value = "F", "CPF", "CNPJ")))
            Else
                ' The service is called only for a non-empty document that txtDocumento already
                ' accepts as valid.
                Dim mensagem As String = String.Empty
                If Not ValidaCNPJCPF(mensagem) Then
                    prValidacao.SetError(txtDocumento, mensagem)
                End If
            End If

            If Not String.IsNullOrEmpty(txtEmail.Text) AndAlso Not CCdvGen.validaEmail(txtEmail.Text) Then
                prValidacao.SetError(txtEmail, "E-Mail inválido.")
            End If

            ' If an exception is handled, the function ends without a Return and so yields False,
            ' the Boolean default.
            Return prValidacao.Count() = 0
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Function

    Private Sub consultaFornecedor()
        Try
            ' Reloads from the service only for a saved record (nroIntPessoa > 0); otherwise the
            ' object passed in is shown as it is.
            If Not m_FornecedorED Is Nothing AndAlso m_FornecedorED.nroIntPessoa > 0 Then
                m_FornecedorED = m_PessoaRN.consulta(m_FornecedorED)
            End If

            If Not m_FornecedorED Is Nothing Then
                txtCodigo.Text = m_FornecedorED.nroIntPessoa.ToString
                ' Type is set before the document and RG because cboTpPessoa_SelectedValueChanged
                ' empties those two boxes when the type changes.
                cboTpPessoa.Value = m_FornecedorED.tpPessoa
                txtTpPessoa.Text = CCdvGen.descricaoTpPessoa(m_FornecedorED.tpPessoa).ToUpper()
                txtDocumento.Text = m_FornecedorED.nroCnpjcpf
                If Not m_FornecedorED.codCredenciado Is Nothing Then
                    txtCodigoCredenciado.Text = m_FornecedorED.codCredenciado
                End If
                ' The credential code box is shown only when it has text, either just loaded or
                ' already present.
                txtCodigoCredenciado.Visible = Not String.IsNullOrEmpty(txtCodigoCredenciado.Text)
                If Not m_FornecedorED.codCredenciadoCadastro Is Nothing Then
                    txtCredenciado.Text = m_FornecedorED.codCredenciadoCadastro
                End If
                ' Nothing values are skipped so the control keeps its current text instead of
                ' being assigned Nothing.
                If Not m_FornecedorED.nroInscEstadual Is Nothing Then
                    txtInscricaoEstadual.Text = m_FornecedorED.nroInscEstadual
                End If
                If Not m_FornecedorED.nroRg Is Nothing Then
                    txtRG.Text = m_FornecedorED.nroRg
                End If
                If Not m_FornecedorED.nomePessoa Is Nothing Then
                    txtRazaoSocial.Text = m_FornecedorED.nomePessoa
                End If
                If Not m_FornecedorED.nomeFantasia Is Nothing Then
                    txtNomeFantasia.Text = m_FornecedorED.nomeFantasia
                End If
                If Not m_FornecedorED.txtEmail Is Nothing Then
                    txtEmail.Text = m_FornecedorED.txtEmail
                End If
                If Not m_FornecedorED.nroTelefone Is Nothing Then
                    txtTelefone.Text = m_FornecedorED.nroTelefone
                End If
                If Not m_FornecedorED.nroCelular Is Nothing Then
                    txtCelular.Text = m_FornecedorED.nroCelular
                End If
                If Not m_FornecedorED.nomeLogradouro Is Nothing Then
                    txtLogradouro.Text = m_FornecedorED.nomeLogradouro
                End If
                If Not m_FornecedorED.nroNumero Is Nothing Then
                    txtNumero.Text = m_FornecedorED.nroNumero
                End If
                If Not m_FornecedorED.txtComplemento Is Nothing Then
                    txtComplemento.Text = m_FornecedorED.txtComplemento
                End If
                If Not m_FornecedorED.nomeBairro Is Nothing Then
                    txtBairro.Text = m_FornecedorED.nomeBairro
                End If
                If Not m_FornecedorED.nroCep Is Nothing Then
                    txtCEP.Text = m_FornecedorED.nroCep
                End If

                If Not String.IsNullOrEmpty(m_FornecedorED.txtUf) Then
                    prUF.Value = m_FornecedorED.txtUf.Trim

                    ' The city list for the UF must be built before the stored codMunicipio can be
                    ' selected, and the code is applied only when it is above zero and the list is
                    ' not empty.
                    CCdvGen.montaComboMunicipio(prCboMunicipio, m_FornecedorED.txtUf.Trim, "", False)
                    If m_FornecedorED.codMunicipio > 0 And prCboMunicipio.ListCount > 0 Then
                        prCboMunicipio.Value = m_FornecedorED.codMunicipio
                    End If
                End If

                txtSituacao.Text = CCdvGen.BuscaDescricaoSituacao(m_FornecedorED.tpSituacao)

            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PrOkCancelarAjuda_OKClick(sender As Object, e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            If Me.validaFornecedor Then
                Me.montaFornecedorED()
                ' A positive nroIntPessoa means the record already exists, so it is updated;
                ' otherwise a new record is created.
                If m_FornecedorED.nroIntPessoa > 0 Then
                    m_FornecedorED = m_PessoaRN.altera(m_FornecedorED)
                Else
                    ' New suppliers are saved as neither client nor negotiator.
                    m_FornecedorED.indCliente = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpIndSimNao.Nao)
                    m_FornecedorED.indNegociador = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpIndSimNao.Nao)
                    m_FornecedorED = m_PessoaRN.inclui(m_FornecedorED)
                End If

                ' The form closes only in Alteracao or Inclusao mode.
                If Me.m_tpAcaoTela = tpAcaoTela.Alteracao Then
                    CCdvGen.Aviso("Fornecedor alterado com sucesso.", "Salvar Fornecedor", MsgBoxStyle.Information)
                    Me.Close()
                ElseIf Me.m_tpAcaoTela = tpAcaoTela.Inclusao Then
                    CCdvGen.Aviso("Fornecedor incluído com sucesso.", "Salvar Fornecedor", MsgBoxStyle.Information)
                    Me.Close()
                End If

                RaiseEvent fornecedorEditado()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cboTpPessoa_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTpPessoa.SelectedValueChanged
        Try
            ' Changing the type invalidates the document and RG, so both are cleared along with
            ' any shown errors.
            txtDocumento.Text = String.Empty
            txtRG.Text = String.Empty
            prValidacao.Clear()

            Select Case cboTpPessoa.Value
                Case "F" 'Pessoa Física
                    txtDocumento.LabelText = "CPF:"
                    txtDocumento.Tipo = prCPFCNPJ.TipoDocumento.CPF
                    txtRazaoSocial.LabelText = "Nome:"
                    ' Resizes only while the form is visible and the hidden field was showing, so
                    ' nothing shrinks during construction or twice in a row; with a Nome Fantasia
                    ' box 20 pixels high, switching J to F removes 25 pixels.
                    If Me.Visible And txtNomeFantasia.Visible Then
                        pnlGeralDados.Height = pnlGeralDados.Height - (txtNomeFantasia.Height + 5)
                        Me.Height = Me.Height - (txtNomeFantasia.Height + 5)
                        txtEmail.Top = txtRazaoSocial.Top + txtRazaoSocial.Height + 5
                    End If
                    txtRG.Visible = True
                    txtInscricaoEstadual.Visible = False
                    txtNomeFantasia.Visible = False
                Case "J" 'Pessoa Jurídica
                    txtDocumento.LabelText = "CNPJ:"
                    txtDocumento.Tipo = prCPFCNPJ.TipoDocumento.CNPJ
                    txtRazaoSocial.LabelText = "Razão Social:"
                    ' The reverse of the "F" case: it grows only when coming from "F" (RG
                    ' visible), adding back the same height plus 5.
                    If Me.Visible And txtRG.Visible Then
                        pnlGeralDados.Height = pnlGeralDados.Height + (txtNomeFantasia.Height + 5)
                        Me.Height = Me.Height + (txtNomeFantasia.Height + 5)
                        txtEmail.Top = txtNomeFantasia.Top + txtNomeFantasia.Height + 5
                    End If
                    txtRG.Visible = False
                    txtInscricaoEstadual.Visible = True
                    txtNomeFantasia.Visible = True
                    txtInscricaoEstadual.Top = txtRG.Top
            End Select
            ' Rebuilds the vertical chain from the phone row down to the situation panel so each
            ' block sits 5 pixels below the one above.
            txtTelefone.Top = txtEmail.Top + txtEmail.Height + 5
            txtCelular.Top = txtTelefone.Top
            gboxGeral.Height = pnlGeralDados.Top + pnlGeralDados.Height + 5
            gboxEndereco.Top = gboxGeral.Top + gboxGeral.Height + 5
            pnlSituacao.Top = gboxEndereco.Top + gboxEndereco.Height + 5
            txtDocumento.Focus()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prUF_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prUF.TextChanged
        Try
            ' Rebuilds the city list on every text change, so it follows whatever is typed into
            ' the UF box.
            CCdvGen.montaComboMunicipio(prCboMunicipio, CStr(prUF.Value), "", False)
            ' Cities can be picked only when the UF value is set and the text is exactly 2
            ' characters; for example "R" leaves the combo read-only and "RS" unlocks it.
            prCboMunicipio.ReadOnly = String.IsNullOrEmpty(CStr(prUF.Value)) OrElse prUF.Text.Trim.Length <> 2
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

End Class
