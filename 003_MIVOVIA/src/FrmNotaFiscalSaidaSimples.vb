' Edits a simple outgoing invoice in a form that opens in new, edit or view mode. The constructor
' loads or seeds a working copy of the invoice, and MontaTela shows it. Typing a CPF/CNPJ looks up
' the customer through the person web service and stores the match on that copy. On OK, Valida
' checks the fields, the form values go into the copy, AtribuiPessoa links or registers the
' customer, and the invoice service creates or updates the invoice. Whenever the form closes, the
' working copy is cloned back into the object the caller passed in, which is how the caller
' receives the result.
Imports SELTETOR
Imports SELTETOR.CCdvGen
Imports SELTETOR.CdvNotaFiscalSoapWS
Imports NorteNix.Util.FunGen
Imports NorteNix.Servidor.FunServ
Imports SELTETOR.CdvPessoaSoapWS
Imports NorteNix


Public Class FrmNotaFiscalSaidaSimples
    ''' <summary>
    ''' Screen mode chosen by the caller. It decides the title, whether fields are read-only,
    ''' whether stored values are shown, and whether OK calls inclui, altera or neither.
    ''' </summary>
    Private mTpTela As tpAcaoTela

    Private mNotaFiscalRN As NotaFiscalSoapClient
    ''' <summary>
    ''' Working copy that the form edits and sends to the services. After inclui or altera it is
    ''' replaced by the object the service returns.
    ''' </summary>
    Private mNotaFiscalED As notaFiscalED
    ''' <summary>
    ''' The caller's own object, kept so that CopiaNotaFiscalRef can write the final state back into
    ''' it on close.
    ''' </summary>
    Private mNotaFiscalRefED As notaFiscalED

    ''' <summary>
    ''' An invoice with a positive internal number is reloaded from the service. Otherwise a blank
    ''' invoice is started. Example: nroIntNotaFiscal 0, nroNumero 1234 and nroSerie "1" give a new
    ''' invoice prefilled as 1234/1.
    ''' </summary>
    Public Sub New(ByVal tpTela As tpAcaoTela, ByRef notaFiscalED As notaFiscalED)
        ' Chamada necessária para o designer.
        InitializeComponent()

        Try
            mNotaFiscalRN = CreateWS(GetType(NotaFiscalSoapClient))
            mNotaFiscalRefED = notaFiscalED
            If Not notaFiscalED Is Nothing AndAlso notaFiscalED.nroIntNotaFiscal > 0 Then
                mNotaFiscalED = mNotaFiscalRN.consulta(notaFiscalED)
            Else
                mNotaFiscalED = New notaFiscalED
                If Not notaFiscalED Is Nothing AndAlso notaFiscalED.nroNumero > 0 Then
                    mNotaFiscalED.nroNumero = notaFiscalED.nroNumero
                    ' The Specified flag makes the SOAP serializer send nroNumero. Without it the
                    ' value-type field would be left out of the request.
                    mNotaFiscalED.nroNumeroSpecified = True
                    mNotaFiscalED.nroSerie = notaFiscalED.nroSerie
                End If
            End If

            mTpTela = tpTela
            MontaTela()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs from both the OK path and FormClosing, so cancelling or closing the window also writes
    ''' the working copy back to the caller's object.
    ''' </summary>
    Private Sub CopiaNotaFiscalRef()
        'Clona objeto notaFiscalED
        ClonarObjeto(mNotaFiscalRefED, mNotaFiscalED)
    End Sub

    ''' <summary>
    ''' Called from the constructor, before the form is shown. Read-only state follows only the
    ''' Consulta mode; the other modes leave the fields editable.
    ''' </summary>
    Public Sub MontaTela()
        If mTpTela = tpAcaoTela.Novo Then
            Me.Text = "Novo Nota Fiscal Saída"
        Else
            Me.Text = "Editar Nota Fiscal Saída" & " [" & mNotaFiscalED.nroNumero.ToString() & "/" & mNotaFiscalED.nroSerie.ToString() & "]"
        End If

        ' Ajusta tamanho do formulário
        Me.Width = 451

        If mTpTela = tpAcaoTela.Consulta Then
            txtNumero.ReadOnly = True
            txtSerie.ReadOnly = True
            txtDataEmissao.ReadOnly = True
            txtCFOP.ReadOnly = True
        Else
            txtNumero.ReadOnly = False
            txtSerie.ReadOnly = False
            txtDataEmissao.ReadOnly = False
            txtCFOP.ReadOnly = False
        End If

        ' In new mode the stored values are shown only when the caller seeded a number, as in the
        ' 1234/1 example.
        If (mTpTela = tpAcaoTela.Alteracao) Or (mTpTela = tpAcaoTela.Consulta) Or (mTpTela = tpAcaoTela.Novo AndAlso mNotaFiscalED.nroNumero > 0) Then
            txtNumero.Text = mNotaFiscalED.nroNumero.ToString
            txtSerie.Text = mNotaFiscalED.nroSerie
            ' A Date compared with Nothing is compared with its default value, so an emission date
            ' that was never set leaves the box empty.
            If mNotaFiscalED.dthEmissao > Nothing Then
                txtDataEmissao.Text = FormatDateTime(mNotaFiscalED.dthEmissao, DateFormat.ShortDate)
            End If
            txtCFOP.Text = mNotaFiscalED.nroCfop

            If Not mNotaFiscalED.pessoa Is Nothing Then
                ' The radio button is set before the name is filled. Its CheckedChanged handler
                ' clears txtClienteNome, and the name must not be wiped after it is written.
                If mNotaFiscalED.pessoa.tpPessoa = EnumDescription(tpPessoa.Fisica) Then
                    Me.rbTpDocumento_CPF.Checked = True
                Else
                    Me.rbTpDocumento_CNPJ.Checked = True
                End If
                txtClienteCPFCNPJ.Text = mNotaFiscalED.nroCnpjcpf.ToString
                txtClienteNome.Text = mNotaFiscalED.nomePessoa
            End If
        End If

        ' Seta o foco no primeiro componente da tela.
        txtNumero.Focus()
    End Sub

    ''' <summary>
    ''' Marks every failing field on prValidacao instead of stopping at the first one. Returns True
    ''' only when no error is recorded. If an exception is reported, the function ends without a
    ''' Return and so gives False.
    ''' </summary>
    Private Function Valida() As Boolean
        Try
            prValidacao.Clear()

            '  Valida número.
            If String.IsNullOrEmpty(txtNumero.Text) Then
                prValidacao.SetError(txtNumero, String.Format("Campo 'Número' é obrigatório."))
            End If

            ' Valida série.
            If String.IsNullOrEmpty(txtSerie.Text) Then
                prValidacao.SetError(txtSerie, String.Format("Campo 'Série' é obrigatório."))
            End If

            '  Valida data emissão.
            If txtDataEmissao.Text.Trim() = String.Empty Then
                prValidacao.SetError(txtDataEmissao, "Campo 'Data Emissão' é obrigatório.")
            Else
                ' The emptiness check reads Text, while the date checks read TextMask. The
                ' future-date check compares against Today, so today's date passes.
                If Not IsDate(txtDataEmissao.TextMask) Then
                    prValidacao.SetError(txtDataEmissao, "Campo 'Data Emissão' deve ser válido.")
                ElseIf CDate(txtDataEmissao.TextMask) > Today Then
                    prValidacao.SetError(txtDataEmissao, "Campo 'Data Emissão' deve ser menor ou igual à data atual.")
                End If
            End If

            '  Valida CPF/CNPJ.
            If Not txtClienteCPFCNPJ.Text.Trim() = String.Empty Then
                ' CPF/CNPJ and name must be given together. Either one alone makes the other field
                ' required.
                If Not txtClienteCPFCNPJ.IsValid Then
                    prValidacao.SetError(txtClienteCPFCNPJ, "Campo 'CPF/CNPJ' é inválido.")
                End If

                If txtClienteNome.Text.Trim = String.Empty Then
                    prValidacao.SetError(txtClienteNome, "O campo 'Nome/Razão Social' deve ser informado.")
                End If
            End If

            '  Valida Nome/Razão Social.
            If Not txtClienteNome.Text.Trim() = String.Empty Then
                ' Length is counted on the untrimmed text. "Ana" fails, while " Ana", with a
                ' leading space, has four characters and passes.
                If Not txtClienteNome.Text.Length > 3 Then
                    prValidacao.SetError(txtClienteNome, "O campo 'Nome/Razão Social' deve ser informado com mais de três caracteres.")
                End If

                If txtClienteCPFCNPJ.Text.Trim = String.Empty Then
                    prValidacao.SetError(txtClienteCPFCNPJ, "O campo 'CPF/CNPJ' deve ser informado.")
                End If
            End If

            Return prValidacao.Count() = 0
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' The only caller passes mNotaFiscalED itself, so notaFiscalED and mNotaFiscalED are the same
    ''' object here. The invoice's name always comes from the text box, not from the person record.
    ''' Returns True once the customer fields are set. Returns False when there is no person, when
    ''' no branch matches, or after an error is reported.
    ''' </summary>
    Private Function AtribuiPessoa(ByRef notaFiscalED As notaFiscalED) As Boolean
        Try
            Dim pessoaRN As PessoaSoapClient = CreateWS(GetType(PessoaSoapClient))

            'validar se exite pessoa em notafiscalED
            If Not mNotaFiscalED.pessoa Is Nothing Then
                'validar se a pessoa jah foi gravada
                If String.IsNullOrEmpty(mNotaFiscalED.pessoa.codCredenciadoCadastro) And mNotaFiscalED.pessoa.nroIntPessoa > 0 Then
                    ' A person with an internal id but no registering code is only referenced;
                    ' nothing is sent to the person service.
                    notaFiscalED.nroCnpjcpf = mNotaFiscalED.pessoa.nroCnpjcpf
                    notaFiscalED.nomePessoa = txtClienteNome.Text
                    Return True
                ElseIf Not String.IsNullOrEmpty(mNotaFiscalED.pessoa.codCredenciadoCadastro) And mNotaFiscalED.pessoa.nroIntPessoa > 0 Then
                    If mNotaFiscalED.pessoa.indCliente = EnumDescription(tpIndSimNao.Nao) Then
                        Dim lPessoaED As New SELTETOR.CdvPessoaSoapWS.pessoaED
                        ClonarObjeto(lPessoaED, mNotaFiscalED.pessoa)
                        lPessoaED.indCliente = EnumDescription(tpIndSimNao.Sim)
                        lPessoaED = pessoaRN.altera(lPessoaED)
                        ClonarObjeto(notaFiscalED.pessoa, lPessoaED)
                        notaFiscalED.nroCnpjcpf = mNotaFiscalED.pessoa.nroCnpjcpf
                        notaFiscalED.nomePessoa = txtClienteNome.Text
                        Return True
                    Else
                        notaFiscalED.nroCnpjcpf = mNotaFiscalED.pessoa.nroCnpjcpf
                        notaFiscalED.nomePessoa = txtClienteNome.Text
                        Return True
                    End If
                ElseIf mNotaFiscalED.pessoa.nroIntPessoa <= 0 Then
                    Dim lPessoaED As New SELTETOR.CdvPessoaSoapWS.pessoaED
                    lPessoaED.codCredenciadoCadastro = GetMTM.Cliente
                    lPessoaED.nroCnpjcpf = txtClienteCPFCNPJ.Text
                    lPessoaED.nomePessoa = txtClienteNome.Text
                    If rbTpDocumento_CPF.Checked Then
                        lPessoaED.tpPessoa = EnumDescription(tpPessoa.Fisica)
                    Else
                        lPessoaED.tpPessoa = EnumDescription(tpPessoa.Juridica)
                    End If
                    lPessoaED.indFornecedor = EnumDescription(tpIndSimNao.Nao)
                    lPessoaED.indCliente = EnumDescription(tpIndSimNao.Sim)
                    lPessoaED.indNegociador = EnumDescription(tpIndSimNao.Nao)
                    lPessoaED.tpSituacao = EnumDescription(tpSituacao.Inativo)
                    lPessoaED = pessoaRN.inclui(lPessoaED)
                    ' The copy into notaFiscalED.pessoa happens before reading nroCnpjcpf from
                    ' mNotaFiscalED.pessoa, which is the same object, so the value read is the one
                    ' the service returned.
                    ClonarObjeto(notaFiscalED.pessoa, lPessoaED)
                    notaFiscalED.nroCnpjcpf = mNotaFiscalED.pessoa.nroCnpjcpf
                    notaFiscalED.nomePessoa = txtClienteNome.Text
                    Return True
                End If
            End If

        Catch ex As Exception
            TrataErro(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Field values are copied into the working invoice only after Valida passes. Any exception
    ''' from parsing or from a service call is reported by TrataErro and leaves the form open.
    ''' </summary>
    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Try
            If Valida() Then
                ' Valida does not check that the number is numeric, so text that is not a number
                ' throws here. Going through Decimal lets a decimal string through.
                ' Convert.ToInt64 rounds half to even, so "12.5" becomes 12 and "13.5" becomes 14.
                mNotaFiscalED.nroNumero = Convert.ToInt64(Decimal.Parse(txtNumero.Text))
                mNotaFiscalED.nroNumeroSpecified = True
                mNotaFiscalED.nroSerie = txtSerie.Text
                mNotaFiscalED.dthEmissao = DateTime.Parse(txtDataEmissao.TextMask)
                mNotaFiscalED.dthEmissaoSpecified = True
                mNotaFiscalED.nroCfop = txtCFOP.Text
                ' Must run before inclui/altera so a newly registered customer exists before the
                ' invoice is sent. A failed customer call (already shown) keeps the form open.
                If Not AtribuiPessoa(mNotaFiscalED) AndAlso mNotaFiscalED.pessoa IsNot Nothing Then
                    Exit Sub
                End If
                ' A new invoice is forced to internal id 0 and given its defaults before inclui:
                ' typing not finished, type Simples, operation Saida, situation Inativo. Consulta
                ' mode calls neither inclui nor altera.
                If mTpTela = tpAcaoTela.Novo Then
                    mNotaFiscalED.nroIntNotaFiscal = 0
                    mNotaFiscalED.nroIntNotaFiscalSpecified = True
                    mNotaFiscalED.dthNotaFinalizada = Nothing
                    mNotaFiscalED.indDigitacaoFinalizada = EnumDescription(tpIndSimNao.Nao)
                    mNotaFiscalED.tpNotaFiscal = EnumDescription(tpNotaFiscal.Simples)
                    mNotaFiscalED.tpOperacao = EnumDescription(tpNotaFiscalOperacao.Saida)
                    mNotaFiscalED.tpSituacao = EnumDescription(tpSituacao.Inativo)
                    mNotaFiscalED = mNotaFiscalRN.inclui(mNotaFiscalED, 0)
                ElseIf mTpTela = tpAcaoTela.Alteracao Then
                    mNotaFiscalED = mNotaFiscalRN.altera(mNotaFiscalED)
                End If
                ' Me.Close raises FormClosing, which runs the same copy again.
                CopiaNotaFiscalRef()
                Me.Close()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats Valida's date rules when the field loses focus, and clears the error once the date
    ''' is acceptable. An empty field leaves any existing error as it is.
    ''' </summary>
    Private Sub txtDataEmissao_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDataEmissao.Leave
        Try
            If Not String.IsNullOrEmpty(txtDataEmissao.Text) Then
                If Not IsDate(txtDataEmissao.TextMask) Then
                    prValidacao.SetError(txtDataEmissao, "Campo 'Data Emissão' deve ser válido.")
                ElseIf CDate(txtDataEmissao.TextMask) > Today Then
                    prValidacao.SetError(txtDataEmissao, "'Data Emissão' deve ser menor ou igual à data atual.")
                Else
                    prValidacao.RemoveError(txtDataEmissao)
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub prOk_CancelarClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Gerais.prOkCancelarAjuda.CancelarClickEventArgs) Handles prOk.CancelarClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every way of closing runs the write-back, including cancel and the window's close button.
    ''' </summary>
    Private Sub FrmNotaFiscalSaidaSimples_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call CopiaNotaFiscalRef()
    End Sub

    ''' <summary>
    ''' Handles both radio buttons, so one switch fires this handler twice, once for the button that
    ''' is cleared and once for the one that is checked.
    ''' </summary>
    Private Sub rbCPF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTpDocumento_CPF.CheckedChanged, rbTpDocumento_CNPJ.CheckedChanged
        Try
            If rbTpDocumento_CPF.Checked Then
                txtClienteCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.cpf
            Else
                txtClienteCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.cnpj
            End If

            ' CanFocus is false while the constructor runs, so the lookup is skipped during
            ' MontaTela. The KeyUp handler does not use sender or e, so passing Nothing is enough
            ' to re-run the lookup for the new document type.
            If txtClienteCPFCNPJ.CanFocus Then
                txtClienteCPFCNPJ_KeyUp(Nothing, Nothing)
                txtClienteCPFCNPJ.Focus()
            End If

            ' The name is cleared and unlocked after the lookup has run.
            txtClienteNome.Text = String.Empty
            txtClienteNome.ReadOnly = False
            txtClienteNome.Enabled = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every keystroke. Each run starts with an empty person and clears the invoice's
    ''' document and name, so only the latest text decides the customer.
    ''' </summary>
    Private Sub txtClienteCPFCNPJ_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClienteCPFCNPJ.KeyUp
        Try
            mNotaFiscalED.pessoa = New SELTETOR.CdvNotaFiscalSoapWS.pessoaED

            mNotaFiscalED.nroCnpjcpf = String.Empty
            mNotaFiscalED.nomePessoa = String.Empty

            ' Fewer than 11 characters, or an invalid document, leaves the invoice with no person.
            ' AtribuiPessoa then returns False, and OK still goes ahead.
            If txtClienteCPFCNPJ.Text.Length >= 11 Then
                If txtClienteCPFCNPJ.IsValid Then
                    Dim pessoaRN As PessoaSoapClient = CreateWS(GetType(PessoaSoapClient))
                    Dim pessoaED As SELTETOR.CdvPessoaSoapWS.pessoaED = New SELTETOR.CdvPessoaSoapWS.pessoaED
                    pessoaED.codCredenciadoCadastro = String.Empty
                    pessoaED.tpSituacao = EnumDescription(tpSituacao.Ativo)
                    pessoaED.nroCnpjcpf = txtClienteCPFCNPJ.Text.Trim
                    If rbTpDocumento_CPF.Checked Then
                        pessoaED.tpPessoa = EnumDescription(tpPessoa.Fisica)
                    Else
                        pessoaED.tpPessoa = EnumDescription(tpPessoa.Juridica)
                    End If

                    ' First search: active persons of the chosen type with an empty registering
                    ' code. A match locks the name box, and the first result is copied onto the
                    ' invoice's person.
                    Dim listaPessoaED() As SELTETOR.CdvPessoaSoapWS.pessoaED = pessoaRN.pesquisaCredenciado(pessoaED)
                    If Not listaPessoaED Is Nothing Then
                        txtClienteNome.Text = listaPessoaED(0).nomePessoa
                        txtClienteNome.ReadOnly = True
                        txtClienteNome.Enabled = False

                        ClonarObjeto(mNotaFiscalED.pessoa, listaPessoaED(0))

                        prValidacao.RemoveError(txtClienteCPFCNPJ)
                    Else
                        ' Second search: the same document, restricted to persons registered under
                        ' GetMTM.Cliente. A match fills the name but leaves it editable. With no
                        ' match the person stays the freshly created one, whose nroIntPessoa is
                        ' still at its default, so AtribuiPessoa takes its registration branch.
                        pessoaED.codCredenciadoCadastro = GetMTM.Cliente
                        Dim listaPessoaME() As SELTETOR.CdvPessoaSoapWS.pessoaED = pessoaRN.lista(pessoaED)
                        If Not listaPessoaME Is Nothing Then
                            txtClienteNome.Text = listaPessoaME(0).nomePessoa
                            ClonarObjeto(mNotaFiscalED.pessoa, listaPessoaME(0))
                            prValidacao.RemoveError(txtClienteCPFCNPJ)
                        Else
                            txtClienteNome.Text = String.Empty
                        End If

                        txtClienteNome.ReadOnly = False
                        txtClienteNome.Enabled = True
                    End If
                Else
                    txtClienteNome.ReadOnly = False
                    txtClienteNome.Enabled = True
                    txtClienteNome.Text = String.Empty
                    mNotaFiscalED.pessoa = Nothing
                End If
            Else
                txtClienteNome.ReadOnly = False
                txtClienteNome.Enabled = True
                txtClienteNome.Text = String.Empty
                mNotaFiscalED.pessoa = Nothing
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only checks the document's validity. An empty field keeps whatever error mark is already
    ''' there.
    ''' </summary>
    Private Sub txtClienteCPFCNPJ_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClienteCPFCNPJ.Leave
        Try
            If Not String.IsNullOrEmpty(txtClienteCPFCNPJ.Text) Then
                If Not txtClienteCPFCNPJ.IsValid Then
                    prValidacao.SetError(txtClienteCPFCNPJ, "Campo 'CPF/CNPJ' é inválido.")
                Else
                    prValidacao.RemoveError(txtClienteCPFCNPJ)
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
End Class
