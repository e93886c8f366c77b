''' <summary>
''' Hooks this module into the MDI host: it reports module ID "CDA" and version 1, says which
''' permission governs each menu item, and builds the list form a menu click opens. The constructor
''' stores the instance in goGeral, which Modulo reads, so one Geral must exist before that shared
''' field is used.
''' </summary>
Public Class Geral
    Inherits NorteNix.MDI.Automodulos.GeralPRA

    Friend Shared goGeral As Geral

    Public Sub New()
        MyBase.New()
        ' The last instance built wins; Modulo.goTrataBD dereferences it and throws a null
        ' reference error if no instance exists yet.
        goGeral = Me
    End Sub

    Public Overrides ReadOnly Property GDDModuloID() As String
        Get
            Return "CDA"
        End Get
    End Property

    Public Overrides ReadOnly Property GDDVersaoModulo() As Short
        Get
            Return 1
        End Get
    End Property

    Public Overrides Function PermissaoItemMenu(ByVal sNomeMenu As String) As NorteNix.Servidor.Permissoes.Permissao
        Try
            ' Each known menu maps to an object's "PESQUISAR" action in the "CDV" permission set;
            ' unknown names return Nothing.
            Select Case sNomeMenu
                Case "mnuPeca"
                    Return SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("PECA", "PESQUISAR")
                Case "mnuMarcaModeloRenavam"
                    Return SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("MARCAMODELO", "PESQUISAR")
                Case "mnuComponente"
                    Return SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTE", "PESQUISAR")
                Case "mnuCadVeiculo"
                    ' Only the clients CALMETEC, DESDETRA and HMLDETRA get this permission; others
                    ' get Nothing. Or evaluates all three comparisons.
                    If NorteNix.Servidor.FunServ.getMTM.Cliente.Equals("CALMETEC") Or NorteNix.Servidor.FunServ.getMTM.Cliente.Equals("DESDETRA") Or NorteNix.Servidor.FunServ.getMTM.Cliente.Equals("HMLDETRA") Then
                        Return SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("VEICULO", "PESQUISAR")
                    Else
                        Return Nothing
                    End If
                Case "mnuCredenciado"
                    Return SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("CREDENCIADO", "PESQUISAR")
                Case Else
                    Return Nothing
            End Select
        Catch ex As System.Exception
            ' Rewraps with the same message, keeping the original as InnerException.
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    Protected Overrides Function MenuClicado(ByVal sNomeMenu As String) As Object
        Try
            ' Menu names match PermissaoItemMenu, but mnuCadVeiculo opens its form here without
            ' the client check.
            Select Case sNomeMenu
                Case "mnuPeca"
                    Return New FrmPecaLista
                Case "mnuMarcaModeloRenavam"
                    Return New FrmMarcaModeloRenavamLista
                Case "mnuComponente"
                    Return New FrmComponenteLista
                Case "mnuCadVeiculo"
                    Return New FrmVeiculoLista
                Case "mnuCredenciado"
                    Return New FrmCredenciadoLista
                Case Else
                    Return Nothing
            End Select
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

End Class
