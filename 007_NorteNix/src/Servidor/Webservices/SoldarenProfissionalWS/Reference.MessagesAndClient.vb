Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System
Imports System.Xml.Serialization

Namespace Servidor.Webservices.SoldarenProfissionalWS
    
    ''' <summary>
    ''' XML type for a listaProfisVinc element carrying one profisPesqED. It is a separate type from
    ''' the listaProfisVincRequest message contract that the client methods send.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.procergs.com/")>  _
    Public Class listaProfisVinc
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. XmlSerializer ignores private fields, so the XML is read and
        ''' written through the public arg0 property, and reading a message also runs the setter and
        ''' raises PropertyChanged.
        ''' </summary>
        Private arg0Field As profisPesqED
        
        ''' <summary>
        ''' Order 0 fixes arg0 as the first child in the schema sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As profisPesqED
            Get
                ' Returns the value last stored by the setter or by the serializer. The getter has
                ' no side effects and raises no event.
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised on every assignment, even when the value is unchanged. The field is
                ' stored first, so handlers read the new value.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is declared with Implements, so a listener that subscribes through an
        ''' INotifyPropertyChanged reference attaches to this same event. Data binding uses that
        ''' interface to learn when arg0 changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can signal their own properties through the same event. The
        ''' name is a plain string and must match the property name exactly, as "arg0" does in the
        ''' setter. A misspelled name still raises the event, but listeners will match it to no
        ''' property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no handlers attached, RaiseEvent does nothing, so no null check is needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' In a wrapped message the body is a single element named lista, and arg0 and arg1 are written
    ''' inside it in the Order given. Renaming the wrapper or changing an Order changes the XML the
    ''' service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        ''' <summary>
        ''' Because the form is unqualified, arg0 is written without a namespace even though the
        ''' wrapper has one. The service matches on this exact shape.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As profissionalPesqED
        
        ''' <summary>
        ''' Order 1 places arg1 after arg0 inside the lista wrapper, so a lista body always carries
        ''' arg0 first and arg1 second. Like arg0, it is written without a namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' The serializer needs this parameterless constructor to build the message before it fills
        ''' the fields.
        ''' </summary>
        Public Sub New()
            ' Leaves arg0 and arg1 at their default values. The plain lista overload on the client
            ' calls this constructor and then assigns both members itself.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the Order values, 0 and then 1. Neither argument is checked, so
        ''' whatever is passed becomes the body member as it stands.
        ''' </summary>
        Public Sub New(ByVal arg0 As profissionalPesqED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract for lista. On receipt the body element is matched against the wrapper name
    ''' listaResponse and its namespace. If the service sends a differently named element, the reply
    ''' cannot be read into this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' An XmlElement name on an array writes each profissionalED as a repeated sibling element
        ''' named return, with no element around the list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As profissionalED
        
        ''' <summary>
        ''' Used when a reply is read. return keeps its default until the serializer fills it from
        ''' the return elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array as return. Replies that arrive from the service go through the
        ''' parameterless constructor instead.
        ''' </summary>
        Public Sub New(ByVal [return] As profissionalED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for pesquisaProfissionalPorAtividade. It has the same two-member layout as
    ''' listaRequest, but arg0 is a tipoProfissionalPesqED rather than a profissionalPesqED, and the
    ''' body element is named pesquisaProfissionalPorAtividade.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaProfissionalPorAtividade", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class pesquisaProfissionalPorAtividadeRequest
        
        ''' <summary>
        ''' First child of the wrapper. It is written unqualified and typed as the filter that the
        ''' client overload receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoProfissionalPesqED
        
        ''' <summary>
        ''' Second child. Its Order of 1 keeps it after arg0 in the body, as in listaRequest and
        ''' listaProfis3Request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Called by the serializer, and by the client overload, which then sets arg0 and arg1 one
        ''' at a time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that assigns both members without checking them.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoProfissionalPesqED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for pesquisaProfissionalPorAtividade. Its body has the same shape as listaResponse: a
    ''' run of return elements, each read into one entry of the profissionalED array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaProfissionalPorAtividadeResponse", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class pesquisaProfissionalPorAtividadeResponse
        
        ''' <summary>
        ''' For example, a reply whose wrapper holds three return elements gives an array of length
        ''' 3, and the client overload hands that array back unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As profissionalED
        
        ''' <summary>
        ''' Serializer entry point; return is filled in after construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference as return.
        ''' </summary>
        Public Sub New(ByVal [return] As profissionalED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped as contaListaProfis with a single child, arg0. Unlike listaProfis3, there is no
    ''' propriedadesLista argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaListaProfis", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class contaListaProfisRequest
        
        ''' <summary>
        ''' The only body member. It uses the same search type that listaProfis, listaProfis3 and
        ''' listaProfisVinc send.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As profisPesqED
        
        ''' <summary>
        ''' Used by the serializer and by the contaListaProfis overload, which sets arg0 after
        ''' construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns arg0 as given, with no check.
        ''' </summary>
        Public Sub New(ByVal arg0 As profisPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name ends in 1, but the element on the wire is still contaListaProfisResponse. The
    ''' XML name comes from WrapperName, not from the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaListaProfisResponse", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class contaListaProfisResponse1
        
        ''' <summary>
        ''' A single Long, not an array like the list responses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
        
        ''' <summary>
        ''' return is a Long, so a new instance holds 0 until a reply value is read into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given Long as return.
        ''' </summary>
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaProfis. Its body has the same single arg0 member as contaListaProfisRequest
    ''' and listaProfisVincRequest. The wrapper name is the only part of this class that differs
    ''' from those two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProfis", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class listaProfisRequest
        
        ''' <summary>
        ''' Sent as the only child of the listaProfis element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As profisPesqED
        
        ''' <summary>
        ''' Serializer constructor; arg0 is assigned afterwards by the listaProfis overload.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns arg0 without checking it.
        ''' </summary>
        Public Sub New(ByVal arg0 As profisPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply is a profisPesqED, the same type sent in arg0, not an array of profissionalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProfisResponse", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class listaProfisResponse1
        
        ''' <summary>
        ''' XmlElement gives no name here, so the element name comes from the field itself, return.
        ''' That is the same name the array responses set explicitly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As profisPesqED
        
        ''' <summary>
        ''' Used when the reply is read; return stays at its default until it is filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given profisPesqED as return.
        ''' </summary>
        Public Sub New(ByVal [return] As profisPesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaProfis3. It carries the profisPesqED that listaProfis sends, plus a
    ''' propriedadesLista in arg1, inside a listaProfis3 wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProfis3", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class listaProfis3Request
        
        ''' <summary>
        ''' First child, the search value of type profisPesqED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As profisPesqED
        
        ''' <summary>
        ''' Second child; Order 1 keeps it after arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Serializer constructor; the listaProfis3 overload fills both members after calling it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both members as passed, in Order sequence.
        ''' </summary>
        Public Sub New(ByVal arg0 As profisPesqED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for listaProfis3. Its body is the same repeated return array of profissionalED that
    ''' listaResponse uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProfis3Response", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class listaProfis3Response
        
        ''' <summary>
        ''' Each return element becomes one array entry, in the order the elements appear in the
        ''' reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As profissionalED
        
        ''' <summary>
        ''' Used by the deserializer before it fills return.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array as return.
        ''' </summary>
        Public Sub New(ByVal [return] As profissionalED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaProfis. arg0 is a profissionalED, the element type of the arrays
    ''' returned by lista, listaProfis3 and pesquisaProfissionalPorAtividade, so any entry from one
    ''' of those replies has the type this request takes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaProfis", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class consultaProfisRequest
        
        ''' <summary>
        ''' The only child of the consultaProfis wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As profissionalED
        
        ''' <summary>
        ''' Serializer constructor; the consultaProfis overload sets arg0 afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns arg0 without checking it.
        ''' </summary>
        Public Sub New(ByVal arg0 As profissionalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaProfis. return holds one profissionalED, not an array, so a single return
    ''' element is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaProfisResponse", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class consultaProfisResponse1
        
        ''' <summary>
        ''' One profissionalED under an element named after the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As profissionalED
        
        ''' <summary>
        ''' Used when the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given profissionalED as return.
        ''' </summary>
        Public Sub New(ByVal [return] As profissionalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaNomeProfis. Its body has the same single profissionalED member as
    ''' consultaProfisRequest, and only the wrapper name differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaNomeProfis", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class consultaNomeProfisRequest
        
        ''' <summary>
        ''' The only child of the consultaNomeProfis wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As profissionalED
        
        ''' <summary>
        ''' Serializer constructor; arg0 is assigned by the consultaNomeProfis overload.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns arg0 as passed.
        ''' </summary>
        Public Sub New(ByVal arg0 As profissionalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Only a String comes back, although the request carries a whole profissionalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaNomeProfisResponse", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class consultaNomeProfisResponse1
        
        ''' <summary>
        ''' Text content of the return element, read as a String.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        ''' <summary>
        ''' Used while reading the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given String as return.
        ''' </summary>
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaProfisVinc: one profisPesqED in arg0 inside a listaProfisVinc wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProfisVinc", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class listaProfisVincRequest
        
        ''' <summary>
        ''' The only body member, the same type that listaProfis sends.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As profisPesqED
        
        ''' <summary>
        ''' Serializer constructor; the listaProfisVinc overload sets arg0 afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns arg0 without checking it.
        ''' </summary>
        Public Sub New(ByVal arg0 As profisPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for listaProfisVinc, carrying one profisPesqED under return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProfisVincResponse", WrapperNamespace:="http://profissional.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class listaProfisVincResponse1
        
        ''' <summary>
        ''' A single profisPesqED, not an array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.soldaren.procergs.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As profisPesqED
        
        ''' <summary>
        ''' Used when reading the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given profisPesqED as return.
        ''' </summary>
        Public Sub New(ByVal [return] As profisPesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Each operation has two entry points. One takes the request message; the other takes plain
    ''' arguments, builds the message and returns only its return member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SoldarenProfissionalRNImplClient
        Inherits System.ServiceModel.ClientBase(Of NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl)
        Implements NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration. If more than
        ''' one is configured, use an overload that takes a name.
        ''' </summary>
        Public Sub New()
            ' The endpoint is looked up in configuration while the client is built, so a missing
            ' entry makes this constructor throw rather than the first call.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must equal the name of an endpoint entry for this contract in the configuration
        ''' file.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address string replaces the configured address. Binding and behaviors still come
        ''' from the named configuration entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload, but an EndpointAddress can carry an identity and address
        ''' headers as well as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry, because binding and address are both supplied by the
        ''' caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Everything comes from the caller, so the binding must suit the service at
            ' remoteAddress for calls to succeed.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden from IntelliSense by default, so callers see the plain-argument overload first.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaRequest) As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaResponse Implements NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl.lista
            ' Channel is opened on first use. Once it faults, this client cannot be reused and a
            ' new instance is needed.
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Trace: lista(p, props) builds a listaRequest with arg0 set to p and arg1 set to props,
        ''' sends it through the request overload above, and returns only the profissionalED array
        ''' from the reply, dropping the wrapper.
        ''' </summary>
        Public Function lista(ByVal arg0 As profissionalPesqED, ByVal arg1 As propriedadesLista) As profissionalED()
            ' The empty constructor is used and the members are set one at a time. The
            ' two-argument constructor of listaRequest would produce the same message.
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaRequest = New NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The call goes through the interface so it reaches the method that implements lista,
            ' not this overload again.
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaResponse = CType(Me,NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl).lista(inValue)
            ' Faults from the service are thrown as exceptions by the call above, so this line
            ' runs only on a normal reply.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Passes the message contract on unchanged; nothing in it is checked here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function pesquisaProfissionalPorAtividade(ByVal request As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.pesquisaProfissionalPorAtividadeRequest) As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.pesquisaProfissionalPorAtividadeResponse Implements NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl.pesquisaProfissionalPorAtividade
            ' Channel is the proxy that ClientBase creates for the contract interface. The call
            ' blocks until the reply arrives or an exception is thrown.
            Return MyBase.Channel.pesquisaProfissionalPorAtividade(request)
        End Function
        
        ''' <summary>
        ''' The filter is a tipoProfissionalPesqED. The propriedadesLista in arg1 is the same type
        ''' passed to lista and listaProfis3.
        ''' </summary>
        Public Function pesquisaProfissionalPorAtividade(ByVal arg0 As tipoProfissionalPesqED, ByVal arg1 As propriedadesLista) As profissionalED()
            ' Same steps as lista: fill the request, call through the interface, and return the
            ' array.
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.pesquisaProfissionalPorAtividadeRequest = New NorteNix.Servidor.Webservices.SoldarenProfissionalWS.pesquisaProfissionalPorAtividadeRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast to the interface reaches the request overload above, which forwards to
            ' Channel.
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.pesquisaProfissionalPorAtividadeResponse = CType(Me,NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl).pesquisaProfissionalPorAtividade(inValue)
            ' Only the return array is passed back; the response wrapper is discarded.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Despite its name, this method implements contaListaProfis on the interface. The public
        ''' contaListaProfis below is a separate overload, and the cast in it selects this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoldarenProfissionalWS_SoldarenProfissionalRNImpl_contaListaProfis(ByVal request As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.contaListaProfisRequest) As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.contaListaProfisResponse1 Implements NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl.contaListaProfis
            ' Forwards the request to the channel. The reply is a contaListaProfisResponse1 whose
            ' return is a single Long.
            Return MyBase.Channel.contaListaProfis(request)
        End Function
        
        ''' <summary>
        ''' Returns a Long for the same profisPesqED argument type that listaProfis and listaProfis3
        ''' accept.
        ''' </summary>
        Public Function contaListaProfis(ByVal arg0 As profisPesqED) As Long
            ' Builds the one-member request for contaListaProfis.
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.contaListaProfisRequest = New NorteNix.Servidor.Webservices.SoldarenProfissionalWS.contaListaProfisRequest()
            inValue.arg0 = arg0
            ' The cast is required here. On the class, the public name contaListaProfis has only
            ' the profisPesqED overload, so passing a request to Me.contaListaProfis would not
            ' resolve to the method above.
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.contaListaProfisResponse1 = CType(Me,NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl).contaListaProfis(inValue)
            ' Returns the Long unchanged; a reply whose return element holds 42 gives 42.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' No access modifier is given, so VB makes this method Public. It can be called by this
        ''' long name as well as through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoldarenProfissionalWS_SoldarenProfissionalRNImpl_listaProfis(ByVal request As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfisRequest) As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfisResponse1 Implements NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl.listaProfis
            ' Forwards the listaProfis request to the channel unchanged.
            Return MyBase.Channel.listaProfis(request)
        End Function
        
        ''' <summary>
        ''' arg0 goes out in a listaProfisRequest, and the return of the reply, also a profisPesqED,
        ''' is handed back.
        ''' </summary>
        Public Function listaProfis(ByVal arg0 As profisPesqED) As profisPesqED
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfisRequest = New NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfisRequest()
            inValue.arg0 = arg0
            ' The cast to the interface selects the method above, which is named differently on
            ' the class.
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfisResponse1 = CType(Me,NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl).listaProfis(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Here the method that implements the interface keeps the name listaProfis3. It is
        ''' overloaded by parameter types with the plain-argument form below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaProfis3(ByVal request As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfis3Request) As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfis3Response Implements NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl.listaProfis3
            ' Sends the listaProfis3 request unchanged through the channel.
            Return MyBase.Channel.listaProfis3(request)
        End Function
        
        ''' <summary>
        ''' Unlike listaProfis, this takes a propriedadesLista and returns an array of
        ''' profissionalED rather than a profisPesqED.
        ''' </summary>
        Public Function listaProfis3(ByVal arg0 As profisPesqED, ByVal arg1 As propriedadesLista) As profissionalED()
            ' Builds a listaProfis3Request; arg0 and arg1 are copied in below, in Order sequence.
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfis3Request = New NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfis3Request()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast picks the interface member, which here is the public request overload of
            ' listaProfis3 itself.
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfis3Response = CType(Me,NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl).listaProfis3(inValue)
            ' Returns the profissionalED array from the reply and drops the wrapper.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Implements consultaProfis on the interface under a longer name, so the public
        ''' consultaProfis below can take a plain profissionalED.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoldarenProfissionalWS_SoldarenProfissionalRNImpl_consultaProfis(ByVal request As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.consultaProfisRequest) As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.consultaProfisResponse1 Implements NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl.consultaProfis
            ' Forwards the request to the channel unchanged.
            Return MyBase.Channel.consultaProfis(request)
        End Function
        
        ''' <summary>
        ''' Sends one profissionalED and returns the single profissionalED found in the reply.
        ''' </summary>
        Public Function consultaProfis(ByVal arg0 As profissionalED) As profissionalED
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.consultaProfisRequest = New NorteNix.Servidor.Webservices.SoldarenProfissionalWS.consultaProfisRequest()
            inValue.arg0 = arg0
            ' The cast to the interface reaches the method above, since on the class
            ' consultaProfis only accepts a profissionalED.
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.consultaProfisResponse1 = CType(Me,NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl).consultaProfis(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoldarenProfissionalWS_SoldarenProfissionalRNImpl_consultaNomeProfis(ByVal request As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.consultaNomeProfisRequest) As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.consultaNomeProfisResponse1 Implements NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl.consultaNomeProfis
            Return MyBase.Channel.consultaNomeProfis(request)
        End Function
        
        ''' <summary>
        ''' Sends a whole profissionalED and receives only a String.
        ''' </summary>
        Public Function consultaNomeProfis(ByVal arg0 As profissionalED) As String
            ' Builds a consultaNomeProfisRequest around the given profissionalED.
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.consultaNomeProfisRequest = New NorteNix.Servidor.Webservices.SoldarenProfissionalWS.consultaNomeProfisRequest()
            inValue.arg0 = arg0
            ' Routed through the interface to the long-named method above, then to the channel.
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.consultaNomeProfisResponse1 = CType(Me,NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl).consultaNomeProfis(inValue)
            ' Returns the String from the reply's return element.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Implements listaProfisVinc on the interface under a longer name; the public
        ''' listaProfisVinc below is the plain-argument form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoldarenProfissionalWS_SoldarenProfissionalRNImpl_listaProfisVinc(ByVal request As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfisVincRequest) As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfisVincResponse1 Implements NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl.listaProfisVinc
            ' Forwards the request to the channel unchanged.
            Return MyBase.Channel.listaProfisVinc(request)
        End Function
        
        ''' <summary>
        ''' Same shape as listaProfis: a profisPesqED is sent and a profisPesqED comes back, not an
        ''' array.
        ''' </summary>
        Public Function listaProfisVinc(ByVal arg0 As profisPesqED) As profisPesqED
            Dim inValue As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfisVincRequest = New NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfisVincRequest()
            inValue.arg0 = arg0
            ' The cast to the interface reaches the method above, which sends the request through
            ' Channel.
            Dim retVal As NorteNix.Servidor.Webservices.SoldarenProfissionalWS.listaProfisVincResponse1 = CType(Me,NorteNix.Servidor.Webservices.SoldarenProfissionalWS.SoldarenProfissionalRNImpl).listaProfisVinc(inValue)
            ' Returns the profisPesqED from the reply and drops the wrapper.
            Return retVal.[return]
        End Function
    End Class
End Namespace
