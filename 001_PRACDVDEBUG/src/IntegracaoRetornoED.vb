''' <summary>
''' Immutable carrier of an integration result: code, description, situation and operation type are
''' strings fixed by the single constructor and exposed only through read-only properties, so a
''' changed value needs a new instance. Nothing is validated, so any field may be Nothing or empty.
''' </summary>
Public Class IntegracaoRetornoED
    Private m_Codigo As String
    Private m_Descricao As String
    Private m_Situacao As String
    Private m_TipoOperacao As String

    Public ReadOnly Property Codigo() As String
        Get
            Return m_Codigo
        End Get
    End Property
    Public ReadOnly Property Descricao() As String
        Get
            Return m_Descricao
        End Get
    End Property
    Public ReadOnly Property Situacao() As String
        Get
            Return m_Situacao
        End Get
    End Property

    Public ReadOnly Property TipoOperacao() As String
        Get
            Return m_TipoOperacao
        End Get
    End Property

#Region "Construtores"

    Public Sub New(ByVal sCodigo As String, ByVal sDescricao As String, ByVal sSituacao As String, ByVal sTipoOperacao As String)
        m_Codigo = sCodigo
        m_Descricao = sDescricao
        m_Situacao = sSituacao
        m_TipoOperacao = sTipoOperacao
    End Sub

#End Region

End Class
