''' <summary>
''' Holds two strings, Data and Mensagem, each kept in its own backing field and exposed by a plain
''' getter and setter with no checks or conversion.
''' </summary>
Public Class AvisoED

#Region "Propriedades"

    Private m_Data As String
    Public Property Data() As String
        Get
            Return Me.m_Data
        End Get
        Set(ByVal value As String)
            Me.m_Data = value
        End Set
    End Property

    Private m_Mensagem As String
    Public Property Mensagem() As String
        Get
            Return Me.m_Mensagem
        End Get
        Set(ByVal value As String)
            Me.m_Mensagem = value
        End Set
    End Property

#End Region

End Class
