' A dialog for creating or editing a supplier record through the person web service. The
' constructor picks a mode: Incluir pre-fills the document type and CPF/CNPJ from the caller's
' record, while Alterar reloads the record by its key and locks the document fields. On OK, Valida
' checks the fields and looks for duplicates through the service. MontaPessoaED then fills the
' working record from the form, and it is sent to altera or inclui depending on whether
' nroIntPessoa is above zero. Key, name, document, type and credenciado code are then written back
' into the caller's record.
Imports NorteNix.Controls
Imports NorteNix.Controls.Gerais
Imports NorteNix.Servidor
Imports NorteNix.Util
Imports SELTETOR
Imports SELTETOR.CCdvGen

Public Class frmRemetente

#Region "Declarações"

    Private mPessoaRN As CdvPessoaSoapWS.PessoaSoapClient
    ''' <summary>
    ''' The caller's record. copiarEDPessoa writes results into it, and btFechar_Click sets its
    ''' nroIntPessoa to zero on cancel.
    ''' </summary>
    Private mRemetenteED As CdvPessoaSoapWS.pessoaED
    ''' <summary>
    ''' Working record that is loaded, edited and sent to the service. The constructor sets it to
    ''' the caller's record, and consulta, altera or inclui replace it with the object the service
    ''' returns.
    ''' </summary>
    Private mPessoaED As New CdvPessoaSoapWS.pessoaED

    ''' <summary>
    ''' Screen mode, read again by MontaTela, ValidaCNPJCPF and btOk_Click.
    ''' </summary>
    Private mTipoTela As tpAcaoTela

#End Region

