Imports NorteNix.Util
Imports NorteNix.Servidor
Imports SELTETOR
Imports SELTETOR.CdvNotaFiscalSoapWS

''' <summary>
''' Return invoice (recusa, devolução, retorno de conserto) opened by frmNotaFiscalRetornoLista: new
''' with (), or Consultar / Alterar with the invoice id. The sent invoice it returns can be linked by
''' its number and series. A save raises notaFicalAtualizada.
''' </summary>
Public Class frmNotaFiscalRetorno

    ''' <summary>
    ''' A web service client is created for each form instance.
    ''' </summary>
    Private mNotaFiscalRN As NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(NotaFiscalSoapClient))
    ''' <summary>
    ''' Starts empty for a new invoice. Otherwise it is replaced by the stored invoice, so fields
    ''' not shown on screen are sent back unchanged on save.
    ''' </summary>
    Private mNotaFiscalED As New notaFiscalED
    Private mTipoTela As tpAcaoTela
    ''' <summary>
    ''' The credenciado whose suppliers fill the sender control and whose invoices are searched for
    ''' the sent invoice.
    ''' </summary>
    Private mCliente As String

    Public Event notaFicalAtualizada(ByVal tpTela As tpAcaoTela, ByVal objNota As notaFiscalED)

    Public Sub New()
        InitializeComponent()
        Try
            mTipoTela = tpAcaoTela.Incluir
            ' For a new invoice the credenciado is the logged-in client.
            mCliente = FunServ.getMTM.Cliente
            Me.Text = "Nova Nota Fiscal Retorno"
            ' The combos must be built before any value is set, which is why both constructors
            ' call this first.
            MontaCombos()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Public Sub New(ByVal tpTela As tpAcaoTela, ByVal nroIntNotaFiscal As Long, ByVal Cliente As String)
        InitializeComponent()
        Try
            mTipoTela = tpTela
            mCliente = Cliente
            MontaCombos()

            ' Only the key is sent, with its Specified flag set.
            mNotaFiscalED = mNotaFiscalRN.consulta(New notaFiscalED With {.nroIntNotaFiscal = nroIntNotaFiscal, .nroIntNotaFiscalSpecified = True})
            ' The thrown message goes to TrataErro below, and the form keeps its empty fields.
            If mNotaFiscalED Is Nothing Then Throw New Exception("Nota Fiscal Retorno não foi encontrada.")

            With mNotaFiscalED
                If Not String.IsNullOrEmpty(.nroCnpjcpf) Then
                    ' More than 11 characters means CNPJ, otherwise CPF. For example, an 11-digit
                    ' document is a CPF and a 14-digit one is a CNPJ.
                    CdvRemetente.Tipo_Documento = IIf(.nroCnpjcpf.Length > 11, NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ, NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF)
                    CdvRemetente.Numero_Documento = .nroCnpjcpf
                End If
                txtCodigo.Text = .nroNumeroInformadoCdv
                txtNumero.Text = .nroNumero.ToString
                txtSerie.Text = .nroSerie
                txtChaveNfe.Text = .nroChaveAcessoNFe
                If .dthEmissao > Date.MinValue Then dthEmissao.Text = .dthEmissao.ToShortDateString
                cboTipoOperacao.Value = .tpOperacao
                ' The linked sent invoice is optional, and only its number and series are shown.
                If .notaFiscalSaida IsNot Nothing Then
                    txtNFSaidaNumero.Text = .notaFiscalSaida.nroNumero.ToString
                    txtNFSaidaSerie.Text = .notaFiscalSaida.nroSerie
                End If
                txtObs.Text = .txtObs
                ' Example title part: code "A1", number 150 and series "1" give "A1 - 150/1".
                Dim sNota As String = .nroNumeroInformadoCdv & " - " & .nroNumero & "/" & .nroSerie
                If mTipoTela = tpAcaoTela.Consultar Then
                    Me.Text = String.Format("Detalhes Nota Fiscal Retorno [{0}]", sNota)
                    ' Consultar switches the whole form to its details mode. Any other action
                    ' keeps it editable.
                    CCdvGen.SetaFormDetalhes(Me, True)
                Else
                    Me.Text = String.Format("Editar Nota Fiscal Retorno [{0}]", sNota)
                End If
            End With
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub MontaCombos()
        CdvRemetente.Inicializar()
        CdvRemetente.MontaComboFornecedores(mCliente)
        CCdvGen.montaComboTpOperacaoRetorno(cboTipoOperacao, True)
    End Sub

    Private Function ValidaNotaFiscal() As Boolean
        prValidacao.Clear()
        ' The sender needs both a document and a name, whether or not it matched a registered
        ' supplier.
        If String.IsNullOrEmpty(CdvRemetente.Numero_Documento) OrElse String.IsNullOrEmpty(CdvRemetente.Nome_Fornecedor) Then
            prValidacao.SetError(CdvRemetente, "Informe o Remetente.")
        End If
        If String.IsNullOrEmpty(txtCodigo.Text.Trim) Then
            prValidacao.SetError(txtCodigo, "Campo 'Código' é obrigatório.")
        End If
        ' IsNumeric guards the CLng done on save.
        If Not IsNumeric(txtNumero.Text.Trim) Then
            prValidacao.SetError(txtNumero, "Campo 'Número' é obrigatório.")
        End If
        If String.IsNullOrEmpty(txtSerie.Text.Trim) Then
            prValidacao.SetError(txtSerie, "Campo 'Série' é obrigatório.")
        End If
        If Not IsDate(dthEmissao.TextMask) Then
            prValidacao.SetError(dthEmissao, "Campo 'Data Emissão' deve ser válido.")
        ElseIf CDate(dthEmissao.TextMask) > Today Then
            prValidacao.SetError(dthEmissao, "Campo 'Data Emissão' deve ser menor ou igual à data atual.")
        End If
        If cboTipoOperacao.SelectedIndex <= 0 Then
            prValidacao.SetError(cboTipoOperacao, "Campo 'Tipo Operação' é obrigatório.")
        End If
        Return prValidacao.Count = 0
    End Function

    ''' <summary>
    ''' The linked sent invoice is looked up among the credenciado's invoices by number and series.
    ''' </summary>
    Private Function BuscaNotaFiscalSaida() As Boolean
        ' Cleared first, so an emptied number field removes a previous link instead of keeping it.
        mNotaFiscalED.notaFiscalSaida = Nothing
        If String.IsNullOrEmpty(txtNFSaidaNumero.Text.Trim) Then Return True

        ' The search uses this form's credenciado. A non-numeric number makes CLng throw, and the
        ' OK handler sends that exception to TrataErro.
        Dim pesquisa As New notaFiscalPesqED With {.codCredenciado = mCliente, .nroNumero = CLng(txtNFSaidaNumero.Text.Trim), .nroNumeroSpecified = True, .nroSerie = txtNFSaidaSerie.Text.Trim}
        Dim notas() As notaFiscalED = mNotaFiscalRN.lista(pesquisa)
        If notas Is Nothing OrElse notas.Length = 0 Then
            prValidacao.SetError(txtNFSaidaNumero, "Nota Fiscal de saída não encontrada.")
            Return False
        End If
        ' When several invoices match, the first one returned is linked.
        mNotaFiscalED.notaFiscalSaida = notas(0)
        Return True
    End Function

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            ' Because of OrElse, the sent-invoice search runs only after every other field has
            ' passed validation.
            If Not ValidaNotaFiscal() OrElse Not BuscaNotaFiscalSaida() Then Exit Sub

            With mNotaFiscalED
                .codCredenciado = mCliente
                .nroCnpjcpf = CdvRemetente.Numero_Documento
                .nomePessoa = CdvRemetente.Nome_Fornecedor
                ' A registered supplier is linked by its internal key. Otherwise only the document
                ' and name are stored.
                If CdvRemetente.Nro_Int_Fornecedor > 0 Then
                    .pessoa = New pessoaED With {.nroIntPessoa = CdvRemetente.Nro_Int_Fornecedor, .nroIntPessoaSpecified = True}
                End If
                .nroNumeroInformadoCdv = txtCodigo.Text.Trim
                .nroNumero = CLng(txtNumero.Text.Trim)
                .nroNumeroSpecified = True
                .nroSerie = txtSerie.Text.Trim
                .nroChaveAcessoNFe = txtChaveNfe.Text.Trim
                .dthEmissao = CDate(dthEmissao.TextMask)
                .dthEmissaoSpecified = True
                .tpOperacao = cboTipoOperacao.Value
                .txtObs = txtObs.Text.Trim
            End With

            If mTipoTela = tpAcaoTela.Incluir Then
                ' A new invoice is stored as an entry whose typing is not finished.
                mNotaFiscalED.tpNotaFiscal = CCdvGen.EnumDescription(tpNotaFiscal.Entrada)
                mNotaFiscalED.indDigitacaoFinalizada = CCdvGen.EnumDescription(tpIndSimNao.Nao)
                mNotaFiscalED = mNotaFiscalRN.inclui(mNotaFiscalED, 0)
                MsgBox("Nota Fiscal incluída com sucesso.", MsgBoxStyle.Information)
            Else
                mNotaFiscalED = mNotaFiscalRN.altera(mNotaFiscalED)
                MsgBox("Nota Fiscal alterada com sucesso.", MsgBoxStyle.Information)
            End If

            ' The event carries the action, so the list can tell an insert from an edit.
            RaiseEvent notaFicalAtualizada(mTipoTela, mNotaFiscalED)
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
