' Defines the XML message types that XmlSerializer maps to and from the request and response
' bodies of the CdvEstoqueWS web service operations. Each request class wraps its inputs as
' ordered arg0/arg1 elements, and each response class wraps its result in one element named
' return. estoqueHierarquicoReduzED is the one data type here: a node that holds an array of
' itself, so one response can carry a whole tree. Every property setter stores the new value first
' and then raises PropertyChanged, so bound UI and other listeners see each change. Long members
' that come with an xxxSpecified flag follow the serializer's rule: the flag decides whether the
' element is written at all.
Namespace CdvEstoqueWS
    
    ''' <summary>
    ''' One node of a tree, with child nodes held in listaFilhos. Its own elements use Order 0 to 9,
    ''' and the serializer writes the inherited members of baseOrgCdvED ahead of them. The type
    ''' lives in a different XML namespace from the request and response wrappers further down, so
    ''' the namespace must match the service schema or deserialization will skip these elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueHierarquicoReduzED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' A Long cannot be Nothing, so the only way to tell "absent" apart from 0 is the paired
        ''' codSitPecaEstoqueFieldSpecified flag.
        ''' </summary>
        Private codSitPecaEstoqueField As Long
        
        ''' <summary>
        ''' When False, XmlSerializer leaves the codSitPecaEstoque element out of outgoing XML. When
        ''' reading, it sets the flag to True only if that element was present.
        ''' </summary>
        Private codSitPecaEstoqueFieldSpecified As Boolean
        
        ''' <summary>
        ''' The string fields have no Specified flag. A Nothing value is simply not written, because
        ''' these elements are not marked nullable, and an empty string is written as an empty
        ''' element.
        ''' </summary>
        Private indAcopladoField As String
        
        Private indComponentePrincipalField As String
        
        Private indDesmontadoField As String
        
        ''' <summary>
        ''' Recursive: every child is another estoqueHierarquicoReduzED with its own listaFilhos, so
        ''' the depth of the tree is set by the XML, not by this class.
        ''' </summary>
        Private listaFilhosField() As estoqueHierarquicoReduzED
        
        Private nomeReduzidoField As String
        
        ''' <summary>
        ''' Carries the same Specified pairing as codSitPecaEstoque; a value of 0 with the flag
        ''' False never reaches the wire.
        ''' </summary>
        Private nroIntEstoqueField As Long
        
        Private nroIntEstoqueFieldSpecified As Boolean
        
        Private nroOrdenacaoComponenteField As Long
        
        Private nroOrdenacaoComponenteFieldSpecified As Boolean
        
        Private nroSequencialCdvField As Long
        
        Private nroSequencialCdvFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' The Order values fix the sequence of child elements the serializer writes and expects.
        ''' Once any member uses Order, every serialized member of the type must have one, so a new
        ''' property needs the next free number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codSitPecaEstoque() As Long
            Get
                Return Me.codSitPecaEstoqueField
            End Get
            Set
                ' The field is set before the event fires, so a handler that reads
                ' codSitPecaEstoque gets the new value. The event is raised even when the value
                ' did not change.
                Me.codSitPecaEstoqueField = value
                ' RaisePropertyChanged is inherited from baseOrgCdvED. The string must match the
                ' property name exactly, or binding listeners will not refresh; rename both
                ' together.
                Me.RaisePropertyChanged("codSitPecaEstoque")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag from being written as its own element. The serializer still
        ''' finds it by the name pattern "property name + Specified" and uses it to gate
        ''' codSitPecaEstoque.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSitPecaEstoqueSpecified() As Boolean
            Get
                Return Me.codSitPecaEstoqueFieldSpecified
            End Get
            Set
                ' Setting codSitPecaEstoque does not touch this flag. A caller that fills in the
                ' value must also set this to True, or the value is silently left out of the
                ' request.
                Me.codSitPecaEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("codSitPecaEstoqueSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indAcoplado() As String
            Get
                Return Me.indAcopladoField
            End Get
            Set
                Me.indAcopladoField = value
                Me.RaisePropertyChanged("indAcoplado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indComponentePrincipal() As String
            Get
                Return Me.indComponentePrincipalField
            End Get
            Set
                Me.indComponentePrincipalField = value
                Me.RaisePropertyChanged("indComponentePrincipal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indDesmontado() As String
            Get
                Return Me.indDesmontadoField
            End Get
            Set
                Me.indDesmontadoField = value
                Me.RaisePropertyChanged("indDesmontado")
            End Set
        End Property
        
        ''' <summary>
        ''' Because XmlElement sits on an array, each child is written as a repeated, unwrapped
        ''' listaFilhos element directly under this node. IsNullable makes a Nothing entry inside
        ''' the array come out as an element marked xsi:nil. If the array itself is Nothing, no
        ''' listaFilhos element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property listaFilhos() As estoqueHierarquicoReduzED()
            Get
                Return Me.listaFilhosField
            End Get
            Set
                ' The array reference is stored as given, so changing its items afterwards raises
                ' no PropertyChanged; only assigning a new array does.
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: with nroIntEstoque = 42 and nroIntEstoqueSpecified = False, the request carries
        ''' no nroIntEstoque element, exactly as if it had been left at 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntEstoque() As Long
            Get
                Return Me.nroIntEstoqueField
            End Get
            Set
                Me.nroIntEstoqueField = value
                Me.RaisePropertyChanged("nroIntEstoque")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueFieldSpecified
            End Get
            Set
                Me.nroIntEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with nroOrdenacaoComponenteSpecified under the same rule. The serializer keeps
        ''' children in the order they appear in the XML, and nothing in this class sorts by this
        ''' number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroOrdenacaoComponente() As Long
            Get
                Return Me.nroOrdenacaoComponenteField
            End Get
            Set
                Me.nroOrdenacaoComponenteField = value
                Me.RaisePropertyChanged("nroOrdenacaoComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroOrdenacaoComponenteSpecified() As Boolean
            Get
                Return Me.nroOrdenacaoComponenteFieldSpecified
            End Get
            Set
                Me.nroOrdenacaoComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroOrdenacaoComponenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with nroSequencialCdvSpecified. On a received node, check the flag before relying
        ''' on this value, because 0 can also mean "element missing".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroSequencialCdv() As Long
            Get
                Return Me.nroSequencialCdvField
            End Get
            Set
                Me.nroSequencialCdvField = value
                Me.RaisePropertyChanged("nroSequencialCdv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialCdvSpecified() As Boolean
            Get
                Return Me.nroSequencialCdvFieldSpecified
            End Get
            Set
                Me.nroSequencialCdvFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialCdvSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of the node (Order 9). A new member added after it should take Order 10 so
        ''' the elements already in place keep their positions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request wrapper with two parts. arg0 is written first and arg1 second, as Order 0 and 1
    ''' require.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaHierarquicaEstoque
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As estoqueED
        
        ''' <summary>
        ''' A Boolean with no Specified flag is always written, so an unset instance sends False
        ''' rather than leaving the element out.
        ''' </summary>
        Private arg1Field As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As Boolean
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners subscribe here. The event is declared in each class on its own, as these
        ''' wrapper classes share no base type apart from Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that subclasses can raise the event for their own properties. The sender
        ''' argument is always this instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters are safe to call
            ' before anyone subscribes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response whose result is a single Integer. Since it has no Specified flag, a reply without a
    ''' return element deserializes as 0, indistinguishable from a real 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class baixaEstoqueResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Integer
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification uses "return" without brackets, matching the XML and reflection
                ' name of the property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-argument request that carries one estoqueED as arg0. It shares its structure with
    ''' buscaEstoque, ativarEstoque and the other one-argument wrappers; only the class name, and so
    ''' the root element name, differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class baixaEstoque
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As estoqueED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response with no data members: receiving it shows only that the call finished, and its
    ''' RaisePropertyChanged has no property of its own to report.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class validaDesmonteObrigatorioResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response that returns an estoqueEntradaED rather than an estoqueED, so callers of
    ''' consultaSimplesEstoqueEntrada get a different shape from the buscaEstoque pair.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaSimplesEstoqueEntradaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A reference type with no IsNullable setting, so a Nothing result is sent as a missing
        ''' return element and read back as Nothing.
        ''' </summary>
        Private returnField As estoqueEntradaED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As estoqueEntradaED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request whose argument type matches its response type, estoqueEntradaED, for both input and
    ''' result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaSimplesEstoqueEntrada
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Assigning a new object raises PropertyChanged here. Later changes to that object's own
        ''' properties do not, since those fire on the estoqueEntradaED instance instead.
        ''' </summary>
        Private arg0Field As estoqueEntradaED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request carrying one estoqueED as arg0, the same input shape as consultaHierarquicaEstoque
    ''' but without the Boolean second argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class listaHierarquicaAcopladosReservados
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As estoqueED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response that returns an estoqueED in its return element. It pairs with the buscaEstoque
    ''' request defined next, which sends an estoqueED too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class buscaEstoqueResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing after deserialization when the reply has no return element, so check it
        ''' before reading members.
        ''' </summary>
        Private returnField As estoqueED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As estoqueED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper; the class name becomes the root element name inside the SOAP body, so
    ''' renaming the class changes what the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class buscaEstoque
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As estoqueED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike buscaEstoque, this request takes an estoqueEntradaED as its argument, so the two
    ''' cannot share an input object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class buscaEstoquePai
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As estoqueEntradaED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the reference without copying it; a caller that reuses the same object
                ' for several requests sends its current state each time.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request carrying one estoqueED as arg0. Any result for this operation would come in its own
    ''' response type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class gerarRelatorioItensEstoqueDesmontar
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As estoqueED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Another response with no members: only the arrival of the element matters, and
    ''' RaisePropertyChanged is present to keep the same pattern as the other wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ativarEstoqueResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request carrying one estoqueED as arg0, serialized under the same namespace and element
    ''' rules as the other wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ativarEstoque
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As estoqueED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Like every setter here, the field is written before notification, and the event
                ' fires on each assignment, even when the same object is assigned again.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds a new PropertyChangedEventArgs on each call; handlers get the property name
            ' only, not the old or new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
