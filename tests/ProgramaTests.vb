Imports Xunit

' The program (mdiPRP) as it starts: logon through the session, the automodules loaded, the menus
' enabled by each module's permissions, and a menu click opening the module's screen.
<Collection("Servidor")>
Public Class ProgramaTests
    Private ReadOnly moPrograma As ServidorFixture

    Public Sub New(ByVal fixture As ServidorFixture)
        moPrograma = fixture
    End Sub

    Private Function ItemMenu(ByVal sNome As String) As ToolStripMenuItem
        Dim itens As New List(Of ToolStripItem)
        For Each ms As MenuStrip In moPrograma.MDI.Controls.OfType(Of MenuStrip)()
            itens.AddRange(ms.Items.Cast(Of ToolStripItem))
        Next
        Dim i As Integer = 0
        Do While i < itens.Count
            If TypeOf itens(i) Is ToolStripMenuItem Then itens.AddRange(CType(itens(i), ToolStripMenuItem).DropDownItems.Cast(Of ToolStripItem))
            i += 1
        Loop
        Return itens.OfType(Of ToolStripMenuItem).First(Function(m) m.Name = sNome)
    End Function

    <Fact>
    Public Sub Logon_HabilitaMenusPorPermissaoEAbreTelaDoMivovia()
        moPrograma.MDI.Invoke(Sub()
                                  Assert.True(ItemMenu("mnuAvaliacaoEstoque").Enabled)
                                  Assert.False(ItemMenu("mnuPeca").Enabled)

                                  ItemMenu("mnuAvaliacaoEstoque").PerformClick()
                                  Dim tela As Form = moPrograma.MDI.MdiChildren.OfType(Of MIVOVIA.FrmEstoqueListaRT).Single
                                  tela.Close()
                              End Sub)
    End Sub
End Class
