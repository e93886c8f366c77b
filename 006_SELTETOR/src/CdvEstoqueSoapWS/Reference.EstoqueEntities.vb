' Defines two XML data classes, componenteED and estoqueED, that carry component and stock records
' through XmlSerializer, with estoqueED holding a componenteED and both nesting copies of
' themselves. Each value lives in a private backing field. Every public property returns that
' field and, on set, stores the new value and then passes its own property name to
' RaisePropertyChanged inherited from appED. Elements are written in the order given by each
' property's Order index, and value-type members go out only when their paired Specified flag is
' True, so callers must set the value and the flag together. Because the classes refer to their
' own type, an object graph sent this way must be a tree: XmlSerializer rejects a circular
' reference.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace CdvEstoqueSoapWS
    
    ''' <summary>
    ''' Holds one component record that can form a tree. componenteED1 holds one nested component,
    ''' listaFilhos holds children, and listaComponenteExcludentes holds other full components,
    ''' while pecaED and tipoVeiculoED link to related records. XmlType puts the type in the
    ''' service's namespace, and the Unqualified form on each member writes its child elements
    ''' without a namespace. DebuggerStepThrough makes the debugger skip the many accessors.
    ''' Serializable lets formatter-based serialization copy all private fields, including the
    ''' Specified flags that XML output ignores.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.SerializableAttribute()>  _
    Public Class componenteED
        Inherits appED
        
        ''' <summary>
        ''' Backing field for a single nested component of the same type. It must not point back to
        ''' this object or an ancestor, or serializing the graph fails as a circular reference.
        ''' </summary>
        Private componenteED1Field As componenteED
        
        ''' <summary>
        ''' The ind* values are kept as strings, so the service's text codes pass through unchanged.
        ''' A Nothing value makes the serializer leave the element out instead of writing an empty
        ''' one.
        ''' </summary>
        Private indComponentePrincipalField As String
        
        Private indDesmonteObrigatorioField As String
        
        Private indDiscriminaComponenteField As String
        
        Private indExcludenteField As String
        
        Private indExigeRTField As String
        
        Private indMonitoriaField As String
        
        Private indPrazoInclusaoField As String
        
        Private indRespeitaBloqueioField As String
        
        ''' <summary>
        ''' Each entry is a complete componenteED with its own lists, so a long exclusion list can
        ''' enlarge the payload a lot. Entries are separate objects, not references back into the
        ''' tree.
        ''' </summary>
        Private listaComponenteExcludentesField() As componenteED
        
        Private listaFilhosField() As componenteED
        
        ''' <summary>
        ''' Nullable entries let the list hold gaps. Each Nothing survives a round trip because the
        ''' matching property is marked IsNullable.
        ''' </summary>
        Private listaIdExcludenteField() As System.Nullable(Of Long)
        
        Private nomeComponenteField As String
        
        Private nomeReduzidoField As String
        
        ''' <summary>
        ''' Because Long has no null state, an unset agrupador reads as 0. Only the flag declared
        ''' next tells a real 0 apart from a missing value.
        ''' </summary>
        Private nroAgrupadorComponenteField As Long
        
        ''' <summary>
        ''' The serializer sets this to True when the nroAgrupadorComponente element is read. A new
        ''' object starts with False, so nothing is sent until a caller sets it.
        ''' </summary>
        Private nroAgrupadorComponenteFieldSpecified As Boolean
        
        Private nroIntComponenteField As Long
        
        Private nroIntComponenteFieldSpecified As Boolean
        
        Private nroOrdenacaoComponenteField As Long
        
        Private nroOrdenacaoComponenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference to a related record. When it is Nothing, the pecaED element is omitted on
        ''' output, and it stays Nothing when the element is absent on input.
        ''' </summary>
        Private pecaEDField As pecaED
        
        ''' <summary>
        ''' Unlike the Long members, this Boolean has no Specified partner, so it is always written.
        ''' </summary>
        Private permitePecasLiberadasManualField As Boolean
        
        ''' <summary>
        ''' Upper quantity value. Like the other Long members it is only written when its Specified
        ''' flag below is True.
        ''' </summary>
        Private qtdMaxPermitidaField As Long
        
        Private qtdMaxPermitidaFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference to a related record. A Nothing value omits the element, just as for
        ''' pecaEDField.
        ''' </summary>
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' The property is named componenteED1, but the explicit element name makes the XML tag
        ''' read componenteED. Code uses the property name and the wire uses the tag name. Order 0
        ''' makes this the first element of the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("componenteED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property componenteED1() As componenteED
            Get
                Return Me.componenteED1Field
            End Get
            Set
                Me.componenteED1Field = value
                ' The string passed is the property's name as a literal, so renaming the property
                ' without changing this text leaves the two out of step.
                Me.RaisePropertyChanged("componenteED1")
            End Set
        End Property
        
        ''' <summary>
        ''' Order fixes the element's position in the sequence, and this member comes second. Once
        ''' any member uses Order, XmlSerializer requires every serialized member of the type to
        ''' carry one, so a new property needs its own index.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indComponentePrincipal() As String
            Get
                Return Me.indComponentePrincipalField
            End Get
            Set
                Me.indComponentePrincipalField = value
                Me.RaisePropertyChanged("indComponentePrincipal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indDesmonteObrigatorio() As String
            Get
                Return Me.indDesmonteObrigatorioField
            End Get
            Set
                Me.indDesmonteObrigatorioField = value
                Me.RaisePropertyChanged("indDesmonteObrigatorio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indDiscriminaComponente() As String
            Get
                Return Me.indDiscriminaComponenteField
            End Get
            Set
                Me.indDiscriminaComponenteField = value
                Me.RaisePropertyChanged("indDiscriminaComponente")
            End Set
        End Property
        
        ''' <summary>
        ''' indExcludente travels as a code string, separate from the two exclusion lists below.
        ''' Nothing here ties its value to whether those lists are filled.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indExcludente() As String
            Get
                Return Me.indExcludenteField
            End Get
            Set
                Me.indExcludenteField = value
                Me.RaisePropertyChanged("indExcludente")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an element only when not Nothing. An empty string is still written, as an
        ''' empty element, so empty and Nothing differ on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indExigeRT() As String
            Get
                Return Me.indExigeRTField
            End Get
            Set
                Me.indExigeRTField = value
                Me.RaisePropertyChanged("indExigeRT")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indMonitoria() As String
            Get
                Return Me.indMonitoriaField
            End Get
            Set
                Me.indMonitoriaField = value
                Me.RaisePropertyChanged("indMonitoria")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indPrazoInclusao() As String
            Get
                Return Me.indPrazoInclusaoField
            End Get
            Set
                Me.indPrazoInclusaoField = value
                Me.RaisePropertyChanged("indPrazoInclusao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indRespeitaBloqueio() As String
            Get
                Return Me.indRespeitaBloqueioField
            End Get
            Set
                Me.indRespeitaBloqueioField = value
                Me.RaisePropertyChanged("indRespeitaBloqueio")
            End Set
        End Property
        
        ''' <summary>
        ''' Without a wrapper element, each array entry appears as a sibling
        ''' listaComponenteExcludentes element. IsNullable makes a Nothing entry come out as an
        ''' xsi:nil element instead of being skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaComponenteExcludentes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property listaComponenteExcludentes() As componenteED()
            Get
                Return Me.listaComponenteExcludentesField
            End Get
            Set
                Me.listaComponenteExcludentesField = value
                Me.RaisePropertyChanged("listaComponenteExcludentes")
            End Set
        End Property
        
        ''' <summary>
        ''' The children are componenteED too, and each can carry its own listaFilhos, so the XML
        ''' nests as deep as the tree. Example: a root with two children, one of which has three
        ''' children, gives two listaFilhos elements with three more inside the first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property listaFilhos() As componenteED()
            Get
                Return Me.listaFilhosField
            End Get
            Set
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: the array {7, Nothing, 9} is written as three listaIdExcludente elements with
        ''' the middle one marked nil. It is read back as the same three entries in the same order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaIdExcludente", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property listaIdExcludente() As System.Nullable(Of Long)()
            Get
                Return Me.listaIdExcludenteField
            End Get
            Set
                Me.listaIdExcludenteField = value
                Me.RaisePropertyChanged("listaIdExcludente")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string elements; a Nothing name is omitted and comes back as Nothing after a round
        ''' trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nomeComponente() As String
            Get
                Return Me.nomeComponenteField
            End Get
            Set
                Me.nomeComponenteField = value
                Me.RaisePropertyChanged("nomeComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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
        ''' Assigning this property does not touch nroAgrupadorComponenteSpecified. A value set
        ''' without also setting that flag to True is silently left out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroAgrupadorComponente() As Long
            Get
                Return Me.nroAgrupadorComponenteField
            End Get
            Set
                Me.nroAgrupadorComponenteField = value
                Me.RaisePropertyChanged("nroAgrupadorComponente")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with its value
        ''' by the name pattern member plus Specified, so renaming either half breaks the pairing
        ''' without any error.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroAgrupadorComponenteSpecified() As Boolean
            Get
                Return Me.nroAgrupadorComponenteFieldSpecified
            End Get
            Set
                Me.nroAgrupadorComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroAgrupadorComponenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting nroIntComponente = 42 and serializing writes no nroIntComponente
        ''' element. It appears as 42 only after nroIntComponenteSpecified is also set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntComponente() As Long
            Get
                Return Me.nroIntComponenteField
            End Get
            Set
                Me.nroIntComponenteField = value
                Me.RaisePropertyChanged("nroIntComponente")
            End Set
        End Property
        
        ''' <summary>
        ''' On input the serializer sets this to True only when it reads the element. If the element
        ''' is absent, the value stays 0 with this flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntComponenteSpecified() As Boolean
            Get
                Return Me.nroIntComponenteFieldSpecified
            End Get
            Set
                Me.nroIntComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComponenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Ordering value sent as element 16. It follows the same value-plus-flag rule as the two
        ''' Long members before it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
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
        ''' Order 17 places this nested record after the three Long members. A Nothing value omits
        ''' it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property pecaED() As pecaED
            Get
                Return Me.pecaEDField
            End Get
            Set
                Me.pecaEDField = value
                Me.RaisePropertyChanged("pecaED")
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, with false when never set. A receiver therefore cannot tell an unset
        ''' value from an explicit False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property permitePecasLiberadasManual() As Boolean
            Get
                Return Me.permitePecasLiberadasManualField
            End Get
            Set
                Me.permitePecasLiberadasManualField = value
                Me.RaisePropertyChanged("permitePecasLiberadasManual")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: qtdMaxPermitida = 5 with qtdMaxPermitidaSpecified False sends no
        ''' qtdMaxPermitida element at all. The same object with the flag True sends it as 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property qtdMaxPermitida() As Long
            Get
                Return Me.qtdMaxPermitidaField
            End Get
            Set
                Me.qtdMaxPermitidaField = value
                Me.RaisePropertyChanged("qtdMaxPermitida")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other flags, it is raised through RaisePropertyChanged under its own name,
        ''' separately from the value it guards.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMaxPermitidaSpecified() As Boolean
            Get
                Return Me.qtdMaxPermitidaFieldSpecified
            End Get
            Set
                Me.qtdMaxPermitidaFieldSpecified = value
                Me.RaisePropertyChanged("qtdMaxPermitidaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Highest Order index in this type (21). A member added after it would take 22, or the
        ''' existing indexes must be renumbered.
        ''' </summary>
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
    End Class
    
    ''' <summary>
    ''' Holds one stock record. It links a component, a credenciadoPatioED, model and model-year
    ''' records, a vehicle, three notaFiscalED records, an entry record, an origin stock record and
    ''' child stock records. XmlInclude registers estoquePesqED with the serializer, so an instance
    ''' of it placed in a property typed estoqueED is written with an xsi:type marker and read back
    ''' as that type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlInclude(GetType(estoquePesqED))>  _
    Public Class estoqueED
        Inherits appED
        
        ''' <summary>
        ''' String code; Nothing omits the element, and it is the first element written (Order 0).
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Stored as a Long, so 0 is both a possible code and the unset default. The Specified flag
        ''' next to it settles which one is meant.
        ''' </summary>
        Private codSitPecaEstoqueField As Long
        
        Private codSitPecaEstoqueFieldSpecified As Boolean
        
        ''' <summary>
        ''' The component this stock entry refers to. It carries the whole componenteED tree with it
        ''' when serialized.
        ''' </summary>
        Private componenteEDField As componenteED
        
        Private credenciadoPatioEDField As credenciadoPatioED
        
        ''' <summary>
        ''' An unset Date holds the type's minimum value rather than Nothing. dtEntradaSpecified
        ''' decides whether that value is sent.
        ''' </summary>
        Private dtEntradaField As Date
        
        Private dtEntradaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date and time value guarded by dthRecondFieldSpecified, kept apart from the string
        ''' indRecondField below.
        ''' </summary>
        Private dthRecondField As Date
        
        Private dthRecondFieldSpecified As Boolean
        
        ''' <summary>
        ''' Guarded by its own Specified flag and independent of tpValidacaoRTField. The code does
        ''' not require either to be set when the other is.
        ''' </summary>
        Private dthValidacaoRTField As Date
        
        Private dthValidacaoRTFieldSpecified As Boolean
        
        Private estoqueEntradaField As estoqueEntradaED
        
        ''' <summary>
        ''' Same type as the enclosing class, so one stock record can carry another whole record. It
        ''' must not lead back to this object through origins or children, or serialization fails
        ''' with a circular reference.
        ''' </summary>
        Private estoqueOrigemField As estoqueED
        
        Private indAcopladoField As String
        
        Private indDesmontadoField As String
        
        Private indEstoqueInicialField As String
        
        Private indEstrangeiroField As String
        
        Private indImpressaoEtiquetaField As String
        
        Private indMontadoField As String
        
        Private indNotaFiscalInativadaField As String
        
        ''' <summary>
        ''' Stays an indicator string like the other ind* fields. It is only written when not
        ''' Nothing.
        ''' </summary>
        Private indPendenteValidacaoCalmetecField As String
        
        Private indRecondField As String
        
        Private indReservadoField As String
        
        ''' <summary>
        ''' Unlike permitePecasLiberadasManual in componenteED, this Boolean has a Specified
        ''' partner, so an unset value can be left off the wire.
        ''' </summary>
        Private isRetornaField As Boolean
        
        Private isRetornaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Child stock records of the same type. Each can hold further children and its own origin
        ''' record.
        ''' </summary>
        Private listaFilhosField() As estoqueED
        
        Private modeloAnoField As modeloAnoED
        
        Private modeloEDField As modeloED
        
        ''' <summary>
        ''' The three notaFiscalED fields share one type but are written as three separate elements.
        ''' If one object is assigned to two of them, it is written twice and read back as two
        ''' distinct objects.
        ''' </summary>
        Private notaFiscalEntradaEDField As notaFiscalED
        
        Private notaFiscalRetornoEDField As notaFiscalED
        
        Private notaFiscalSaidaEDField As notaFiscalED
        
        ''' <summary>
        ''' Long value with the usual Specified partner. It reads as 0 until set.
        ''' </summary>
        Private nroIntEstoqueField As Long
        
        Private nroIntEstoqueFieldSpecified As Boolean
        
        Private nroRgRTField As String
        
        ''' <summary>
        ''' A sequence number that follows the value-plus-flag rule. Without
        ''' nroSequencialCdvFieldSpecified set to True it is not written.
        ''' </summary>
        Private nroSequencialCdvField As Long
        
        Private nroSequencialCdvFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent as a string like the indicator fields; a Nothing value omits it.
        ''' </summary>
        Private pesquisaExataPecaField As String
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' The only Integer member here; the numeric members in both classes are otherwise Long. It
        ''' still needs its Specified flag to be written.
        ''' </summary>
        Private tpTelaCadastroField As Integer
        
        Private tpTelaCadastroFieldSpecified As Boolean
        
        Private tpValidacaoRTField As String
        
        ''' <summary>
        ''' Free-text members. Each is sent as-is when not Nothing, with no length check in this
        ''' class.
        ''' </summary>
        Private txtMensagemBaixaField As String
        
        Private txtMensagemBaixaReduzidaField As String
        
        Private txtMensagemDesmonteField As String
        
        Private txtMontagemField As String
        
        Private txtObsField As String
        
        Private veiculoEDField As veiculoED
        
        ''' <summary>
        ''' First element of estoqueED (Order 0). Members inherited from appED are not covered by
        ''' these Order indexes.
        ''' </summary>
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
        ''' Element 1. Assigning it does not set codSitPecaEstoqueSpecified, so both must be
        ''' assigned for the code to reach the receiver.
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
        ''' Read back as True only when codSitPecaEstoque was present in the incoming XML.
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
        
        ''' <summary>
        ''' The property shares its name with its type componenteED. The element is written as
        ''' componenteED without needing an explicit name.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property credenciadoPatioED() As credenciadoPatioED
            Get
                Return Me.credenciadoPatioEDField
            End Get
            Set
                Me.credenciadoPatioEDField = value
                Me.RaisePropertyChanged("credenciadoPatioED")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: assigning a value here while leaving dtEntradaSpecified False sends no
        ''' dtEntrada element. Reading that XML back leaves the minimum Date value and the flag
        ''' False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtEntrada() As Date
            Get
                Return Me.dtEntradaField
            End Get
            Set
                Me.dtEntradaField = value
                Me.RaisePropertyChanged("dtEntrada")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Same pattern as dtEntrada: the time reaches the XML only together with
        ''' dthRecondSpecified True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthRecond() As Date
            Get
                Return Me.dthRecondField
            End Get
            Set
                Me.dthRecondField = value
                Me.RaisePropertyChanged("dthRecond")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthRecondSpecified() As Boolean
            Get
                Return Me.dthRecondFieldSpecified
            End Get
            Set
                Me.dthRecondFieldSpecified = value
                Me.RaisePropertyChanged("dthRecondSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A date and time whose presence on the wire depends only on dthValidacaoRTSpecified, not
        ''' on the value of tpValidacaoRT.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthValidacaoRT() As Date
            Get
                Return Me.dthValidacaoRTField
            End Get
            Set
                Me.dthValidacaoRTField = value
                Me.RaisePropertyChanged("dthValidacaoRT")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthValidacaoRTSpecified() As Boolean
            Get
                Return Me.dthValidacaoRTFieldSpecified
            End Get
            Set
                Me.dthValidacaoRTFieldSpecified = value
                Me.RaisePropertyChanged("dthValidacaoRTSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested entry record (Order 7). A Nothing value omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        ''' Assigning Me, or any ancestor, here makes the object graph circular, and serialization
        ''' then fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property estoqueOrigem() As estoqueED
            Get
                Return Me.estoqueOrigemField
            End Get
            Set
                Me.estoqueOrigemField = value
                Me.RaisePropertyChanged("estoqueOrigem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indAcoplado() As String
            Get
                Return Me.indAcopladoField
            End Get
            Set
                Me.indAcopladoField = value
                Me.RaisePropertyChanged("indAcoplado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indDesmontado() As String
            Get
                Return Me.indDesmontadoField
            End Get
            Set
                Me.indDesmontadoField = value
                Me.RaisePropertyChanged("indDesmontado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indEstoqueInicial() As String
            Get
                Return Me.indEstoqueInicialField
            End Get
            Set
                Me.indEstoqueInicialField = value
                Me.RaisePropertyChanged("indEstoqueInicial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indEstrangeiro() As String
            Get
                Return Me.indEstrangeiroField
            End Get
            Set
                Me.indEstrangeiroField = value
                Me.RaisePropertyChanged("indEstrangeiro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indImpressaoEtiqueta() As String
            Get
                Return Me.indImpressaoEtiquetaField
            End Get
            Set
                Me.indImpressaoEtiquetaField = value
                Me.RaisePropertyChanged("indImpressaoEtiqueta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property indMontado() As String
            Get
                Return Me.indMontadoField
            End Get
            Set
                Me.indMontadoField = value
                Me.RaisePropertyChanged("indMontado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property indNotaFiscalInativada() As String
            Get
                Return Me.indNotaFiscalInativadaField
            End Get
            Set
                Me.indNotaFiscalInativadaField = value
                Me.RaisePropertyChanged("indNotaFiscalInativada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property indPendenteValidacaoCalmetec() As String
            Get
                Return Me.indPendenteValidacaoCalmetecField
            End Get
            Set
                Me.indPendenteValidacaoCalmetecField = value
                Me.RaisePropertyChanged("indPendenteValidacaoCalmetec")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property indRecond() As String
            Get
                Return Me.indRecondField
            End Get
            Set
                Me.indRecondField = value
                Me.RaisePropertyChanged("indRecond")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property indReservado() As String
            Get
                Return Me.indReservadoField
            End Get
            Set
                Me.indReservadoField = value
                Me.RaisePropertyChanged("indReservado")
            End Set
        End Property
        
        ''' <summary>
        ''' The Boolean is sent as true or false only when isRetornaSpecified is True. Otherwise the
        ''' element is absent and reads back as False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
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
        ''' IsNullable makes a Nothing child come out as an xsi:nil listaFilhos element, so the
        ''' child count and positions survive a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=20)>  _
        Public Property listaFilhos() As estoqueED()
            Get
                Return Me.listaFilhosField
            End Get
            Set
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is modeloAno even though the backing field lacks the ED suffix used by
        ''' the neighbouring properties.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property modeloAno() As modeloAnoED
            Get
                Return Me.modeloAnoField
            End Get
            Set
                Me.modeloAnoField = value
                Me.RaisePropertyChanged("modeloAno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property modeloED() As modeloED
            Get
                Return Me.modeloEDField
            End Get
            Set
                Me.modeloEDField = value
                Me.RaisePropertyChanged("modeloED")
            End Set
        End Property
        
        ''' <summary>
        ''' Entry invoice record. It is kept apart from the return and exit records below, each in
        ''' its own element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property notaFiscalEntradaED() As notaFiscalED
            Get
                Return Me.notaFiscalEntradaEDField
            End Get
            Set
                Me.notaFiscalEntradaEDField = value
                Me.RaisePropertyChanged("notaFiscalEntradaED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property notaFiscalRetornoED() As notaFiscalED
            Get
                Return Me.notaFiscalRetornoEDField
            End Get
            Set
                Me.notaFiscalRetornoEDField = value
                Me.RaisePropertyChanged("notaFiscalRetornoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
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
        ''' Order 26. Sent only together with nroIntEstoqueSpecified True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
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
        ''' This flag and its value are raised separately, so a listener may see the value change
        ''' before the flag does.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroRgRT() As String
            Get
                Return Me.nroRgRTField
            End Get
            Set
                Me.nroRgRTField = value
                Me.RaisePropertyChanged("nroRgRT")
            End Set
        End Property
        
        ''' <summary>
        ''' A value of 0 with nroSequencialCdvSpecified True is sent as an explicit 0. With the flag
        ''' False, nothing is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property pesquisaExataPeca() As String
            Get
                Return Me.pesquisaExataPecaField
            End Get
            Set
                Me.pesquisaExataPecaField = value
                Me.RaisePropertyChanged("pesquisaExataPeca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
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
        ''' Example: tpTelaCadastro = 3 reaches the XML only if tpTelaCadastroSpecified is True. Its
        ''' range is that of a 32-bit Integer, smaller than the Long members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property tpValidacaoRT() As String
            Get
                Return Me.tpValidacaoRTField
            End Get
            Set
                Me.tpValidacaoRTField = value
                Me.RaisePropertyChanged("tpValidacaoRT")
            End Set
        End Property
        
        ''' <summary>
        ''' Long and short forms of the same message travel as two independent strings, and neither
        ''' is derived from the other here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property txtMensagemBaixa() As String
            Get
                Return Me.txtMensagemBaixaField
            End Get
            Set
                Me.txtMensagemBaixaField = value
                Me.RaisePropertyChanged("txtMensagemBaixa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property txtMensagemBaixaReduzida() As String
            Get
                Return Me.txtMensagemBaixaReduzidaField
            End Get
            Set
                Me.txtMensagemBaixaReduzidaField = value
                Me.RaisePropertyChanged("txtMensagemBaixaReduzida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property txtMensagemDesmonte() As String
            Get
                Return Me.txtMensagemDesmonteField
            End Get
            Set
                Me.txtMensagemDesmonteField = value
                Me.RaisePropertyChanged("txtMensagemDesmonte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property txtMontagem() As String
            Get
                Return Me.txtMontagemField
            End Get
            Set
                Me.txtMontagemField = value
                Me.RaisePropertyChanged("txtMontagem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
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
        ''' Highest Order index in estoqueED (38). A new element appended to this type needs 39.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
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
    
End Namespace
