' Declares four handler signatures, one per asynchronous call whose completion event a client can
' subscribe to. Each passes the sender as Object and an argument object specific to that call.
Namespace SisRestricaoSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub listaBaseNacionalCompletedEventHandler(ByVal sender As Object, ByVal e As listaBaseNacionalCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub listaCompletaCompletedEventHandler(ByVal sender As Object, ByVal e As listaCompletaCompletedEventArgs)
    
    ''' <summary>
    ''' Each delegate here is bound to its own argument type, and e must be read as that type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub listaCompletedEventHandler(ByVal sender As Object, ByVal e As listaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub listaSimplesCompletedEventHandler(ByVal sender As Object, ByVal e As listaSimplesCompletedEventArgs)
    
End Namespace
