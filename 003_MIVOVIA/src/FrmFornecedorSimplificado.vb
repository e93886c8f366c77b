''' <summary>
''' A Windows form that creates or edits a supplier record through a SOAP person service and hands
''' the resulting key fields back to the record the caller passed in. The constructor picks the mode
''' from tpAcaoTela. Alterar fills the document type and number from the caller's record. Editar
''' reloads the record from the service, refuses missing or credenciado records, and locks the
''' document controls. MontaTela then fills the controls. On OK, the form runs Valida, then
''' MontaPessoaED, then altera or inclui, and then copiarEDPessoa writes the result into
''' mRemetenteED before the form closes.
''' </summary>
Public Class FrmFornecedorSimplificado
    Inherits NorteNix.MDI.Forms.BaseDadosControle

#Region "Atributos"
    ''' <summary>
    ''' Service client used by every lookup and save here; the constructor creates it before the
    ''' mode switch because the Editar branch already needs it.
    ''' </summary>
    Private mPessoaRN As SELTETOR.CdvPessoaSoapWS.PessoaSoapClient
    ''' <summary>
    ''' Caller's record, which receives nroIntPessoa, name, document, type and codCredenciado from
    ''' copiarEDPessoa.
    ''' </summary>
    Private mRemetenteED As SELTETOR.CdvPessoaSoapWS.pessoaED
    ''' <summary>
    ''' Working record; the constructor replaces this initial instance, and the Editar branch
    ''' replaces it again with the service result.
    ''' </summary>
    Private mPessoaED As SELTETOR.CdvPessoaSoapWS.pessoaED = New SELTETOR.CdvPessoaSoapWS.pessoaED
    ''' <summary>
    ''' Only Alterar and Editar are handled; any other value makes the constructor throw.
    ''' </summary>
    Private mTipoTela As SELTETOR.tpAcaoTela
#End Region

#Region "Métodos Padrões"
    Public Sub New(ByVal tpTela As SELTETOR.tpAcaoTela, ByRef objRemetenteED As SELTETOR.CdvPessoaSoapWS.pessoaED)

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        Try

            mPessoaRN = SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvPessoaSoapWS.PessoaSoapClient))

            mRemetenteED = objRemetenteED
            mPessoaED = objRemetenteED
            mTipoTela = tpTela

            Select Case mTipoTela
                Case SELTETOR.tpAcaoTela.Alterar
                    ' Only "F" selects CPF; any other tpPessoa value, including Nothing, selects
                    ' CNPJ.
                    If (mPessoaED.tpPessoa = "F") Then
                        rbCPF.Checked = True
                    Else
                        rbCNPJ.Checked = True
                    End If
                    txtCPFCNPJ.Text = mPessoaED.nroCnpjcpf

                Case SELTETOR.tpAcaoTela.Editar
                    ' With the Specified flag set, the SOAP serializer sends nroIntPessoa, so
                    ' consulta can look the record up by that number.
                    mPessoaED.nroIntPessoaSpecified = True
                    mPessoaED = mPessoaRN.consulta(mPessoaED)

                    ' OrElse keeps codCredenciado from being read on a null result; Close followed
                    ' by Exit Sub skips MontaTela.
                    If mPessoaED Is Nothing OrElse mPessoaED.codCredenciado IsNot Nothing Then
                        SELTETOR.CCdvGen.Aviso(IIf(mPessoaED Is Nothing, "Fornecedor não foi encontrado.", "Não é possível alterar um Credenciado."), "Cadastro de Fornecedor", MsgBoxStyle.Information)
                        Me.Close()
                        Exit Sub
                    End If

                    txtCPFCNPJ.Enabled = False
                    txtCPFCNPJ.ReadOnly = True
                    rbCPF.Enabled = False
                    rbCNPJ.Enabled = False

                Case Else
                    ' The Catch below hands this error to TrataErro, so MontaTela is not reached.
                    Throw New Exception("Tipo de tela não suportado.")

            End Select

            Me.MontaTela()

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try

    End Sub
#End Region