#Region "Construtor"

    Sub New(ByVal tpTela As tpAcaoTela, ByRef objRemetenteED As CdvPessoaSoapWS.pessoaED)
        ' Chamada necessária para o Windows Form Designer.

        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        Try
            'Vincula Web-Service
            mPessoaRN = CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient))
            'Pega a ED passada por Referencia
            mRemetenteED = objRemetenteED
            'Copia para a ED de pessoa, para manter as informações do chamador.
            mPessoaED = objRemetenteED
            'Grava o tipo de tela solicitado.
            mTipoTela = tpTela

            'Define a ação baseado no tipo de tela solicitado.
            Select Case mTipoTela
                'Tipo Incluir, buscar pelo CPFCNPJ
                Case tpAcaoTela.Incluir
                    If mPessoaED.tpPessoa = "F" Then
                        rbCPF.Checked = True
                    Else
                        rbCNPJ.Checked = True
                    End If
                    txtCPFCNPJ.Text = mPessoaED.nroCnpjcpf

                    'Tipo Alterar, buscar pela Chave da tabela.
                Case tpAcaoTela.Alterar
                    ' Marks the key as present before consulta. If consulta returns Nothing, or a
                    ' record with a codCredenciado, a message is shown and the form closes before
                    ' MontaTela runs.
                    mPessoaED.nroIntPessoaSpecified = True
                    mPessoaED = mPessoaRN.consulta(mPessoaED)

                    If mPessoaED Is Nothing OrElse mPessoaED.codCredenciado IsNot Nothing Then
                        MsgBox(IIf(mPessoaED Is Nothing, _
                                   "Fornecedor não foi encontrado.", _
                                   "Não é possível alterar um Credenciado."), _
                               MsgBoxStyle.Information)
                        Me.Close()
                        Return
                    End If

                    ' While editing, the stored document stays fixed: the CPF/CNPJ box and both
                    ' type buttons are disabled.
                    txtCPFCNPJ.Enabled = False
                    txtCPFCNPJ.ReadOnly = True
                    rbCPF.Enabled = False
                    rbCNPJ.Enabled = False

                Case Else
                    ' Any other mode raises here. The catch below passes it to TrataErro, so
                    ' MontaTela is skipped.
                    Throw New Exception("Tipo de tela não suportado.")
            End Select

            'Ajusta comportamento da tela.
            MontaTela()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Métodos"

    ''' <summary>
    ''' Sets the title by mode and copies the working record into the form. Each text box is filled
    ''' only when its field is not Nothing. Any tpPessoa other than "F" selects CNPJ.
    ''' </summary>
    Private Sub MontaTela()
        Try
            'Constroi o título da tela
            Select Case mTipoTela
                Case tpAcaoTela.Incluir
                    Me.Text = "Novo Fornecedor"
                Case tpAcaoTela.Alterar
                    Me.Text = String.Format("Editar Fornecedor [{0}]", mPessoaED.nroIntPessoa.ToString)
            End Select

            'Define o tipo de documento CNPJ ou CPF
            If mPessoaED.tpPessoa = "F" Then
                rbCPF.Checked = True
            Else
                rbCNPJ.Checked = True
            End If
            'CNPJ
            If mPessoaED.nroCnpjcpf IsNot Nothing Then
                txtCPFCNPJ.Text = mPessoaED.nroCnpjcpf.ToString
            End If
            'Razão Social
            If mPessoaED.nomePessoa IsNot Nothing Then
                txtNomeRazaoSocial.Text = mPessoaED.nomePessoa.ToString
            End If
            'Telefone
            If mPessoaED.nroTelefone IsNot Nothing Then
                txtTelefone.Text = mPessoaED.nroTelefone.ToString
            End If
            'Email
            If mPessoaED.txtEmail IsNot Nothing Then
                txtEmail.Text = mPessoaED.txtEmail.ToString
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Searches active records with the same trimmed CPF/CNPJ under getMTM.Cliente. When a list
    ''' comes back, the working record and the first match are passed to ClonarObjeto. The form
    ''' values then overwrite document, type, name, phone and email. Returns False only after an
    ''' exception has gone to TrataErro.
    ''' </summary>
    Private Function MontaPessoaED() As Boolean
        Try
            Dim mPessoaTemp As CdvPessoaSoapWS.pessoaED
            'Nova pessoa para buscar não alterar a RefED
            mPessoaTemp = New CdvPessoaSoapWS.pessoaED
            'Passa os filtros de busca
            mPessoaTemp.codCredenciadoCadastro = getMTM.Cliente
            mPessoaTemp.nroCnpjcpf = txtCPFCNPJ.Text.Trim
            mPessoaTemp.tpSituacao = EnumDescription(tpSituacao.Ativo)
            Dim mPessoaTempArr() As CdvPessoaSoapWS.pessoaED = _
                mPessoaRN.lista(mPessoaTemp)
            'Se existir, copia para pega a Pessoa e Sobrepor os valores.
            If mPessoaTempArr IsNot Nothing Then
                ClonarObjeto(mPessoaED, mPessoaTempArr(0))
            End If

            'Grava os dados na ED.
            'Tipo de Pessoa
            mPessoaED.nroCnpjcpf = txtCPFCNPJ.Text.Trim
            ' Person type comes from the CNPJ button: checked gives PessoaJuridica, otherwise
            ' PessoaFisica.
            mPessoaED.tpPessoa = IIf(rbCNPJ.Checked, _
                                     EnumDescription(tpPessoa.PessoaJuridica), _
                                     EnumDescription(tpPessoa.PessoaFisica))
            'Nome
            mPessoaED.nomePessoa = txtNomeRazaoSocial.Text.Trim
            'Telefone
            mPessoaED.nroTelefone = txtTelefone.Text.Trim
            'Email
            mPessoaED.txtEmail = txtEmail.Text.Trim

            mPessoaED.codCredenciadoCadastro = getMTM.Cliente
            mPessoaED.indFornecedor = EnumDescription(tpIndSimNao.Sim)

            ' Situation is set last, after any fields taken from a match, so the saved record
            ' carries Inativo.
            mPessoaED.tpSituacao = EnumDescription(tpSituacao.Inativo)

            Return True
        Catch ex As Exception
            TrataErro(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs two lookups on the raw CPF/CNPJ text with situation Ativo. The first covers
    ''' non-credenciado suppliers under getMTM.Cliente; the second covers credenciados with the
    ''' client filter cleared. Any hit fails with a message in mensagem, unless in Alterar mode the
    ''' first result's nroIntPessoa equals the edited record's. For example, editing key 42 and
    ''' finding 42 passes, while finding 57 fails. A pass on the first lookup returns without
    ''' running the second.
    ''' </summary>
    Private Function ValidaCNPJCPF(ByRef mensagem As String) As Boolean
        Try
            Dim mPessoaFiltro As CdvPessoaSoapWS.pessoaED = New CdvPessoaSoapWS.pessoaED
            mPessoaFiltro.tpSituacao = EnumDescription(tpSituacao.Ativo)
            mPessoaFiltro.codCredenciadoCadastro = getMTM.Cliente
            mPessoaFiltro.nroCnpjcpf = txtCPFCNPJ.Text

            'Pesquisa nos fornecedores cadastrados - Valida Duplicidade
            Dim mListaForn() As CdvPessoaSoapWS.pessoaED = mPessoaRN.listaFornecedoresNaoCredenciados(mPessoaFiltro)
            'Verifica se existe algum registro.
            If mListaForn IsNot Nothing Then
                If mTipoTela = tpAcaoTela.Alterar AndAlso _
                    mListaForn(0).nroIntPessoa = mPessoaED.nroIntPessoa Then
                    Return True
                End If

                mensagem = "CPF/CNPJ já cadastrado."
                Return False
            End If
            'Limpando para montagem de novo filtro de busca
            mPessoaFiltro.codCredenciadoCadastro = String.Empty
            'Filtrando pelo nro de CNPJ/CPF Ativo e Credenciado próprio
            Dim mListaCdv() As CdvPessoaSoapWS.pessoaED = mPessoaRN.pesquisaCredenciado(mPessoaFiltro)
            'Verifica se foi encontrada algum CDV cadastrado
            If mListaCdv IsNot Nothing Then
                If mTipoTela = tpAcaoTela.Alterar AndAlso _
                    mListaCdv(0).nroIntPessoa = mPessoaED.nroIntPessoa Then
                    Return True
                End If

                mensagem = "CPF/CNPJ de CDV não pode ser cadastrado."
                Return False
            End If

            Return True
        Catch ex As Exception
            ' Any failure counts as invalid, and mensagem takes the error's message.
            mensagem = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Clears earlier errors, then checks fields in turn: the CPF/CNPJ is required, then
    ''' format-checked, then checked for duplicates; the name is required; an email, if given, must
    ''' have a valid format. Each failure is set on the error provider, and the form is valid only
    ''' when prValidacao.Count is zero. The duplicate service lookup runs only for a non-empty,
    ''' well-formed document.
    ''' </summary>
    Private Function Valida() As Boolean
        Try
            Dim mMSG As String

            prValidacao.Clear()

            'CPF/CNPJ
            If String.IsNullOrEmpty(txtCPFCNPJ.Text) Then
                prValidacao.SetError(txtCPFCNPJ, "Campo 'CPF/CNPJ' é obrigatório.")
                'Valida CNPJ/CPF
            ElseIf Not txtCPFCNPJ.IsValid() Then
                prValidacao.SetError(txtCPFCNPJ, "Campo 'CNPJ' deve ser válido.")
            Else
                'Valida duplicidade
                mMSG = String.Empty
                If Not ValidaCNPJCPF(mMSG) Then _
                    prValidacao.SetError(txtCPFCNPJ, mMSG)
            End If

            'Nome / Razão Social
            If String.IsNullOrEmpty(txtNomeRazaoSocial.Text) Then _
                prValidacao.SetError(txtNomeRazaoSocial, "Campo 'Nome/Razão Social' é obrigatório.")

            'Valida Email
            If Not String.IsNullOrEmpty(txtEmail.Text) AndAlso _
               Not validaEmail(txtEmail.Text) Then
                prValidacao.SetError(txtEmail, "E-Mail inválido.")
            End If

            Return (prValidacao.Count = 0)
        Catch ex As Exception
            TrataErro(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Cancel leaves nroIntPessoa 0 on the caller's record.
    ''' </summary>
    Private Sub btFechar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btFechar.Click
        mRemetenteED.nroIntPessoa = 0
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns without saving when validation fails or the record cannot be built. The service call
    ''' is chosen by nroIntPessoa after MontaPessoaED, not by mTipoTela; the success message follows
    ''' mTipoTela.
    ''' </summary>
    Private Sub btOk_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btOk.Click
        Try
            If Not Valida() OrElse
               Not MontaPessoaED() Then
                Return
            End If

            If mPessoaED.nroIntPessoa > 0 Then
                mPessoaED = mPessoaRN.altera(mPessoaED)
            Else
                ' New records are marked as neither cliente nor negociador before inclui.
                mPessoaED.indCliente = EnumDescription(tpIndSimNao.Nao)
                mPessoaED.indNegociador = EnumDescription(tpIndSimNao.Nao)

                mPessoaED = mPessoaRN.inclui(mPessoaED)
            End If

            If mTipoTela = tpAcaoTela.Alterar Then
                MsgBox("Fornecedor alterado com sucesso.", MsgBoxStyle.Information)
            ElseIf mTipoTela = tpAcaoTela.Incluir Then
                MsgBox("Fornecedor incluído com sucesso.", MsgBoxStyle.Information)
            End If

            'Copia os valores de retorno.
            copiarEDPessoa()

            Me.Close()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns only key, name, document, person type and codCredenciado to the caller. Phone and
    ''' email are not copied back.
    ''' </summary>
    Private Sub copiarEDPessoa()
        mRemetenteED.nroIntPessoa = mPessoaED.nroIntPessoa
        mRemetenteED.nomePessoa = mPessoaED.nomePessoa
        mRemetenteED.nroCnpjcpf = mPessoaED.nroCnpjcpf
        mRemetenteED.tpPessoa = mPessoaED.tpPessoa
        mRemetenteED.codCredenciado = mPessoaED.codCredenciado
    End Sub

    ''' <summary>
    ''' Keeps the document box's Tipo in step with the selected radio button, switching between CPF
    ''' and CNPJ.
    ''' </summary>
    Private Sub rbCPF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rbCPF.CheckedChanged
        Try
            If rbCPF.Checked Then
                txtCPFCNPJ.Tipo = prCPFCNPJ.TipoDocumento.CPF
            Else
                txtCPFCNPJ.Tipo = prCPFCNPJ.TipoDocumento.CNPJ
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Also copies the working record's current values to the caller's record whenever the form's
    ''' Leave event fires.
    ''' </summary>
    Private Sub frmRemetente_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        Try
            copiarEDPessoa()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Gives feedback as soon as focus leaves the box. A non-empty invalid document gets an error,
    ''' and otherwise any error on the box is removed. Empty input is left to Valida's required
    ''' check.
    ''' </summary>
    Private Sub txtCPFCNPJ_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPFCNPJ.Leave
        Try
            If Not String.IsNullOrEmpty(txtCPFCNPJ.Text) AndAlso _
               Not txtCPFCNPJ.IsValid() Then
                prValidacao.SetError(txtCPFCNPJ, "Campo 'CPF/CNPJ' deve ser válido.")
            Else
                prValidacao.RemoveError(txtCPFCNPJ)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
