' Carries one permission as a JSON data contract with the fields sistema, objeto and acao, named
' after its properties. ServerSoeProxy.ListaPermissao reads each item through
' JsonUtil.Deserializar and keys its result by objeto with acao as the value.
Imports System.Runtime.Serialization

''' <summary>
''' Implements contract to communication Web REST - JSON
''' </summary>
''' <remarks></remarks>
<DataContract()>
Friend Class PermissaoContract

    Dim _objeto As String
    Dim _acao As String
    Dim _sistema As String

    <DataMember()>
    Public Property acao() As String
        Get
            Return _acao
        End Get
        Set(ByVal value As String)
            _acao = value
        End Set
    End Property

    <DataMember()>
    Public Property objeto() As String
        Get
            Return _objeto
        End Get
        Set(ByVal value As String)
            _objeto = value
        End Set
    End Property

    <DataMember()>
    Public Property sistema() As String
        Get
            Return _sistema
        End Get
        Set(ByVal value As String)
            _sistema = value
        End Set
    End Property

    ''' <summary>
    ''' Deserialization fills the properties through their setters without calling this constructor,
    ''' so there is no need for a parameterless one.
    ''' </summary>
    Public Sub New(sistema As String, objeto As String, acao As String)
        _sistema = sistema
        _objeto = objeto
        _acao = acao
    End Sub

    ''' <summary>
    ''' Returns the base text, so the field values do not appear in it.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return MyBase.ToString()
    End Function
End Class
