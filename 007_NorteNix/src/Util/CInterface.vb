Namespace Util
    ''' <summary>
    ''' Wrapper of the VB6 interface object (the screens of the VB6 library: database maintenance,
    ''' table updates, received messages). Calls are late-bound on pInterfaceVB6; when there is no
    ''' VB6 object they do nothing. The standalone .NET start creates it, as the other PRD1LibC
    ''' objects, by CreateObject.
    ''' </summary>
    Public Class CInterface
        Private moInterfaceVB6 As Object

        Public Sub New()
            Me.New(CreateObject("PRD1LibC.CInterface"))
        End Sub

        Public Sub New(ByVal pInterfaceVB6 As Object)
            moInterfaceVB6 = pInterfaceVB6
        End Sub

        Public ReadOnly Property pInterfaceVB6() As Object
            Get
                Return moInterfaceVB6
            End Get
        End Property

        Public ReadOnly Property UsarTipoEMailCRDprProtocolo() As Boolean
            Get
                If moInterfaceVB6 Is Nothing Then Return False
                Return CBool(moInterfaceVB6.UsarTipoEMailCRDprProtocolo)
            End Get
        End Property

        Public Sub SetaPreferenciasVB6()
            If moInterfaceVB6 IsNot Nothing Then moInterfaceVB6.SetaPreferenciasVB6()
        End Sub

        Public Sub CarregaManutencaoMDB()
            If moInterfaceVB6 IsNot Nothing Then moInterfaceVB6.CarregaManutencaoMDB()
        End Sub

        Public Sub CarregaJanelaAtualizacaoTabelas()
            If moInterfaceVB6 IsNot Nothing Then moInterfaceVB6.CarregaJanelaAtualizacaoTabelas()
        End Sub

        Public Sub CarregaListaMensagensRecebidas()
            If moInterfaceVB6 IsNot Nothing Then moInterfaceVB6.CarregaListaMensagensRecebidas()
        End Sub

        ''' <summary>
        ''' Releases the VB6 object; later calls do nothing.
        ''' </summary>
        Public Sub Finaliza()
            moInterfaceVB6 = Nothing
        End Sub
    End Class
End Namespace
