' Defines the WCF message contracts for the response side of several SOAP operations in this
' service namespace, one class per operation. Each class has the same shape: a single public array
' field, named with the escaped keyword [return], that the message formatter fills from or writes
' to the SOAP body. Because every contract is wrapped, the body carries one wrapper element named
' after the operation's response, and the array's items appear inside it as repeated unqualified
' "return" elements. The classes share no state and need no call order.
Namespace CdvNotaFiscalSoapWS
    
    ''' <summary>
    ''' IsWrapped:=True makes the formatter expect a "listaResponse" wrapper in the remote namespace
    ''' around the body, while Unqualified on the field means each "return" child has no namespace
    ''' of its own. EditorBrowsable Advanced hides the type from default IntelliSense, and
    ''' DebuggerStepThrough makes the debugger step over its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        '''<summary>
        '''Parâmetro Return do corpo de mensagem
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Global.SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED()
        
        ''' <summary>
        ''' Empty constructor so the serializer can create an instance before assigning [return]
        ''' from the incoming message; the field stays Nothing until then.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference itself, not a copy, so later changes to that array
        ''' show up in the message.
        ''' </summary>
        Public Sub New(ByVal [return] As Global.SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as listaResponse, also holding notaFiscalED items; only the wrapper element name
    ''' differs, and the formatter uses that name to tell the two responses apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaNotasAnexosReprovadosResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaNotasAnexosReprovadosResponse
        
        '''<summary>
        '''Parâmetro Return do corpo de mensagem
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Global.SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED()
        
        ''' <summary>
        ''' Used when deserializing; [return] starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the passed array as is; Nothing is accepted and simply leaves the body with no
        ''' items.
        ''' </summary>
        Public Sub New(ByVal [return] As Global.SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Differs from the other list responses in its item type: each "return" element maps to a
    ''' notaFiscalItemED rather than a notaFiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaNotaFiscalItemResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaNotaFiscalItemResponse
        
        '''<summary>
        '''Parâmetro Return do corpo de mensagem
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Global.SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED()
        
        ''' <summary>
        ''' Lets the formatter build the instance before filling the item array.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the item array by reference.
        ''' </summary>
        Public Sub New(ByVal [return] As Global.SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped as "consultaNotaEstoqueEntradaResponse" and carrying notaFiscalED items, so it
    ''' reuses the same element type as the list responses above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaNotaEstoqueEntradaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaNotaEstoqueEntradaResponse
        
        '''<summary>
        '''Parâmetro Return do corpo de mensagem
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Global.SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED()
        
        ''' <summary>
        ''' Needed by deserialization; no field is set here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given array reference.
        ''' </summary>
        Public Sub New(ByVal [return] As Global.SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Body items are relatorioApoioVO values, under the "gerarRelatorioApoioSucataResponse"
    ''' wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="gerarRelatorioApoioSucataResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class gerarRelatorioApoioSucataResponse
        
        '''<summary>
        '''Parâmetro Return do corpo de mensagem
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Global.SELTETOR.CdvNotaFiscalSoapWS.relatorioApoioVO()
        
        ''' <summary>
        ''' Empty instance for the formatter to populate.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the report array reference unchanged.
        ''' </summary>
        Public Sub New(ByVal [return] As Global.SELTETOR.CdvNotaFiscalSoapWS.relatorioApoioVO())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The only contract here whose items are plain strings. For example, an array of two strings
    ''' becomes two "return" text elements inside the "listaCredenciadoControladoPendenteResponse"
    ''' wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCredenciadoControladoPendenteResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaCredenciadoControladoPendenteResponse
        
        '''<summary>
        '''Parâmetro Return do corpo de mensagem
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String()
        
        ''' <summary>
        ''' Used by deserialization; [return] stays Nothing until filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the string array by reference, with no checks on its length or contents.
        ''' </summary>
        Public Sub New(ByVal [return] As String())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
