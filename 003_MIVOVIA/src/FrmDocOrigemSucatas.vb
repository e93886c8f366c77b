' Lets the user attach origin documents to each scrap vehicle of a fiscal note and reports back to
' the caller. The Shown handler fills the list with one row per vehicle. Each row's count adds the
' attachments the service reports to any entries already in DocumentosAnexados, which the caller
' may preset. Attach and clear act on the selected row and keep its count cell and its dictionary
' entry for the same key in step. On closing, a row with fewer than two attachments asks for
' confirmation and decides Resultado.
Imports SELTETOR
Imports SELTETOR.CdvNotaFiscalSoapWS

Public Class FrmDocOrigemSucatas

    Private mNotaFiscal As notaFiscalED
    Private sucatas As List(Of CdvVeiculoSoapWS.veiculoED)
    Private mNotaFiscalRN As NotaFiscalSoapClient

    ''' <param name="notaFiscal">Dados da nota fiscal.</param>
    ''' <param name="sucatas">Conjunto de sucatas a serem anexadas.</param>
    Public Sub New(ByVal notaFiscal As notaFiscalED, ByVal sucatas As List(Of CdvVeiculoSoapWS.veiculoED))

        ' This call is required by the designer.
        InitializeComponent()
        Me.mNotaFiscal = notaFiscal
        Me.sucatas = sucatas
        DocumentosAnexados = Nothing
        Resultado = False
        ' One service client is created per form and reused by ArquivosAnexados for every row.
        mNotaFiscalRN = CCdvGen.CreateWS(GetType(NotaFiscalSoapClient))
    End Sub

    ''' <summary>
    ''' Asks the service how many files are already attached for this note and vehicle; any
    ''' exception is treated as zero, so the row then shows only the locally held entries.
    ''' </summary>
    Private Function ArquivosAnexados(ByVal sucata As CdvVeiculoSoapWS.veiculoED) As Integer
        Try
            Return mNotaFiscalRN.quantidadeAnexos(mNotaFiscal.nroIntNotaFiscal, sucata.txtPlaca, sucata.txtChassi)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Keyed by the plate/chassis text shown in the list; each list holds the nroIntVpd values
    ''' returned by the attach dialog. It is public so the caller can preset it or read it after
    ''' closing.
    ''' </summary>
    Public DocumentosAnexados As Dictionary(Of String, List(Of Long))
    Public Resultado As Boolean

    Private Sub FrmDocOrigemSucatas_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        If DocumentosAnexados Is Nothing Then
            DocumentosAnexados = New Dictionary(Of String, List(Of Long))
        End If
        For Each sucata As CdvVeiculoSoapWS.veiculoED In Me.sucatas
            Dim itemSucata As String = Utils.ObterPlacaChassi(sucata.txtPlaca, sucata.txtChassi)
            Dim item As ListViewItem = ListViewSucatas.Items.Add(itemSucata)
            Dim nroArquivosAnexados As Integer = 0
            ' A preset key keeps its entries and adds their count; otherwise an empty list is
            ' created so that Add and Clear by label find the key. Example: 2 on the service plus
            ' 1 preset gives 3.
            If DocumentosAnexados.ContainsKey(itemSucata) Then
                nroArquivosAnexados = DocumentosAnexados(itemSucata).Count
            Else
                DocumentosAnexados.Add(itemSucata, New List(Of Long))
            End If
            item.SubItems.Add(ArquivosAnexados(sucata) + nroArquivosAnexados)
            item.Tag = sucata
        Next

        ' A lone row is selected automatically, which enables both buttons through the
        ' SelectedIndexChanged handler.
        If (ListViewSucatas.Items.Count = 1) Then
            ListViewSucatas.Items(0).Selected = True
        End If
    End Sub

    Private Sub btnAnexar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnexar.Click
        ' Relies on a selection existing; the buttons are only enabled while one does.
        Dim label As String = ListViewSucatas.SelectedItems(0).Text
        Using frmAnexarArquivo As FrmDocOrigemAnexar = New FrmDocOrigemAnexar(mNotaFiscal, False, True, False)
            frmAnexarArquivo.placaChassi = label
            If frmAnexarArquivo.ShowDialog() = DialogResult.OK Then
                ' The count is read back from the cell text, so it includes the service-side
                ' attachments, while only the new nroIntVpd goes into the dictionary.
                Dim nroArquivosAnexados As Integer = Integer.Parse(ListViewSucatas.SelectedItems(0).SubItems(1).Text)
                nroArquivosAnexados += 1
                ListViewSucatas.SelectedItems(0).SubItems(1).Text = nroArquivosAnexados
                DocumentosAnexados(label).Add(frmAnexarArquivo.nroIntVpd)
            End If
        End Using
    End Sub

    Private Sub ListViewSucatas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewSucatas.SelectedIndexChanged
        If ListViewSucatas.SelectedItems.Count > 0 Then
            btnAnexar.Enabled = True
            btnLimpar.Enabled = True
        Else
            btnAnexar.Enabled = False
            btnLimpar.Enabled = False
        End If
    End Sub

    Private Sub btnLimpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        Dim label As String = ListViewSucatas.SelectedItems(0).Text
        If MessageBox.Show("Você tem certeza que deseja eliminar os anexos do ítem " & label & "?", "Limpar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            DocumentosAnexados(label).Clear()
            ListViewSucatas.SelectedItems(0).SubItems(1).Text = "0"
        End If
    End Sub

    Private Sub FrmDocOrigemSucatas_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        For Each item As ListViewItem In ListViewSucatas.Items
            ' An empty cell counts as zero.
            Dim qtdArquivos As Integer = IIf(String.IsNullOrEmpty(item.SubItems(1).Text), 0, Convert.ToInt32(item.SubItems(1).Text))
            ' The first row under two raises the prompt and returns, so later rows are not
            ' checked. Yes closes with Resultado False, and No cancels the close.
            If qtdArquivos < 2 Then
                If (MessageBox.Show("Há um ou mais itens com menos de dois anexos. Você deseja fechar a janela?", "Fechar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then
                    Resultado = False
                Else
                    e.Cancel = True
                End If
                Return
            End If
        Next
        ' Reached only when every row has two or more attachments.
        Resultado = True
    End Sub

End Class
