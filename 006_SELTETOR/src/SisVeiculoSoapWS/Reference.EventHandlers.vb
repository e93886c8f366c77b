' Declares handler signatures for the completion events of three asynchronous vehicle calls, each
' receiving the sender and that call's typed event arguments.
Namespace SisVeiculoSoapWS
    
    ''' <summary>
    ''' The same three operation names appear only as plain known types in the Cdv contract, which
    ''' declares none of these calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub consultaVeiculoCompletedEventHandler(ByVal sender As Object, ByVal e As consultaVeiculoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub listaVeiculoCompletedEventHandler(ByVal sender As Object, ByVal e As listaVeiculoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub pesquisaCaracteristicasCompletedEventHandler(ByVal sender As Object, ByVal e As pesquisaCaracteristicasCompletedEventArgs)
    
End Namespace
