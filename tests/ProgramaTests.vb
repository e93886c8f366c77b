Imports Xunit

' The program (mdiPRP) as it starts: logon through the session, the automodules loaded, the menus
' enabled by each module's permissions, and a menu click opening the module's screen.
<Collection("Servidor")>
Public Class ProgramaTests
    Private ReadOnly moPrograma As ServidorFixture

    Public Sub New(ByVal fixture As ServidorFixture)
        moPrograma = fixture
    End Sub

    <Fact>
    Public Sub Logon_HabilitaMenusPorPermissaoDoOperadorEAbreTelaDoMivovia()
        moPrograma.Entra(Operador.Credenciado)
        Assert.False(moPrograma.NaTela(Function() moPrograma.ItemMenu("mnuPeca").Enabled))
        Dim tela = moPrograma.Menu("mnuAvaliacaoEstoque")
        Assert.IsType(Of MIVOVIA.FrmEstoqueListaRT)(tela)
        moPrograma.NaTela(Function()
                              tela.Close()
                              Return True
                          End Function)

        moPrograma.Entra(Operador.Administracao)
        Assert.Equal({True, False}, moPrograma.NaTela(Function() {moPrograma.ItemMenu("mnuPeca").Enabled, moPrograma.ItemMenu("mnuAvaliacaoEstoque").Enabled}))
        moPrograma.Entra(Operador.Credenciado)
    End Sub
End Class
