' Shows one stock entry loaded from the stock SOAP service and lets the user link it to an
' outgoing invoice before posting the write-off, or its cancellation when no invoice is linked.
' The constructor loads the entry and fills the screen through MontaTela. Leaving the number or
' series box calls CarregaNFS, which searches invoices and either copies a match into
' mEstoqueED.notaFiscalSaidaED or offers to register one through abreFrmNFS. That field is the
' shared "chosen invoice" that montaDadosNFS shows and Valida checks. prOk_OKClick sends the entry
' to baixaItensEstoque, may open the label form, raises estoqueAtualizado and, if chkFixarNF is
' checked, keeps the invoice in NotaFiscalFixada.
Imports System.Windows.Forms
Imports NorteNix
Imports NorteNix.Controls
Imports NorteNix.Util
Imports NorteNix.Servidor
Imports SELTETOR.CdvNotaFiscalSoapWS
Imports SELTETOR.CdvEstoqueSoapWS
Imports SELTETOR


Public Class FrmEstoqueBaixa
    Inherits NorteNix.MDI.Forms.BaseDadosControle

#Region "Atributos"
    ''' <summary>
    ''' Stock service client, created once in the constructor and used for the lookup, the
    ''' derived-parts check and the write-off.
    ''' </summary>
    Private mEstoqueRN As SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient
    ''' <summary>
    ''' Replaced in the constructor by the record returned by consulta. Its notaFiscalSaidaED is the
    ''' invoice currently chosen on screen, or Nothing when it has been cleared.
    ''' </summary>
    Private mEstoqueED As New SELTETOR.CdvEstoqueSoapWS.estoqueED
    Private mNotaFiscalRN As SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoapClient
    ''' <summary>
    ''' When this is set and the entry has no outgoing invoice, MontaTela preselects it. OK then
    ''' either refills it from the chosen invoice or clears it, depending on chkFixarNF.
    ''' </summary>
    Private mNotaFiscalFixada As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED
    ''' <summary>
    ''' Set only in the constructor. It is True when the loaded entry already had an outgoing
    ''' invoice, and in that case Valida runs none of its checks.
    ''' </summary>
    Private mEstoqueComBaixa As Boolean = False
    ''' <summary>
    ''' Set only by abreFrmNFS after that screen leaves a saved invoice, and passed to
    ''' baixaItensEstoque. An invoice picked by search or the fixed invoice leaves it Nothing.
    ''' </summary>
    Private mNotaFiscalSaidaED As SELTETOR.CdvEstoqueSoapWS.notaFiscalED

    ''' <summary>
    ''' Raised after a successful write-off or cancellation, before the form closes.
    ''' </summary>
    Public Event estoqueAtualizado()
#End Region

#Region "Propriedades"
    ''' <summary>
    ''' Exposes mNotaFiscalFixada, so the invoice kept with chkFixarNF can be read back after OK.
    ''' </summary>
    Public Property NotaFiscalFixada() As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED
        Get
            Return mNotaFiscalFixada
        End Get
        Set(ByVal value As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
            mNotaFiscalFixada = value
        End Set
    End Property
#End Region

#Region "Construtores / Finalizadores"
    ''' <summary>
    ''' Because only the reference is copied into mNotaFiscalFixada, the ByRef parameter does not
    ''' receive later reassignments of that field.
    ''' </summary>
    Public Sub New(ByVal estoqueED As SELTETOR.CdvEstoqueSoapWS.estoqueED, ByRef notaFiscalFixadaED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
        MyBase.New()
        InitializeComponent()

        Try
            mEstoqueRN = CCdvGen.CreateWS(GetType(SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient))
            mNotaFiscalRN = CCdvGen.CreateWS(GetType(SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
            mNotaFiscalFixada = notaFiscalFixadaED

            ' The estoqueED argument serves only as the lookup key; every screen value comes from
            ' the record the service returns.
            mEstoqueED = mEstoqueRN.consulta(estoqueED)
            If mEstoqueED Is Nothing Then
                Throw New Exception("Estoque entrada não foi encontrado.")
            End If
            mEstoqueComBaixa = (mEstoqueED Is Nothing OrElse mEstoqueED.notaFiscalSaidaED IsNot Nothing)

            ' The form is made taller by the label's height so the extra warning has room.
            If (mEstoqueRN.isAceitoComDerivadosNaoAceito(estoqueED)) Then
                lblDerivadosNaoAceitos.Visible = True
                Me.Height += lblDerivadosNaoAceitos.Height
            End If

            MontaTela()

        Catch ex As System.Exception
            Util.FunGen.TrataErro(ex)
            Me.Dispose()
        End Try
    End Sub
#End Region

#Region "Métodos Privados"
    ''' <summary>
    ''' Searches the current client's invoices by number, adding the series only when comSerie is
    ''' True (from the series box). If lista returns one invoice, it is copied in and shown with the
    ''' series box locked. Several matches leave an empty placeholder and unlock the series box so
    ''' the search can be narrowed. No match unlocks the series box; when a series was given, the
    ''' search is then repeated for inactive invoices before offering to register a new one.
    ''' </summary>
    Private Sub CarregaNFS(ByVal comSerie As Boolean)
        If (Not String.IsNullOrEmpty(Me.txtNFSNumero.Text)) Then

            Dim nfRN As SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoapClient = _
                CCdvGen.CreateWS(GetType(SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
            Dim nfED As New SELTETOR.CdvNotaFiscalSoapWS.notaFiscalPesqED
            nfED.codCredenciado = FunServ.getMTM.Cliente
            ' Text that is not an Integer, for example anything above 2147483647, is marked as
            ' invalid and no search is made.
            Dim numero As Integer
            ' Text that is not an Integer is marked invalid and no search is made; for example,
            ' anything above 2147483647.
            If Not Integer.TryParse(Me.txtNFSNumero.Text, numero) Then
                Me.prValidacao.SetError(Me.txtNFSNumero, "Campo 'Número' inválido.")
                Exit Sub
            End If
            nfED.nroNumero = numero
            nfED.nroNumeroSpecified = True

            If (comSerie) Then
                nfED.nroSerie = Me.txtNFSSerie.Text
            End If

            nfED.tpNotaFiscal = "S"
            nfED.tpOperacao = "V"

            Dim retNFED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED() = nfRN.lista(nfED)
            If (Not retNFED Is Nothing) Then
                ' Encontrou nota fiscal
                If (retNFED.Length <= 1) Then
                    Me.txtNFSSerie.ReadOnly = True
                    Me.txtNFSSerie.Enabled = False

                    ' A new stock-service object is filled by ClonarObjeto because lista returns
                    ' the invoice service's proxy type.
                    Me.mEstoqueED.notaFiscalSaidaED = New SELTETOR.CdvEstoqueSoapWS.notaFiscalED
                    FunGen.ClonarObjeto(Me.mEstoqueED.notaFiscalSaidaED, retNFED(0))
                    montaDadosNFS()
                Else
                    Me.txtNFSSerie.ReadOnly = False
                    Me.txtNFSSerie.Enabled = True
                    ' The empty placeholder has nroIntNotaFiscal 0, so Valida reports "Nota fiscal
                    ' deve existir" until a single invoice is chosen.
                    Me.mEstoqueED.notaFiscalSaidaED = New SELTETOR.CdvEstoqueSoapWS.notaFiscalED

                End If
            Else
                Me.txtNFSSerie.ReadOnly = False
                Me.txtNFSSerie.Enabled = True
                Me.txtNFSSerie.Focus()

                Me.mEstoqueED.notaFiscalSaidaED = New SELTETOR.CdvEstoqueSoapWS.notaFiscalED
                If comSerie Then
                    ' The same search is repeated with the situation code "I". A hit is reported
                    ' as inactive and no registration is offered.
                    nfED.tpSituacao = "I"
                    retNFED = nfRN.lista(nfED)
                    If Not retNFED Is Nothing Then
                        CCdvGen.Aviso("Nota Fiscal Inativa!", Me.Text, MsgBoxStyle.OkOnly)
                    Else
                        If MsgBox("Nota fiscal não cadastrada. Deseja proceder o cadastro?", MsgBoxStyle.YesNo, "Confirmação") = MsgBoxResult.Yes Then
                            ' Number and series go into the empty placeholder so abreFrmNFS opens
                            ' the insert screen already filled with them.
                            Me.mEstoqueED.notaFiscalSaidaED.nroNumero = nfED.nroNumero
                            Me.mEstoqueED.notaFiscalSaidaED.nroSerie = nfED.nroSerie
                            abreFrmNFS(SELTETOR.tpAcaoTela.tpInclusao)
                        Else
                            Me.btnNFSLimpar_Click(Nothing, Nothing)
                            Me.txtNFSNumero.Focus()
                        End If
                    End If
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Fills prValidacao and returns True only when no error was set. For an entry already written
    ''' off, nothing is checked. Otherwise number and series are required, and an invoice object
    ''' must also have a positive nroIntNotaFiscal.
    ''' </summary>
    Private Function Valida() As Boolean
        Me.prValidacao.Clear()

        If Not Me.mEstoqueED.notaFiscalSaidaED Is Nothing And Not Me.mEstoqueComBaixa Then
            If Me.mEstoqueED.notaFiscalSaidaED.nroIntNotaFiscal <= 0 Then
                Me.prValidacao.SetError(Me.txtNFSNumero, "Nota fiscal deve existir.")
            End If
            If String.IsNullOrEmpty(Me.txtNFSNumero.Text) Then
                Me.prValidacao.SetError(Me.txtNFSNumero, "Campo 'Número' é obrigatório.")
            End If
            If String.IsNullOrEmpty(Me.txtNFSSerie.Text) Then
                Me.prValidacao.SetError(Me.txtNFSSerie, "Campo 'Série' é obrigatório.")
            End If
        ElseIf Not Me.mEstoqueComBaixa Then
            If String.IsNullOrEmpty(Me.txtNFSNumero.Text) Then
                Me.prValidacao.SetError(Me.txtNFSNumero, "Campo 'Número' é obrigatório.")
            End If
            If String.IsNullOrEmpty(Me.txtNFSSerie.Text) Then
                Me.prValidacao.SetError(Me.txtNFSSerie, "Campo 'Série' é obrigatório.")
            End If
        End If
        Return (Me.prValidacao.Count = 0)
    End Function

    ''' <summary>
    ''' Monta a tela com os dados do estoque
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MontaTela()
        Try
            Me.MaximizeBox = False
            ' For example, sequence 15 and short name "X" give the caption "Baixa Estoque [15 -
            ' X]".
            Me.Text = "Baixa Estoque [" & mEstoqueED.nroSequencialCdv.ToString & " - " & mEstoqueED.componenteED.nomeReduzido & "]"
            Me.Width = 442
            ' The series box starts locked; CarregaNFS unlocks it when the number alone finds
            ' several invoices or none.
            Me.txtNFSSerie.ReadOnly = True
            Me.txtNFSSerie.Enabled = False


            Me.txtComponenteCodigo.Text = mEstoqueED.componenteED.nroIntComponente.ToString
            Me.txtComponente.Text = mEstoqueED.componenteED.nomeReduzido

            ' Codes other than "S" and "N" leave the box blank, and the same holds for the label
            ' indicator below.
            If Me.mEstoqueED.indAcoplado = "S" Then
                Me.txtCompenteAcoplado.Text = "Sim"
            ElseIf Me.mEstoqueED.indAcoplado = "N" Then
                Me.txtCompenteAcoplado.Text = "Não"
            End If

            If Me.mEstoqueED.codSitPecaEstoque = tpCodSitPecaEstoque.Aceito Then
                Me.txtSituacaoEstoque.Text = "Aceito"
            ElseIf Me.mEstoqueED.codSitPecaEstoque = tpCodSitPecaEstoque.NaoAceito Then
                Me.txtSituacaoEstoque.Text = "Não Aceito"
            ElseIf Me.mEstoqueED.codSitPecaEstoque = tpCodSitPecaEstoque.Inservivel Then
                Me.txtSituacaoEstoque.Text = "Inservível"
            End If

            Me.txtComponenteDataEntrada.Text = FormatDateTime(Me.mEstoqueED.dtEntrada, DateFormat.ShortDate)

            If mEstoqueED.indImpressaoEtiqueta = "S" Then
                Me.txtComponenteEtiqueta.Text = "Sim"
            ElseIf mEstoqueED.indImpressaoEtiqueta = "N" Then
                Me.txtComponenteEtiqueta.Text = "Não"
            End If

            If Not mEstoqueED.veiculoED Is Nothing Then
                Me.txtVeiculoPlaca.Text = mEstoqueED.veiculoED.txtPlaca
            End If
            If Not Me.mEstoqueED.modeloED Is Nothing Then
                Me.txtVeiculoMarcaModelo.Text = Me.mEstoqueED.modeloED.marcaED.nomeMarca & " / " & Me.mEstoqueED.modeloED.nomeModelo
            End If
            If Not Me.mEstoqueED.modeloAno Is Nothing Then
                Me.txtVeiculoAnoModelo.Text = Me.mEstoqueED.modeloAno.ano.ToString
            End If

            ' Unlike the optional vehicle and model data, the inbound invoice and its pessoa are
            ' read directly, so the Catch below reports any error raised here.
            Me.txtNFECodigo.Text = Me.mEstoqueED.notaFiscalEntradaED.nroNumeroInformadoCdv.ToString
            Me.txtNFECPFCNPJ.Text = CCdvGen.formataDocumento(Me.mEstoqueED.notaFiscalEntradaED.pessoa.tpPessoa, Me.mEstoqueED.notaFiscalEntradaED.nroCnpjcpf)
            Me.txtNFENroSerie.Text = mEstoqueED.notaFiscalEntradaED.nroNumero.ToString & "/" & mEstoqueED.notaFiscalEntradaED.nroSerie
            Me.txtNFENomeRazao.Text = Me.mEstoqueED.notaFiscalEntradaED.pessoa.nomePessoa

            ' An entry that already has an outgoing invoice keeps it; the fixed invoice only fills
            ' an empty slot.
            If Not Me.mNotaFiscalFixada Is Nothing AndAlso Me.mEstoqueED.notaFiscalSaidaED Is Nothing Then
                AtribuiNotaFixada()
                Me.chkFixarNF.Checked = True
            End If

            ' Shows whichever invoice ended up in notaFiscalSaidaED, whether it came from the
            ' entry or from the fixed invoice.
            montaDadosNFS()
        Catch ex As System.Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Converts the fixed invoice, typed by the invoice service, into the stock service's invoice
    ''' type before attaching it to the entry.
    ''' </summary>
    Private Sub AtribuiNotaFixada()
        Me.mEstoqueED.notaFiscalSaidaED = New SELTETOR.CdvEstoqueSoapWS.notaFiscalED
        FunGen.ClonarObjeto(Me.mEstoqueED.notaFiscalSaidaED, mNotaFiscalFixada)
    End Sub

    ''' <summary>
    ''' Copies number, series, document and issue date of the chosen invoice into the
    ''' outgoing-invoice boxes. It then calls Valida so problems appear at once. With no invoice
    ''' chosen, it does nothing.
    ''' </summary>
    Private Sub montaDadosNFS()
        If Not Me.mEstoqueED.notaFiscalSaidaED Is Nothing Then

            Me.txtNFSNumero.Text = Me.mEstoqueED.notaFiscalSaidaED.nroNumero.ToString
            Me.txtNFSSerie.Text = Me.mEstoqueED.notaFiscalSaidaED.nroSerie

            If Not Me.mEstoqueED.notaFiscalSaidaED.pessoa Is Nothing Then
                Me.txtNFSCPFCNPJ.Text = CCdvGen.formataDocumento(Me.mEstoqueED.notaFiscalSaidaED.pessoa.tpPessoa, Me.mEstoqueED.notaFiscalSaidaED.pessoa.nroCnpjcpf)
            End If

            Me.txtNFSDataEmissao.Text = FormatDateTime(Me.mEstoqueED.notaFiscalSaidaED.dthEmissao, DateFormat.ShortDate)

            Valida() 'para adicionar as críticas (caso tenha) no controle de erros.

        End If
    End Sub

    ''' <summary>
    ''' Opens FrmNotaFiscalSaidaSimples modally for insert or edit. Edit needs a chosen invoice with
    ''' a positive nroIntNotaFiscal; otherwise it offers to switch to insert with the current number
    ''' and series, or stops. After the dialog closes, the outcome decides whether the invoice is
    ''' reloaded or the fields are cleared.
    ''' </summary>
    Private Sub abreFrmNFS(ByVal tpTela As SELTETOR.tpAcaoTela)
        Dim nfED As New SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED

        If tpTela = SELTETOR.tpAcaoTela.tpEdicao Then
            If Not mEstoqueED.notaFiscalSaidaED Is Nothing Then
                If Not mEstoqueED.notaFiscalSaidaED.nroIntNotaFiscal <= 0 Then
                    nfED.nroIntNotaFiscal = mEstoqueED.notaFiscalSaidaED.nroIntNotaFiscal
                    nfED.nroIntNotaFiscalSpecified = True
                Else
                    If MsgBox("Nota Fiscal não cadastrada ou inativa. Deseja proceder o cadastro?", MsgBoxStyle.YesNo, "Confirmação") = MsgBoxResult.Yes Then
                        nfED.nroNumero = mEstoqueED.notaFiscalSaidaED.nroNumero
                        nfED.nroSerie = mEstoqueED.notaFiscalSaidaED.nroSerie
                        ' The number and series stay in nfED, so the insert screen opens with
                        ' them.
                        tpTela = SELTETOR.tpAcaoTela.tpInclusao
                    Else
                        Exit Sub
                    End If
                End If
            Else
                CCdvGen.Aviso("Nota Fiscal de Saída não encontrada.", Me.Text, MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        ElseIf tpTela = SELTETOR.tpAcaoTela.tpInclusao Then
            If Not mEstoqueED.notaFiscalSaidaED Is Nothing Then
                nfED.nroNumero = mEstoqueED.notaFiscalSaidaED.nroNumero
                nfED.nroSerie = mEstoqueED.notaFiscalSaidaED.nroSerie
            End If
        End If
        'Abre o form de nota fiscal(Edição / Inclusão), passando o número e a série da nota.
        Dim frmNFS As FrmNotaFiscalSaidaSimples = New FrmNotaFiscalSaidaSimples(tpTela, nfED)
        Try
            ' The child form is shown only if it was not disposed during its own construction.
            If Not frmNFS.IsDisposed Then
                FunGen.ShowForm(frmNFS, True)
                ' nfED was handed to the child form, and its key is read after the dialog closes.
                ' A positive key is reloaded from the service; anything else clears the invoice
                ' fields.
                If Not nfED Is Nothing AndAlso nfED.nroIntNotaFiscal > 0 Then
                    nfED = mNotaFiscalRN.consulta(nfED)
                    ' Keeping the reloaded invoice in mNotaFiscalSaidaED as well makes OK pass it
                    ' to baixaItensEstoque.
                    Me.mNotaFiscalSaidaED = New SELTETOR.CdvEstoqueSoapWS.notaFiscalED
                    FunGen.ClonarObjeto(Me.mNotaFiscalSaidaED, nfED)
                    Me.mEstoqueED.notaFiscalSaidaED = Me.mNotaFiscalSaidaED
                    montaDadosNFS()
                Else
                    btnNFSLimpar_Click(Nothing, Nothing)
                    Me.txtNFSSerie.ReadOnly = True
                    Me.txtNFSSerie.Enabled = False
                    Me.prOk.Focus()
                End If
            End If
            If Not frmNFS Is Nothing Then
                frmNFS.Close()
            End If
        Catch ex As System.Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Runs only when Valida passes. A chosen invoice means a write-off, confirmed by a message and
    ''' followed by the label form when the service returns items. No invoice means the write-off is
    ''' cancelled.
    ''' </summary>
    Private Sub prOk_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Try
			If Me.Valida Then
				Dim estoqueED(0) As SELTETOR.CdvEstoqueSoapWS.estoqueED
				estoqueED(0) = New SELTETOR.CdvEstoqueSoapWS.estoqueED
				estoqueED(0) = Me.mEstoqueED

				Dim estoque As SELTETOR.CdvEstoqueSoapWS.estoqueVO() = mEstoqueRN.baixaItensEstoque(estoqueED, False, Me.mNotaFiscalSaidaED)

				'Caso esteja dando baixa, imprimi as etiquetas
                If Me.mEstoqueED.notaFiscalSaidaED IsNot Nothing Then
                    CCdvGen.Aviso("Baixa realizada com sucesso.", "Confirmação de baixa", MsgBoxStyle.OkOnly)
                    If estoque IsNot Nothing AndAlso estoque.Length > 0 Then
                        Dim frmEtiqueta As FrmEstoqueEtiqueta
                        frmEtiqueta = New FrmEstoqueEtiqueta(estoque)
                        FunGen.ShowForm(frmEtiqueta, True)
                    End If
                Else
                    CCdvGen.Aviso("Cancelamento da baixa executada com sucesso.", "Cancelamento de baixa", MsgBoxStyle.OkOnly)
                End If
                ' Raised before the fixed invoice is updated and the form is closed.
                RaiseEvent estoqueAtualizado()

                If Me.chkFixarNF.Checked Then
                    Me.mNotaFiscalFixada = New SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED
                    FunGen.ClonarObjeto(Me.mNotaFiscalFixada, Me.mEstoqueED.notaFiscalSaidaED)
                Else
                    Me.mNotaFiscalFixada = Nothing
                End If
                Me.Close()
            End If
        Catch ex As System.Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnNFSNovo_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnNFSNovo.Click
        abreFrmNFS(SELTETOR.tpAcaoTela.tpInclusao)
    End Sub

    Private Sub btnNFSEditar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnNFSEditar.Click
        abreFrmNFS(SELTETOR.tpAcaoTela.tpEdicao)
    End Sub

    ''' <summary>
    ''' Emptying the number drops the chosen invoice. For an entry already written off, OK then
    ''' cancels the write-off; for any other entry, Valida demands the number.
    ''' </summary>
    Private Sub txtNFSNumero_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNFSNumero.Leave
        If (Not String.IsNullOrEmpty(Me.txtNFSNumero.Text)) Then
            CarregaNFS(False)
        Else
			Me.mEstoqueED.notaFiscalSaidaED = Nothing
            Me.txtNFSCPFCNPJ.Text = String.Empty
            Me.txtNFSDataEmissao.Text = String.Empty
            Me.txtNFSSerie.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Always searches with the series; CarregaNFS does nothing while the number is empty.
    ''' </summary>
    Private Sub txtNFSSerie_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNFSSerie.Leave
        CarregaNFS(True)
    End Sub

    ''' <summary>
    ''' Its arguments are unused, which is why CarregaNFS and abreFrmNFS call it with Nothing to
    ''' clear the chosen invoice and its fields.
    ''' </summary>
    Private Sub btnNFSLimpar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnNFSLimpar.Click
        Me.mEstoqueED.notaFiscalSaidaED = Nothing
        Me.txtNFSCPFCNPJ.Text = String.Empty
        Me.txtNFSDataEmissao.Text = String.Empty
        Me.txtNFSNumero.Text = String.Empty
        Me.txtNFSSerie.Text = String.Empty
        Me.prValidacao.Clear()
    End Sub
End Class
