''' <summary>
''' Holds a plate string together with an associated value string, exposed as two read-write
''' properties over plain backing fields with no validation.
''' </summary>
Public Class PlacaED
    Private m_sPlaca As String
    Public Property Placa() As String
        Get
            Return m_sPlaca
        End Get
        Set(ByVal value As String)
            m_sPlaca = value
        End Set
    End Property

    Private m_sValue As String
    Public Property Value() As String
        Get
            Return m_sValue
        End Get
        Set(ByVal value As String)
            m_sValue = value
        End Set
    End Property

End Class
