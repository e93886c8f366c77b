' Declares the handler signature for the event raised when an asynchronous consultaUltimo call
' completes.
Namespace SisRequisicaoBaixaSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub consultaUltimoCompletedEventHandler(ByVal sender As Object, ByVal e As consultaUltimoCompletedEventArgs)
    
End Namespace
