Imports System.Runtime.Serialization

''' <summary>
''' dataSupervisao is sent as a string, so its format is whatever the caller sets.
''' </summary>
<DataContract()>
Friend Class ExtratoSupervisaoTecnicaPesqType
    Private m_codCredenciado As String
    Private m_dataSupervisao As String

    <DataMember()>
    Public Property codCredenciado As String
        Get
            Return m_codCredenciado
        End Get
        Set(ByVal value As String)
            m_codCredenciado = value
        End Set
    End Property

    <DataMember()>
    Public Property dataSupervisao As String
        Get
            Return m_dataSupervisao
        End Get
        Set(ByVal value As String)
            m_dataSupervisao = value
        End Set
    End Property
End Class
