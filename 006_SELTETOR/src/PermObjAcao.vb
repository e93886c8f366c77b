Imports NorteNix.Servidor

''' <summary>
''' Permissions of the logged-in user in one system, by object and action, as the SOE proxy
''' lists them (/seguranca/listaPermissao). The list is read once, when the instance is built;
''' CCdvGen.goPermObjAcao keeps the instance until goPermLogoff.
''' </summary>
Public Class PermObjAcao

    Private m_sSistema As String
    ''' <summary>
    ''' objeto -> acao. An object listed with several actions carries them separated by commas.
    ''' </summary>
    Private m_Permissoes As Dictionary(Of String, String)

    Public Sub New(ByVal sSistema As String)
        Try
            m_sSistema = sSistema
            m_Permissoes = ServerSoeProxy.Criar().ListaPermissao(FunServ.getMTM.Cliente, FunServ.getMTM.Operador, FunServ.getMTM.getTicketSessao, sSistema)
            ' Unauthorized answers Nothing: then no object is permitted.
            If m_Permissoes Is Nothing Then m_Permissoes = New Dictionary(Of String, String)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Function getPermissao(ByVal objeto As String, ByVal acao As String) As Permissoes.Permissao
        Return New PermissaoObjAcao(m_sSistema, objeto, acao, m_Permissoes)
    End Function

    Private Class PermissaoObjAcao
        Inherits Permissoes.Permissao

        Private msSistema, msObjeto, msAcao As String
        Private moPermissoes As Dictionary(Of String, String)

        Public Sub New(ByVal sSistema As String, ByVal sObjeto As String, ByVal sAcao As String, ByVal oPermissoes As Dictionary(Of String, String))
            msSistema = sSistema
            msObjeto = sObjeto
            msAcao = sAcao
            moPermissoes = oPermissoes
        End Sub

        Public Overrides Function Autorizado() As Boolean
            Dim sAcoes As String = Nothing
            If Not moPermissoes.TryGetValue(msObjeto, sAcoes) OrElse sAcoes Is Nothing Then Return False
            Return Array.Exists(sAcoes.Split(","c), Function(s) String.Equals(s.Trim, msAcao, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Function ToString() As String
            Return msSistema & "/" & msObjeto & "(" & msAcao & ")->" & IIf(Me.Autorizado, "Autorizado", "Não autorizado")
        End Function
    End Class

End Class
