Imports Xunit
Imports NorteNix.Controls.Listas

<Collection("Servidor")>
Public Class PrDataGridTests
    Public Class Peca
        Public Property codigo As Integer
        Public Property nome As String
    End Class

    <Fact>
    Public Sub Lista_ColunasElementosLocalizarEMenu()
        Dim frm As New Form
        Dim grid As New prDataGrid With {.Dock = DockStyle.Fill, .LinhaColunaBaseZERO = True}
        grid.Colunas.AddRange(New ColunaED() {
            New ColunaED With {.Name = "codigo", .HeaderText = "Código", .DataPropertyName = "codigo"},
            New ColunaED With {.Name = "nome", .HeaderText = "Nome", .DataPropertyName = "nome"}})
        grid.ColecaoMenusPersonalizados.AddRange(New ItemMenu() {New ItemMenu With {.Nome = "mnuTeste", .Titulo = "Teste"}})
        Dim cancela As Boolean = True, enviados As Integer = 0, menu As String = ""
        AddHandler grid.BotaoLocalizarValida, Sub(s, e) e.bCancelaEnvio = cancela
        AddHandler grid.BotaoLocalizarEnvia, Sub(s, e) enviados += 1
        AddHandler grid.ItemMenuClicado, Sub(s, e) menu = e.sToolName
        frm.Controls.Add(grid)
        frm.Show()
        Try
            grid.AddElemento(New Peca() {New Peca With {.codigo = 7, .nome = "Porta"}, New Peca With {.codigo = 9, .nome = "Capô"}})
            Assert.Equal(2, grid.ContaItens)
            Assert.Equal("Capô", grid.ItemED(1).nome)
            Assert.Equal("Porta", CStr(grid.ItemValue(0, "nome")))
            grid.ItemValue(1, 0) = 10
            Assert.Equal(10, CInt(grid.ItemValue(1, "codigo")))

            Dim localizar As Button = CType(grid.Controls.Find("btnLocalizar", True)(0), Button)
            localizar.PerformClick()
            Assert.Equal(0, enviados)
            cancela = False
            localizar.PerformClick()
            Assert.Equal(1, enviados)

            grid.dgv.ContextMenuStrip.Items("mnuTeste").PerformClick()
            Assert.Equal("mnuTeste", menu)
        Finally
            frm.Close()
        End Try
    End Sub
End Class
