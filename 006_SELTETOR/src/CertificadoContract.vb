' Data contract for one certificate record returned by the certificate REST endpoint, holding the
' credential holder code and the generated certificate text. ConsultaCertificadoRest deserializes
' each JSON object into it and reads certificadoGerado. The DataMember property names must match
' the JSON keys.
Imports System.Runtime.Serialization

<DataContract()>
Friend Class CertificadoContract
    Private _credenciado As String

    <DataMember()>
    Public Property credenciado As String
        Get
            Return _credenciado
        End Get
        Set(ByVal value As String)
            _credenciado = value
        End Set
    End Property

    Private _certificadoGerado As String

    <DataMember()>
    Public Property certificadoGerado As String
        Get
            Return _certificadoGerado
        End Get
        Set(ByVal value As String)
            _certificadoGerado = value
        End Set
    End Property

    Public Sub New(credenciado As String, certificadoGerado As String)
        Me._credenciado = credenciado
        Me._certificadoGerado = certificadoGerado
    End Sub

    ''' <summary>
    ''' Gives the default type name, not the field values.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return MyBase.ToString()
    End Function
End Class