#Region "Métodos Privados"
    Private Sub MontaTela()
        Try
            Select Case mTipoTela
                Case SELTETOR.tpAcaoTela.Alterar
                    ' The Editar title shows the internal number, so record 1234 gives "Editar
                    ' Fornecedor [1234]".
                    Me.Text = "Novo Fornecedor"
                Case SELTETOR.tpAcaoTela.Editar
                    Me.Text = String.Format("Editar Fornecedor [{0}]", mPessoaED.nroIntPessoa.ToString)
            End Select

            ' Setting Checked raises rbCPF_CheckedChanged, which switches the document control's
            ' type before the number is written.
            If mPessoaED.tpPessoa = "F" Then
                rbCPF.Checked = True
            Else
                rbCNPJ.Checked = True
            End If

            ' Null fields leave the control text unchanged.
            If mPessoaED.nroCnpjcpf IsNot Nothing Then txtCPFCNPJ.Text = mPessoaED.nroCnpjcpf.ToString
            If mPessoaED.nomePessoa IsNot Nothing Then txtNomeRazaoSocial.Text = mPessoaED.nomePessoa.ToString
            If mPessoaED.nroTelefone IsNot Nothing Then txtTelefone.Text = mPessoaED.nroTelefone.ToString
            If mPessoaED.txtEmail IsNot Nothing Then txtEmail.Text = mPessoaED.txtEmail.ToString
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Merges any active record that already has this document under the current client, then
    ''' applies the form values on top; it returns False only when an exception occurs.
    ''' </summary>
    Private Function MontaPessoaED() As Boolean

        Try
            Dim pessoa As New SELTETOR.CdvPessoaSoapWS.pessoaED

            pessoa.codCredenciadoCadastro = NorteNix.Servidor.FunServ.getMTM.Cliente
            pessoa.nroCnpjcpf = txtCPFCNPJ.Text.Trim
            pessoa.tpSituacao = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpSituacao.Ativo)

            Dim pessoaEDAux() As SELTETOR.CdvPessoaSoapWS.pessoaED = mPessoaRN.lista(pessoa)

            ' An empty but non-null array would fail at index 0 and end in the Catch, which
            ' returns False.
            If pessoaEDAux IsNot Nothing Then
                NorteNix.Util.FunGen.ClonarObjeto(mPessoaED, pessoaEDAux(0))
            End If

            ' These assignments come after the merge, so form values win over values from the
            ' found record.
            mPessoaED.nroCnpjcpf = txtCPFCNPJ.Text.Trim
            ' A checked CNPJ radio maps to Juridica; anything else maps to Fisica.
            mPessoaED.tpPessoa = IIf(rbCNPJ.Checked, SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpPessoa.Juridica), SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpPessoa.Fisica))
            mPessoaED.nomePessoa = txtNomeRazaoSocial.Text.Trim
            mPessoaED.nroTelefone = txtTelefone.Text.Trim
            mPessoaED.txtEmail = txtEmail.Text.Trim
            mPessoaED.codCredenciadoCadastro = NorteNix.Servidor.FunServ.getMTM.Cliente

            ' These three flags are forced on every save, whatever the found record held.
            mPessoaED.indFornecedor = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpIndSimNao.Sim)
            mPessoaED.tpSituacao = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpSituacao.Ativo)
            mPessoaED.tpIntegrado = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpIndSimNao.Nao)

            Return True

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Two service checks run in order, non-credenciado suppliers for this client first and
    ''' credenciados second; each failure sets mensagem, and exceptions become their message.
    ''' </summary>
    Private Function ValidaCNPJCPF(ByRef mensagem As String) As Boolean

        Try
            Dim pessoa As New SELTETOR.CdvPessoaSoapWS.pessoaED
            pessoa.tpSituacao = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpSituacao.Ativo)
            pessoa.codCredenciadoCadastro = NorteNix.Servidor.FunServ.getMTM.Cliente
            pessoa.nroCnpjcpf = txtCPFCNPJ.Text

            Dim pessoaEDAux() As SELTETOR.CdvPessoaSoapWS.pessoaED = mPessoaRN.listaFornecedoresNaoCredenciados(pessoa)

            If pessoaEDAux IsNot Nothing Then

                ' In Editar, the record may match itself; only the first element returned is
                ' compared.
                If (mTipoTela = SELTETOR.tpAcaoTela.Editar AndAlso pessoaEDAux(0).nroIntPessoa = mPessoaED.nroIntPessoa) Then
                    Return True
                End If

                mensagem = "CPF/CNPJ já cadastrado."

                Return False
            End If

            ' The credenciado lookup is sent with an empty client code.
            pessoa.codCredenciadoCadastro = String.Empty
            pessoaEDAux = mPessoaRN.pesquisaCredenciado(pessoa)


            If pessoaEDAux IsNot Nothing Then

                If (mTipoTela = SELTETOR.tpAcaoTela.Editar AndAlso pessoaEDAux(0).nroIntPessoa = mPessoaED.nroIntPessoa) Then
                    Return True
                End If

                mensagem = "CPF/CNPJ de CDV não pode ser cadastrado."
                Return False
            End If

            Return True
        Catch ex As Exception
            mensagem = ex.Message
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Checks every field and collects errors in prValidacao instead of stopping at the first one;
    ''' the result is True only when no error was set.
    ''' </summary>
    Private Function Valida() As Boolean
        Try
            prValidacao.Clear()

            ' The service check runs only for a non-empty, locally valid document, which saves a
            ' web call on bad input.
            If String.IsNullOrEmpty(txtCPFCNPJ.Text) Then
                prValidacao.SetError(txtCPFCNPJ, "Campo 'CPF/CNPJ' é obrigatório.")
            ElseIf Not txtCPFCNPJ.IsValid Then
                prValidacao.SetError(txtCPFCNPJ, "Campo 'CNPJ' deve ser válido.")
            Else
                Dim mensagem As String = String.Empty
                If Not ValidaCNPJCPF(mensagem) Then
                    prValidacao.SetError(txtCPFCNPJ, mensagem)
                End If
            End If


            If String.IsNullOrEmpty(txtNomeRazaoSocial.Text) Then
                prValidacao.SetError(txtNomeRazaoSocial, "Campo 'Nome/Razão Social' é obrigatório.")
            End If

            ' E-mail is optional, so it is checked only when filled in.
            If Not String.IsNullOrEmpty(txtEmail.Text) Then
                If Not SELTETOR.CCdvGen.validaEmail(txtEmail.Text) Then
                    prValidacao.SetError(txtEmail, "E-Mail inválido.")
                End If
            End If

            Return prValidacao.Count = 0
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
            Return False
        End Try
    End Function

    Private Sub btFechar_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btFechar.Click
        ' Zeroing the caller's nroIntPessoa before Close is what the caller sees when the form is
        ' dismissed with this button.
        Me.mRemetenteED.nroIntPessoa = 0
        Me.Close()
    End Sub

    Private Sub btOk_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btOk.Click
        Try
            If Valida() Then
                If MontaPessoaED() Then

                    ' A positive nroIntPessoa means an update; otherwise the record is inserted
                    ' with the client and negotiator flags set to Nao.
                    If mPessoaED.nroIntPessoa > 0 Then
                        mPessoaED = mPessoaRN.altera(mPessoaED)
                    Else
                        mPessoaED.indCliente = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpIndSimNao.Nao)
                        mPessoaED.indNegociador = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpIndSimNao.Nao)
                        mPessoaED = mPessoaRN.inclui(mPessoaED)
                    End If

                    If mTipoTela = SELTETOR.tpAcaoTela.Editar Then
                        SELTETOR.CCdvGen.Aviso("Fornecedor alterado com sucesso.", "Cadastro de Fornecedor", MsgBoxStyle.Information)
                    ElseIf mTipoTela = SELTETOR.tpAcaoTela.Alterar Then
                        SELTETOR.CCdvGen.Aviso("Fornecedor incluído com sucesso.", "Cadastro de Fornecedor", MsgBoxStyle.Information)
                    End If
                    ' Copies back the service's returned record, so a newly assigned nroIntPessoa
                    ' reaches the caller.
                    copiarEDPessoa()
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only these five fields go back to the caller's record; phone and e-mail do not.
    ''' </summary>
    Private Sub copiarEDPessoa()
        mRemetenteED.nroIntPessoa = mPessoaED.nroIntPessoa
        mRemetenteED.nomePessoa = mPessoaED.nomePessoa
        mRemetenteED.nroCnpjcpf = mPessoaED.nroCnpjcpf
        mRemetenteED.tpPessoa = mPessoaED.tpPessoa
        mRemetenteED.codCredenciado = mPessoaED.codCredenciado
    End Sub
#End Region

    ''' <summary>
    ''' Switches the document control between CPF and CNPJ, which changes what IsValid checks.
    ''' </summary>
    Private Sub rbCPF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCPF.CheckedChanged
        Try
            If rbCPF.Checked Then
                txtCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
            Else
                txtCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the form also writes the current working record's fields back to the caller.
    ''' </summary>
    Private Sub FrmFornecedorSimplificado_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        Try
            copiarEDPessoa()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub txtCPFCNPJ_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPFCNPJ.Leave
        Try
            ' An empty field clears the error here; the required-field check is left to Valida.
            If (Not String.IsNullOrEmpty(txtCPFCNPJ.Text) AndAlso Not txtCPFCNPJ.IsValid()) Then
                prValidacao.SetError(txtCPFCNPJ, "Campo 'CPF/CNPJ' deve ser válido.")
            Else
                prValidacao.RemoveError(txtCPFCNPJ)
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
