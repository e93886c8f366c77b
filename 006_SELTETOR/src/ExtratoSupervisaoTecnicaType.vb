' Response of the supervision extract endpoint, deserialized by DesmancheRest from the content
' inside the outer brackets. It carries the extract's date and the report as a list of text lines.
Imports System.Runtime.Serialization

<DataContract()>
Friend Class ExtratoSupervisaoTecnicaType
    Private m_dataExtrato As DateTime
    Private m_relatorio As List(Of String)

    <DataMember()>
    Public Property dataExtrato As DateTime
        Get
            Return m_dataExtrato
        End Get
        Set(ByVal value As DateTime)
            m_dataExtrato = value
        End Set
    End Property

    <DataMember()>
    Public Property relatorio As List(Of String)
        Get
            Return m_relatorio
        End Get
        Set(ByVal value As List(Of String))
            m_relatorio = value
        End Set
    End Property
End Class
