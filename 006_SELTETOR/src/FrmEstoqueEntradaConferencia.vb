''' <summary>
''' Confirmation form for a stock entry: lists the entries (children indented below their
''' parent) before they are sent. The caller shows it, then reads Prosseguir after it closes.
''' </summary>
Public Class FrmEstoqueEntradaConferencia
    Private mBindingSource As New BindingSource
    Private bProsseguir As Boolean = False
    ''' <summary>
    ''' Invoice code by nroIntNotaFiscal, so each invoice is read once.
    ''' </summary>
    Private mNotas As New Dictionary(Of Long, String)

    ''' <summary>
    ''' True only when the user closed the form with Salvar; closing with Corrigir or the window's
    ''' close box leaves it False.
    ''' </summary>
    Public ReadOnly Property Prosseguir() As Boolean
        Get
            Return bProsseguir
        End Get
    End Property

    ''' <summary>
    ''' Construtor. Nothing slots in the list are skipped.
    ''' </summary>
    Public Sub New(ByVal listaEstoqueEntrada() As CdvEstoqueSoapWS.estoqueEntradaED)
        InitializeComponent()

        bProsseguir = False
        Me.Cursor = Cursors.WaitCursor

        Dim listConfereED As New List(Of EstoqueConfereED)
        Try
            AdicionaLinhas(listaEstoqueEntrada, listConfereED, "")
        Catch ex As Exception
            ' Rows built before the failure are still shown.
            MsgBox("erro:" & ex.Message)
        End Try

        dtgConfere.AutoGenerateColumns = False
        dtgConfere.DataSource = mBindingSource
        mBindingSource.DataSource = listConfereED
        Me.Cursor = Cursors.Arrow

    End Sub

    Private Sub AdicionaLinhas(ByVal lista() As CdvEstoqueSoapWS.estoqueEntradaED, ByVal listConfereED As List(Of EstoqueConfereED), ByVal sRecuo As String)
        If lista Is Nothing Then Exit Sub
        For Each ed As CdvEstoqueSoapWS.estoqueEntradaED In lista
            If ed Is Nothing Then Continue For
            Dim linha As New EstoqueConfereED With {.Qtd = CInt(ed.qtdInformada), _
                .SituacaoEstoque = CCdvGen.EnumDescription(CType(ed.codSitPecaEstoque, tpCodSitPecaEstoque)), _
                .CodNotaFiscal = CodigoNotaFiscal(ed.notaFiscalEntrada)}
            If ed.componente IsNot Nothing Then linha.NomeEstoque = sRecuo & ed.componente.nomeComponente
            If ed.veiculo IsNot Nothing Then
                linha.PlacaVeiculo = IIf(String.IsNullOrEmpty(ed.veiculo.txtPlaca), ed.veiculo.txtChassi, ed.veiculo.txtPlaca)
                If ed.veiculo.modelo IsNot Nothing Then
                    linha.DescVeiculo = ed.veiculo.modelo.nomeModelo
                    If ed.veiculo.modelo.marcaED IsNot Nothing Then linha.DescVeiculo = ed.veiculo.modelo.marcaED.nomeMarca & " / " & linha.DescVeiculo
                End If
                If ed.veiculo.anoModelo > 0 Then linha.DescVeiculo &= " / " & ed.veiculo.anoModelo
            End If
            listConfereED.Add(linha)
            AdicionaLinhas(ed.listaFilhos, listConfereED, sRecuo & "   ")
        Next
    End Sub

    ''' <summary>
    ''' The entries carry only the invoice's internal number; its code is read from the service.
    ''' </summary>
    Private Function CodigoNotaFiscal(ByVal nf As CdvEstoqueSoapWS.notaFiscalED) As String
        If nf Is Nothing OrElse nf.nroIntNotaFiscal = 0 Then Return String.Empty
        If Not mNotas.ContainsKey(nf.nroIntNotaFiscal) Then
            Dim ws As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
            Dim nota As CdvNotaFiscalSoapWS.notaFiscalED = ws.consulta(New CdvNotaFiscalSoapWS.notaFiscalED With {.nroIntNotaFiscalSpecified = True, .nroIntNotaFiscal = nf.nroIntNotaFiscal})
            mNotas.Add(nf.nroIntNotaFiscal, IIf(nota Is Nothing, String.Empty, nota.nroNumeroInformadoCdv))
        End If
        Return mNotas(nf.nroIntNotaFiscal)
    End Function

    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        bProsseguir = True
        Me.Close()
    End Sub

    Private Sub btnCorrigir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCorrigir.Click
        bProsseguir = False
        Me.Close()
    End Sub

End Class
