' Registers this module with the host MDI framework under ID CDB, version 1, and maps menu names
' to permissions and forms. PermissaoItemMenu makes an item available (a Livre permission) or not
' (Nothing), and MenuClicado creates the form for the same names, so a new menu item must be added
' to both.
Imports NorteNix.Servidor
Imports NorteNix.Servidor.FunServ

Public Class Geral
    Inherits NorteNix.MDI.Automodulos.GeralPRA

    ''' <summary>
    ''' Set by the constructor, so it holds the most recently created instance.
    ''' </summary>
    Friend Shared goGeral As Geral

    Public Sub New()
        goGeral = Me
    End Sub

#Region "Automodulos"
    Public Overrides ReadOnly Property GDDModuloID() As String
        Get
            Return "CDB"
        End Get
    End Property

    Public Overrides ReadOnly Property GDDVersaoModulo() As Short
        Get
            Return 1
        End Get
    End Property
#End Region

#Region "Menu"
    Public Overrides Function PermissaoItemMenu(ByVal sNomeMenu As String) As NorteNix.Servidor.Permissoes.Permissao
        Try
            Select Case sNomeMenu
                Case "mnuPerformance"
                    Return IIf(getMTM.TeltalixLogado, New NorteNix.Servidor.Permissoes.Livre, Nothing)
                Case "mnuTeste"
                    Dim opcao As Integer
                    If getMTM.Cliente = "DESDETRA" AndAlso getMTM.Operador = "10000" Then
                        opcao = 1
                    Else
                        opcao = 0
                    End If
                    ' IIf converts opcao to Boolean, so 1 grants Livre and 0 returns Nothing. IIf
                    ' evaluates both branches, so a Livre object is built either way.
                    Return IIf(opcao, New NorteNix.Servidor.Permissoes.Livre, Nothing)
                Case "mnuCarga"
                    Return IIf(getMTM.Cliente = "DESCDV32", New NorteNix.Servidor.Permissoes.Livre, Nothing)
                Case Else
                    Return Nothing
            End Select
        Catch ex As Exception
            ' Rewraps the error with the same message and the original as inner exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Protected Overrides Function MenuClicado(ByVal sNomeMenu As String) As Object
        Try
            Select Case sNomeMenu
                Case "mnuPerformance"
                    Return New FrmPerformance
                Case "mnuTeste"
                    Return New FrmTeste
                Case "mnuCarga"
                    Return New FrmCarga
                Case Else
                    Return Nothing
            End Select
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

End Class
