' Two data-holder classes with public fields and no logic of their own. LogradouroED carries a
' full street record, including a numbered stretch (numeroIni to numeroFim, lado, cepTrecho),
' while LogradouroPesqED carries only lookup keys. Both begin with the same block of inclusion and
' alteration fields, indMaxLinhas and lista, and both run the same initialisation when
' constructed.
Namespace LAO
Friend Class LogradouroED
    Public ctrNroIpInc As String
    Public ctrOpeInc As Integer
    Public ctrDthInc As DateTime
    Public ctrNroIpAlt As String
    Public ctrOpeAlt As Integer
    Public ctrDthAlt As DateTime
    Public indMaxLinhas As Boolean
    Public lista As ArrayList
    Public codMunic As Integer
    Public codLogr As Integer
    Public tipoRua As String
    Public nomeRua As String
    Public bairro As String
    Public inativo As Byte
    Public indTrecho As Byte
    Public cepEbct As Integer
    Public prcLogr As Integer
    Public uf As String
    Public nomeMunic As String
    Public codRenavam As Integer
    Public numeroIni As Integer
    Public numeroFim As Integer
    Public lado As String
    Public cepTrecho As Integer

    ''' <summary>
    ''' Each new instance is handed to PesoObj.InicializaED before any caller can set a field.
    ''' </summary>
    Public Sub New()
        NorteNix.Servidor.Peso.PesoObj.InicializaED(Me)
    End Sub
    ''' <summary>
    ''' Returns a constant package string, identical in both classes, so it carries no per-instance
    ''' state.
    ''' </summary>
    Public ReadOnly Property pacote() As String
        Get
            Return "com.teltalix.soldaren.ed"
        End Get
    End Property
End Class

Friend Class LogradouroPesqED
    Public ctrNroIpInc As String
    Public ctrOpeInc As Integer
    Public ctrDthInc As DateTime
    Public ctrNroIpAlt As String
    Public ctrOpeAlt As Integer
    Public ctrDthAlt As DateTime
    Public indMaxLinhas As Boolean
    Public lista As ArrayList
    Public codMunic As Integer
    Public codLogr As Integer
    Public codRenavam As Integer
    Public nomeLograd As String
    Public codLogrCont As Integer
    Public Sub New()
        NorteNix.Servidor.Peso.PesoObj.InicializaED(Me)
    End Sub
    Public ReadOnly Property pacote() As String
        Get
            Return "com.teltalix.soldaren.ed"
        End Get
    End Property

End Class
End Namespace
