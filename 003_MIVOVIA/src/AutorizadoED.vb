' Holds an identifier and a description as two plain strings, each exposed through a read-write
' property with no checks.
Imports NorteNix

Public Class AutorizadoED

    ''' <summary>
    ''' Both fields start as Nothing, and the setters store any value unchanged, including Nothing
    ''' or an empty string.
    ''' </summary>
    Private mIdAutorizado As String
    Private mDescAutorizado As String

    Public Property idAutorizado() As String
        Get
            Return Me.mIdAutorizado
        End Get
        Set(ByVal Value As String)
            Me.mIdAutorizado = Value
        End Set
    End Property

    Public Property descAutorizado() As String
        Get
            Return Me.mDescAutorizado
        End Get
        Set(ByVal Value As String)
            Me.mDescAutorizado = Value
        End Set
    End Property

End Class
