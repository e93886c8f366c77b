' Modal municipality picker: CarregaForm fills the state and locality boxes, searches at once when
' a locality is given, then shows the dialog and returns the record chosen with OK, or Nothing.
' Each search-button click reruns the lookup on the current box text.
Namespace Util.Forms
Partial Class LocalizarMunicipios
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private moMunicED As Util.Enderecos.ED.MunicipioED = Nothing
    Public Function CarregaForm(ByVal sUF As String, Optional ByVal sMun As String = "") As Util.Enderecos.ED.MunicipioED
        txtUF.Text = sUF
        txtLocalidade.Text = sMun

        ' A blank or whitespace-only locality skips the first search, so the grid opens empty.
        If Trim(sMun) <> "" Then Localizar()

        Me.ShowDialog()

        Return moMunicED

    End Function
    Public Function CarregaComoTabela() As Boolean
        PrDataGrid1.Dialogo = False
        Return True
    End Function
    Private Sub PrDataGrid1_BotaoLocalizarEnvia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrDataGrid1.BotaoLocalizarEnvia
        Try
            Localizar()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub Localizar()
        ' Cleared first so each search replaces earlier results instead of adding to them.
        PrDataGrid1.ListClear()
        Dim munic = Util.Enderecos.FunEnd.ListaMunicCep(txtLocalidade.Text, txtUF.Text, False, False)
        PrDataGrid1.AddElemento(munic.ToArray())
    End Sub
    Private Sub PrDataGrid1_BotaoOkClick(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoOkClickEventArgs) Handles PrDataGrid1.BotaoOkClick
        If PrDataGrid1.LinhaSelecionada < 0 Then
            ' Keeps the dialog open so the user can still pick a row.
            e.bCancelaUnloadAutomatico = True
            FunGen.Aviso("Selecione um município.", Nothing)
        Else
            moMunicED = PrDataGrid1.ItemEDSelecionado
        End If
    End Sub

End Class
End Namespace
