' Defines classes that XmlSerializer turns into SOAP body elements and builds back from them.
' There is a request holding one notaFiscalED, a request holding an array of estoqueED plus a
' Boolean and a notaFiscalED, a response holding one notaFiscalED, and two entity types, estoqueED
' and estoqueEntradaED. Outbound data comes from callers setting properties, which the serializer
' then reads in each element's Order. Inbound data comes from the serializer calling the same
' setters on fresh instances. Every setter stores its value and then raises PropertyChanged with
' the property's name. Value-type members are written only when a companion Specified flag is
' True.
Option Strict On
Option Explicit On


Namespace CdvNotaFiscalWS
    
    ''' <summary>
    ''' Request payload with one child element, arg0, holding a notaFiscalED. The XmlType namespace
    ''' qualifies this wrapper type, while the Unqualified form on its member writes the child
    ''' element with no namespace. DebuggerStepThrough makes the debugger step over these accessors
    ''' instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class validaFinalizar
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing. A Nothing value makes the serializer leave out the arg0 element
        ''' entirely rather than write an empty or nil one, because this member does not set
        ''' IsNullable.
        ''' </summary>
        Private arg0Field As notaFiscalED
        
        ''' <summary>
        ''' Order 0 puts arg0 first. Once any member of a type uses Order, XmlSerializer requires
        ''' every serialized member of that type to carry one, so any member added here needs an
        ''' Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As notaFiscalED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the field is assigned, so a handler that reads arg0 sees the new
                ' value. It fires on every assignment, even when the same instance is stored
                ' again, and also while the serializer fills the object during deserialization.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged. Handlers get this instance as sender and the changed
        ''' property's name in the event arguments, which is how data-bound views find the member to
        ''' refresh.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Used by every setter in this class. RaiseEvent does nothing when no handler is attached,
        ''' so setters work without subscribers. Protected access lets a derived class raise
        ''' notifications for its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response payload whose only child element is named return and carries a notaFiscalED.
    ''' Reading a reply fills it through the setter below, which also raises PropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class salvarNotaSaidaSimplificadaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As notaFiscalED
        
        ''' <summary>
        ''' The brackets escape the keyword Return so it can be a property name. The element name is
        ''' the bare name, so the XML child is written and read as return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As notaFiscalED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Passes the name without brackets, which is what reflection and data binding
                ' report for this property, so name-based listeners can match it.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request payload with three ordered parts: one arg0 element per estoqueED, an optional
    ''' Boolean arg1, and a notaFiscalED arg2. On the wire all arg0 items come first, then arg1 if
    ''' its flag allows it, then arg2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class salvarNotaSaidaSimplificada
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Nothing array and an empty array both produce no arg0 elements at all, so a receiver
        ''' cannot tell the two apart.
        ''' </summary>
        Private arg0Field() As estoqueED
        
        Private arg1Field As Boolean
        
        ''' <summary>
        ''' Controls whether arg1 is written. It defaults to False, so a newly created instance
        ''' sends no arg1 element even after arg1 has been set to True.
        ''' </summary>
        Private arg1FieldSpecified As Boolean
        
        Private arg2Field As notaFiscalED
        
        ''' <summary>
        ''' An explicit element name with no array wrapper turns the array into flat siblings. An
        ''' array of three estoqueED becomes three consecutive arg0 elements, each holding one item.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED()
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning arg1 leaves arg1Specified unchanged, so callers must set both. For example,
        ''' arg1 = True together with arg1Specified = True writes arg1 as true; with the flag left
        ''' False nothing is sent and the receiver sees the element as absent.
        ''' </summary>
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
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with arg1 by the
        ''' name pattern propertySpecified, reads it to decide whether to write arg1, and sets it to
        ''' True when an arg1 element is read back.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property arg1Specified() As Boolean
            Get
                Return Me.arg1FieldSpecified
            End Get
            Set
                Me.arg1FieldSpecified = value
                Me.RaisePropertyChanged("arg1Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places arg2 after every arg0 item and after arg1 when that is present.
        ''' Reordering these values changes the element sequence the receiver must accept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property arg2() As notaFiscalED
            Get
                Return Me.arg2Field
            End Get
            Set
                Me.arg2Field = value
                Me.RaisePropertyChanged("arg2")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Entity with 28 ordered elements, Order 0 through 27. XmlSerializer writes members inherited
    ''' from baseOrgCdvED before these. This class declares neither PropertyChanged nor
    ''' RaisePropertyChanged, so its setters rely on the inherited RaisePropertyChanged. Instances
    ''' nest through estoqueOrigem and listaFilhos, and the type also serves as the item type of the
    ''' request's arg0 array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueED
        Inherits baseOrgCdvED
        
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Written as xs:long. A Long cannot be Nothing, so the paired Specified flag is the only
        ''' way to send no value rather than 0.
        ''' </summary>
        Private codSitPecaEstoqueField As Long
        
        ''' <summary>
        ''' Same convention as every other FieldSpecified field in these classes: while it is False,
        ''' which is the default, the element is left out whatever codSitPecaEstoque holds.
        ''' </summary>
        Private codSitPecaEstoqueFieldSpecified As Boolean
        
        Private componenteEDField As componenteED
        
        ''' <summary>
        ''' A Date with no DataType override, so it is written as xs:dateTime including the time
        ''' part. An unset field holds Date.MinValue and is kept off the wire only by
        ''' dtEntradaSpecified.
        ''' </summary>
        Private dtEntradaField As Date
        
        Private dtEntradaFieldSpecified As Boolean
        
        Private estoqueEntradaField As estoqueEntradaED
        
        ''' <summary>
        ''' Holds another estoqueED, so instances can chain. XmlSerializer follows references
        ''' without tracking identity, so the graph must be acyclic: an instance reachable from
        ''' itself makes serialization fail with a circular-reference error. A shared instance is
        ''' written once for every path that reaches it.
        ''' </summary>
        Private estoqueOrigemField As estoqueED
        
        Private indAcopladoField As String
        
        Private indDesmontadoField As String
        
        Private indEstoqueInicialField As String
        
        Private indImpressaoEtiquetaField As String
        
        Private indMontadoField As String
        
        Private indNotaFiscalInativadaField As String
        
        ''' <summary>
        ''' Although Boolean, isRetorna is still gated by isRetornaSpecified, so an element written
        ''' as false and an absent element are different messages.
        ''' </summary>
        Private isRetornaField As Boolean
        
        Private isRetornaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The array is flattened into repeated listaEstoqueReservaED elements with no wrapper, in
        ''' the same way as the arg0 array in the request.
        ''' </summary>
        Private listaEstoqueReservaEDField() As estoqueReservaED
        
        ''' <summary>
        ''' Child estoqueED items make each instance a node in a tree. The serializer walks the tree
        ''' depth-first, and nesting depth is limited only by the data.
        ''' </summary>
        Private listaFilhosField() As estoqueED
        
        Private modeloAnoField As modeloAnoED
        
        Private modeloEDField As modeloED
        
        Private notaFiscalEntradaEDField As notaFiscalED
        
        Private notaFiscalSaidaEDField As notaFiscalED
        
        Private nroIntEstoqueField As Long
        
        Private nroIntEstoqueFieldSpecified As Boolean
        
        Private nroSequencialCdvField As Long
        
        Private nroSequencialCdvFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' An Integer, unlike the Long counters beside it, so it maps to xs:int and a value outside
        ''' the Int32 range fails when read.
        ''' </summary>
        Private tpTelaCadastroField As Integer
        
        Private tpTelaCadastroFieldSpecified As Boolean
        
        Private txtMensagemBaixaField As String
        
        Private txtMensagemBaixaReduzidaField As String
        
        Private txtMensagemDesmonteField As String
        
        Private txtObsField As String
        
        Private veiculoEDField As veiculoED
        
        ''' <summary>
        ''' Nothing leaves the element out, while a zero-length string still writes an empty
        ''' element. Strings need no Specified flag because Nothing already means absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                ' RaisePropertyChanged is not declared in this class, so this call resolves to the
                ' member inherited from baseOrgCdvED; every setter here depends on it.
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codSitPecaEstoque() As Long
            Get
                Return Me.codSitPecaEstoqueField
            End Get
            Set
                Me.codSitPecaEstoqueField = value
                Me.RaisePropertyChanged("codSitPecaEstoque")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting the flag raises its own notification, separate from the one for
        ''' codSitPecaEstoque. A caller that sets both the value and its flag produces two
        ''' PropertyChanged events.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSitPecaEstoqueSpecified() As Boolean
            Get
                Return Me.codSitPecaEstoqueFieldSpecified
            End Get
            Set
                Me.codSitPecaEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("codSitPecaEstoqueSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property componenteED() As componenteED
            Get
                Return Me.componenteEDField
            End Get
            Set
                Me.componenteEDField = value
                Me.RaisePropertyChanged("componenteED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places dtEntrada between componenteED and estoqueEntrada. Any member inserted
        ''' here must shift the later Order values to keep the sequence the peer expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dtEntrada() As Date
            Get
                Return Me.dtEntradaField
            End Get
            Set
                Me.dtEntradaField = value
                Me.RaisePropertyChanged("dtEntrada")
            End Set
        End Property
        
        ''' <summary>
        ''' Set to True by the serializer whenever a dtEntrada element is read. After a read,
        ''' checking this flag tells whether dtEntrada holds a real date or Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEntradaSpecified() As Boolean
            Get
                Return Me.dtEntradaFieldSpecified
            End Get
            Set
                Me.dtEntradaFieldSpecified = value
                Me.RaisePropertyChanged("dtEntradaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property estoqueEntrada() As estoqueEntradaED
            Get
                Return Me.estoqueEntradaField
            End Get
            Set
                Me.estoqueEntradaField = value
                Me.RaisePropertyChanged("estoqueEntrada")
            End Set
        End Property
        
        ''' <summary>
        ''' The nested estoqueOrigem element uses the same attributes as its parent, so its own
        ''' children are also unqualified and ordered 0 through 27, recursively.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property estoqueOrigem() As estoqueED
            Get
                Return Me.estoqueOrigemField
            End Get
            Set
                Me.estoqueOrigemField = value
                Me.RaisePropertyChanged("estoqueOrigem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indAcoplado() As String
            Get
                Return Me.indAcopladoField
            End Get
            Set
                Me.indAcopladoField = value
                Me.RaisePropertyChanged("indAcoplado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indDesmontado() As String
            Get
                Return Me.indDesmontadoField
            End Get
            Set
                Me.indDesmontadoField = value
                Me.RaisePropertyChanged("indDesmontado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indEstoqueInicial() As String
            Get
                Return Me.indEstoqueInicialField
            End Get
            Set
                Me.indEstoqueInicialField = value
                Me.RaisePropertyChanged("indEstoqueInicial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indImpressaoEtiqueta() As String
            Get
                Return Me.indImpressaoEtiquetaField
            End Get
            Set
                Me.indImpressaoEtiquetaField = value
                Me.RaisePropertyChanged("indImpressaoEtiqueta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indMontado() As String
            Get
                Return Me.indMontadoField
            End Get
            Set
                Me.indMontadoField = value
                Me.RaisePropertyChanged("indMontado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indNotaFiscalInativada() As String
            Get
                Return Me.indNotaFiscalInativadaField
            End Get
            Set
                Me.indNotaFiscalInativadaField = value
                Me.RaisePropertyChanged("indNotaFiscalInativada")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12 places isRetorna after the ind string indicators and before the two arrays.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property isRetorna() As Boolean
            Get
                Return Me.isRetornaField
            End Get
            Set
                Me.isRetornaField = value
                Me.RaisePropertyChanged("isRetorna")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isRetornaSpecified() As Boolean
            Get
                Return Me.isRetornaFieldSpecified
            End Get
            Set
                Me.isRetornaFieldSpecified = value
                Me.RaisePropertyChanged("isRetornaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable True writes a Nothing entry inside the array as an element marked xsi:nil, so
        ''' array positions are kept. A Nothing array still writes no elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaEstoqueReservaED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=13)>  _
        Public Property listaEstoqueReservaED() As estoqueReservaED()
            Get
                Return Me.listaEstoqueReservaEDField
            End Get
            Set
                Me.listaEstoqueReservaEDField = value
                Me.RaisePropertyChanged("listaEstoqueReservaED")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same nil handling, so a listaFilhos array of a, Nothing, b sends three
        ''' listaFilhos elements with the middle one nil. Each non-nil child brings along its own
        ''' listaFilhos, recursively.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=14)>  _
        Public Property listaFilhos() As estoqueED()
            Get
                Return Me.listaFilhosField
            End Get
            Set
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property modeloAno() As modeloAnoED
            Get
                Return Me.modeloAnoField
            End Get
            Set
                Me.modeloAnoField = value
                Me.RaisePropertyChanged("modeloAno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property modeloED() As modeloED
            Get
                Return Me.modeloEDField
            End Get
            Set
                Me.modeloEDField = value
                Me.RaisePropertyChanged("modeloED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property notaFiscalEntradaED() As notaFiscalED
            Get
                Return Me.notaFiscalEntradaEDField
            End Get
            Set
                Me.notaFiscalEntradaEDField = value
                Me.RaisePropertyChanged("notaFiscalEntradaED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property notaFiscalSaidaED() As notaFiscalED
            Get
                Return Me.notaFiscalSaidaEDField
            End Get
            Set
                Me.notaFiscalSaidaEDField = value
                Me.RaisePropertyChanged("notaFiscalSaidaED")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long key gated by nroIntEstoqueSpecified. A caller that sets 42 but leaves the flag
        ''' False sends no nroIntEstoque element, and the receiver sees no key rather than 42.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroIntEstoque() As Long
            Get
                Return Me.nroIntEstoqueField
            End Get
            Set
                Me.nroIntEstoqueField = value
                Me.RaisePropertyChanged("nroIntEstoque")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set together with nroIntEstoque whenever the instance is sent; reading XML sets
        ''' it to True when the element is present.
        ''' </summary>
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
        ''' Written only when nroSequencialCdvSpecified is True. When read, a present element sets
        ''' both this value and that flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xs:int, and only when tpTelaCadastroSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property tpTelaCadastro() As Integer
            Get
                Return Me.tpTelaCadastroField
            End Get
            Set
                Me.tpTelaCadastroField = value
                Me.RaisePropertyChanged("tpTelaCadastro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpTelaCadastroSpecified() As Boolean
            Get
                Return Me.tpTelaCadastroFieldSpecified
            End Get
            Set
                Me.tpTelaCadastroFieldSpecified = value
                Me.RaisePropertyChanged("tpTelaCadastroSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property txtMensagemBaixa() As String
            Get
                Return Me.txtMensagemBaixaField
            End Get
            Set
                Me.txtMensagemBaixaField = value
                Me.RaisePropertyChanged("txtMensagemBaixa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property txtMensagemBaixaReduzida() As String
            Get
                Return Me.txtMensagemBaixaReduzidaField
            End Get
            Set
                Me.txtMensagemBaixaReduzidaField = value
                Me.RaisePropertyChanged("txtMensagemBaixaReduzida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property txtMensagemDesmonte() As String
            Get
                Return Me.txtMensagemDesmonteField
            End Get
            Set
                Me.txtMensagemDesmonteField = value
                Me.RaisePropertyChanged("txtMensagemDesmonte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element, at Order 27. A member added after it needs Order 28, or a value that
        ''' keeps it in sequence, to avoid breaking the contract.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property veiculoED() As veiculoED
            Get
                Return Me.veiculoEDField
            End Get
            Set
                Me.veiculoEDField = value
                Me.RaisePropertyChanged("veiculoED")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Entity with 20 ordered elements, Order 0 through 19, that shares baseOrgCdvED and its
    ''' inherited RaisePropertyChanged with estoqueED. It nests through estoqueEntradaOrigem and
    ''' listaFilhos just as estoqueED does. estoqueED refers to it through estoqueEntrada, so a
    ''' serialized estoqueED can contain a whole estoqueEntradaED tree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueEntradaED
        Inherits baseOrgCdvED
        
        Private codCredenciadoField As String
        
        Private codSitPecaEstoqueField As Long
        
        Private codSitPecaEstoqueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Several members mirror estoqueED under different element names: componente versus
        ''' componenteED, modelo versus modeloED, and veiculo versus veiculoED. Code that copies
        ''' between the two types must map names rather than assume they match.
        ''' </summary>
        Private componenteField As componenteED
        
        Private dthInclusaoField As Date
        
        Private dthInclusaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds another estoqueEntradaED, so the same acyclic rule applies: a chain leading back
        ''' to this instance cannot be serialized.
        ''' </summary>
        Private estoqueEntradaOrigemField As estoqueEntradaED
        
        Private indAcopladaField As String
        
        Private indAtualizaPaiField As String
        
        Private indNotaFiscalInativadaField As String
        
        ''' <summary>
        ''' Uses the same element name, listaFilhos, as estoqueED but holds estoqueEntradaED items.
        ''' The enclosing type alone decides which class the serializer creates for each element
        ''' read.
        ''' </summary>
        Private listaFilhosField() As estoqueEntradaED
        
        Private modeloField As modeloED
        
        Private modeloAnoField As modeloAnoED
        
        Private notaFiscalEntradaField As notaFiscalED
        
        Private nroGrupoComponenteField As Long
        
        Private nroGrupoComponenteFieldSpecified As Boolean
        
        Private nroIntEstoqueEntradaField As Long
        
        Private nroIntEstoqueEntradaFieldSpecified As Boolean
        
        ''' <summary>
        ''' A quantity written as xs:long and gated by qtdInformadaSpecified.
        ''' </summary>
        Private qtdInformadaField As Long
        
        Private qtdInformadaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Independent of qtdInformada, with its own flag. Setting one quantity and its flag leaves
        ''' the other quantity's element out.
        ''' </summary>
        Private qtdSaidaField As Long
        
        Private qtdSaidaFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private tpTelaCadastroField As Integer
        
        Private tpTelaCadastroFieldSpecified As Boolean
        
        Private txtObsField As String
        
        Private veiculoField As veiculoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        ''' <summary>
        ''' Same element name and type as in estoqueED, at the same Order of 1, so this value
        ''' carries over between the two types without renaming.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codSitPecaEstoque() As Long
            Get
                Return Me.codSitPecaEstoqueField
            End Get
            Set
                Me.codSitPecaEstoqueField = value
                Me.RaisePropertyChanged("codSitPecaEstoque")
            End Set
        End Property
        
        ''' <summary>
        ''' Same Specified rule as the other value types: it defaults to False, which keeps
        ''' codSitPecaEstoque off the wire until set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSitPecaEstoqueSpecified() As Boolean
            Get
                Return Me.codSitPecaEstoqueFieldSpecified
            End Get
            Set
                Me.codSitPecaEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("codSitPecaEstoqueSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property componente() As componenteED
            Get
                Return Me.componenteField
            End Get
            Set
                Me.componenteField = value
                Me.RaisePropertyChanged("componente")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xs:dateTime. It stays off the wire until dthInclusaoSpecified is True, so a
        ''' default Date.MinValue is never sent by accident.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthInclusao() As Date
            Get
                Return Me.dthInclusaoField
            End Get
            Set
                Me.dthInclusaoField = value
                Me.RaisePropertyChanged("dthInclusao")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer sets it to True when a dthInclusao element is read, which separates a
        ''' real timestamp from the default Date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInclusaoSpecified() As Boolean
            Get
                Return Me.dthInclusaoFieldSpecified
            End Get
            Set
                Me.dthInclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 places the origin link after dthInclusao. Its nested element carries a full
        ''' estoqueEntradaED with its own Order 0 through 19 children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property estoqueEntradaOrigem() As estoqueEntradaED
            Get
                Return Me.estoqueEntradaOrigemField
            End Get
            Set
                Me.estoqueEntradaOrigemField = value
                Me.RaisePropertyChanged("estoqueEntradaOrigem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAcoplada() As String
            Get
                Return Me.indAcopladaField
            End Get
            Set
                Me.indAcopladaField = value
                Me.RaisePropertyChanged("indAcoplada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indAtualizaPai() As String
            Get
                Return Me.indAtualizaPaiField
            End Get
            Set
                Me.indAtualizaPaiField = value
                Me.RaisePropertyChanged("indAtualizaPai")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indNotaFiscalInativada() As String
            Get
                Return Me.indNotaFiscalInativadaField
            End Get
            Set
                Me.indNotaFiscalInativadaField = value
                Me.RaisePropertyChanged("indNotaFiscalInativada")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable True writes Nothing entries as nil elements, keeping the array length; a
        ''' Nothing array writes no listaFilhos elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=8)>  _
        Public Property listaFilhos() As estoqueEntradaED()
            Get
                Return Me.listaFilhosField
            End Get
            Set
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property modelo() As modeloED
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property modeloAno() As modeloAnoED
            Get
                Return Me.modeloAnoField
            End Get
            Set
                Me.modeloAnoField = value
                Me.RaisePropertyChanged("modeloAno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property notaFiscalEntrada() As notaFiscalED
            Get
                Return Me.notaFiscalEntradaField
            End Get
            Set
                Me.notaFiscalEntradaField = value
                Me.RaisePropertyChanged("notaFiscalEntrada")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long grouping number gated by nroGrupoComponenteSpecified. Unlike estoqueED, this type
        ''' has no matching member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroGrupoComponente() As Long
            Get
                Return Me.nroGrupoComponenteField
            End Get
            Set
                Me.nroGrupoComponenteField = value
                Me.RaisePropertyChanged("nroGrupoComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroGrupoComponenteSpecified() As Boolean
            Get
                Return Me.nroGrupoComponenteFieldSpecified
            End Get
            Set
                Me.nroGrupoComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroGrupoComponenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long key of this type, written only when nroIntEstoqueEntradaSpecified is True; it is
        ''' separate from estoqueED's nroIntEstoque.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntEstoqueEntrada() As Long
            Get
                Return Me.nroIntEstoqueEntradaField
            End Get
            Set
                Me.nroIntEstoqueEntradaField = value
                Me.RaisePropertyChanged("nroIntEstoqueEntrada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueEntradaSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueEntradaFieldSpecified
            End Get
            Set
                Me.nroIntEstoqueEntradaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueEntradaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting qtdInformada to 5 without setting qtdInformadaSpecified sends no quantity, so
        ''' both must be assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property qtdInformada() As Long
            Get
                Return Me.qtdInformadaField
            End Get
            Set
                Me.qtdInformadaField = value
                Me.RaisePropertyChanged("qtdInformada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdInformadaSpecified() As Boolean
            Get
                Return Me.qtdInformadaFieldSpecified
            End Get
            Set
                Me.qtdInformadaFieldSpecified = value
                Me.RaisePropertyChanged("qtdInformadaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 15 places qtdSaida right after qtdInformada, and both come before tpSituacao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property qtdSaida() As Long
            Get
                Return Me.qtdSaidaField
            End Get
            Set
                Me.qtdSaidaField = value
                Me.RaisePropertyChanged("qtdSaida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdSaidaSpecified() As Boolean
            Get
                Return Me.qtdSaidaFieldSpecified
            End Get
            Set
                Me.qtdSaidaFieldSpecified = value
                Me.RaisePropertyChanged("qtdSaidaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xs:int and gated by tpTelaCadastroSpecified, with the same meaning of
        ''' omission as in estoqueED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tpTelaCadastro() As Integer
            Get
                Return Me.tpTelaCadastroField
            End Get
            Set
                Me.tpTelaCadastroField = value
                Me.RaisePropertyChanged("tpTelaCadastro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpTelaCadastroSpecified() As Boolean
            Get
                Return Me.tpTelaCadastroFieldSpecified
            End Get
            Set
                Me.tpTelaCadastroFieldSpecified = value
                Me.RaisePropertyChanged("tpTelaCadastroSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        ''' <summary>
        ''' The final element, at Order 19. Its setter, like every setter here, raises
        ''' PropertyChanged through the inherited RaisePropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property veiculo() As veiculoED
            Get
                Return Me.veiculoField
            End Get
            Set
                Me.veiculoField = value
                Me.RaisePropertyChanged("veiculo")
            End Set
        End Property
    End Class
    
End Namespace
