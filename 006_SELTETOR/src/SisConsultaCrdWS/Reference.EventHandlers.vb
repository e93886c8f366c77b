' Declares handler signatures for the completion events of two asynchronous web-service calls,
' each receiving the sender and that call's own event-argument type.
Namespace SisConsultaCrdWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub chamadaPermiteCadastrarProcessosCompletedEventHandler(ByVal sender As Object, ByVal e As chamadaPermiteCadastrarProcessosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub consultaVeiculoDepositoCompletedEventHandler(ByVal sender As Object, ByVal e As consultaVeiculoDepositoCompletedEventArgs)
    
End Namespace
