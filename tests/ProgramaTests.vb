Imports Xunit

' Job 1 of ../shared/JOBS.md: the program (mdiPRP) as it logs on: the session, the automodules
' loaded, the dealer's system messages and the menus enabled by each module's permissions.
<Collection("Servidor")>
Public Class ProgramaTests
    Private ReadOnly moPrograma As ServidorFixture

    Public Sub New(ByVal fixture As ServidorFixture)
        moPrograma = fixture
    End Sub

    ''' <summary>
    ''' Reads every named item in one UI-thread call and gives, in argument order, whether it is
    ''' both enabled and available, so a test compares the menu state of a session with one Boolean
    ''' array.
    ''' </summary>
    Private Function Itens(ByVal ParamArray nomes As String()) As Boolean()
        Return moPrograma.NaTela(Function() nomes.Select(Function(n) moPrograma.ItemMenu(n).Enabled AndAlso moPrograma.ItemMenu(n).Available).ToArray())
    End Function

    <Fact>
    Public Sub Logon_MostraAsMensagensDoSistemaEHabilitaOsMenusPorPermissao()
        moPrograma.Entra(Operador.Credenciado)
        ' A logoff opens no modal window, so Dispara returns Nothing once the click has finished.
        Assert.Null(moPrograma.Dispara(Sub() moPrograma.ItemMenu("mnuALogoff").PerformClick()))
        ' The logon stops at the dealer's system messages, a modal window that Dispara hands back
        ' still open.
        Dim avisos = moPrograma.Dispara(Sub() moPrograma.ItemMenu("mnuALogon").PerformClick())
        Try
            Assert.IsType(Of SELTETOR.FrmAvisos)(avisos)
            Assert.Contains("[NFe:43240511222333000181550010000005011000005010] Reserva pendente de confirmação!", moPrograma.NaTela(Function() Coluna(avisos, "colMensagem")))
        Finally
            ' Closing it in Finally keeps a failed assertion from leaving a modal window that
            ' would block every later test in the collection.
            If avisos IsNot Nothing Then moPrograma.Responde("Fechar")
        End Try
        ' The title ends with the session's client in brackets, here the dealer code.
        Assert.EndsWith("[24001]", moPrograma.NaTela(Function() moPrograma.MDI.Text))
        Assert.Equal({False, True, True, True, False}, Itens("mnuPeca", "mnuEstoque", "mnuAvaliacaoEstoque", "mnuCertificadoCredenciamento", "mnuConsultaNfe"))

        moPrograma.Entra(Operador.Administracao)
        Assert.EndsWith("[CALMETEC]", moPrograma.NaTela(Function() moPrograma.MDI.Text))
        ' The administration session flips the dealer's permissions: part and NF-e menus on, stock
        ' menus off.
        Assert.Equal({True, False, False, False, True}, Itens("mnuPeca", "mnuEstoque", "mnuAvaliacaoEstoque", "mnuCertificadoCredenciamento", "mnuConsultaNfe"))
        ' Going back to the dealer leaves the shared fixture in the operator the other tests
        ' expect.
        moPrograma.Entra(Operador.Credenciado)
    End Sub
End Class
