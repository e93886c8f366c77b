' Defines data classes that XmlSerializer maps to and from XML elements, all in the one namespace
' set by XmlType. Each class exposes its data as properties whose XmlElement Order fixes the
' element sequence. Each setter stores the value and then raises PropertyChanged through the
' class's own RaisePropertyChanged helper. Value-type members that may be absent carry a companion
' Specified Boolean: the serializer reads it to decide whether to write the element and sets it
' when it reads one, so callers must set both. teltalixED holds shared control fields, a
' polymorphic lista array and a sessionED reference, and dominioED extends it and reuses its
' notification. The other classes are thin wrappers: three hold a veiculoED under arg0, two hold a
' result under return, two carry no data, and ordem and propriedadesLista carry sort entries and
' two integers.
Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace CdvVeiculoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(dominioED))>  _
    Partial Public Class teltalixED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each optional value-type element is stored as a value field plus a companion Boolean
        ''' flag, and the value alone never decides whether the element is written. Date fields
        ''' start at Date.MinValue, so a date left unset, or missing from received XML, still holds
        ''' that minimum rather than any marker.
        ''' </summary>
        Private ctrDthAltField As Date
        
        ''' <summary>
        ''' Starts False, so setting ctrDthAlt alone is not enough: with a date assigned and this
        ''' flag still False, the serialized object has no ctrDthAlt element at all and the
        ''' receiving side never sees the date.
        ''' </summary>
        Private ctrDthAltFieldSpecified As Boolean
        
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three string fields have no companion flag: the serializer omits the element when
        ''' the string is Nothing and writes it otherwise, so Nothing and an empty string produce
        ''' different XML (no element versus an empty element).
        ''' </summary>
        Private ctrNroIpAltField As String
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' The Integer fields here and below use the same value-plus-flag pattern as the dates; 0
        ''' with the flag False means the element is absent, while 0 with the flag True sends an
        ''' explicit 0.
        ''' </summary>
        Private ctrOpeAltField As Integer
        
        Private ctrOpeAltFieldSpecified As Boolean
        
        Private ctrOpeIncField As Integer
        
        Private ctrOpeIncFieldSpecified As Boolean
        
        Private ctrUsuAtuField As Integer
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Integer
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' No Specified flag, so this Boolean is written on every serialization; a fresh instance
        ''' sends false rather than leaving the element out.
        ''' </summary>
        Private indMaxLinhasField As Boolean
        
        ''' <summary>
        ''' Declared as Object, so each item is written with an xsi:type naming its runtime type.
        ''' The serializer can only handle item types it already knows for this member; an item of
        ''' any other type makes serialization fail.
        ''' </summary>
        Private listaField() As Object
        
        ''' <summary>
        ''' Long with its own flag; when the flag is False the element is dropped whatever number is
        ''' stored here.
        ''' </summary>
        Private nroRequisicaoField As Long
        
        Private nroRequisicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' UShort without a flag, so it is always written and holds 0 to 65535. Under Option Strict
        ''' a caller must convert explicitly, and CUShort(-1) throws OverflowException before the
        ''' setter ever runs.
        ''' </summary>
        Private operacaoField As UShort
        
        ''' <summary>
        ''' Reference field: Nothing means the sessionED element is left out of the output, and
        ''' received XML that lacks it leaves this Nothing after deserialization.
        ''' </summary>
        Private sessionEDField As sessionED
        
        ''' <summary>
        ''' Order fixes the element sequence in the XML independent of declaration order, and once
        ''' any member of a class uses Order the serializer requires it on every element member, so
        ''' a new serialized property needs its own Order value. Unqualified writes the child
        ''' element without a namespace, although the type itself belongs to the XmlType namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAlt() As Date
            Get
                Return Me.ctrDthAltField
            End Get
            Set
                ' Every setter assigns first and then notifies, so a handler that reads the
                ' property sees the new value. Notification fires even when the value is
                ' unchanged, and the matching Specified flag is not touched.
                Me.ctrDthAltField = value
                Me.RaisePropertyChanged("ctrDthAlt")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer finds it by the pattern
        ''' property name plus Specified, so renaming either property without the other stops the
        ''' flag being consulted and the element is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAltSpecified() As Boolean
            Get
                Return Me.ctrDthAltFieldSpecified
            End Get
            Set
                ' Raises its own notification, separate from the one for ctrDthAlt, so a listener
                ' that tracks both value and presence must handle two property names.
                Me.ctrDthAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAltSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpAlt() As String
            Get
                Return Me.ctrNroIpAltField
            End Get
            Set
                Me.ctrNroIpAltField = value
                Me.RaisePropertyChanged("ctrNroIpAlt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element guarded by ctrOpeAltSpecified; the serializer checks that flag at the
        ''' moment it decides whether to write this element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrOpeAlt() As Integer
            Get
                Return Me.ctrOpeAltField
            End Get
            Set
                Me.ctrOpeAltField = value
                Me.RaisePropertyChanged("ctrOpeAlt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeAltSpecified() As Boolean
            Get
                Return Me.ctrOpeAltFieldSpecified
            End Get
            Set
                Me.ctrOpeAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeAltSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrOpeInc() As Integer
            Get
                Return Me.ctrOpeIncField
            End Get
            Set
                Me.ctrOpeIncField = value
                Me.RaisePropertyChanged("ctrOpeInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeIncSpecified() As Boolean
            Get
                Return Me.ctrOpeIncFieldSpecified
            End Get
            Set
                Me.ctrOpeIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeIncSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrUsuAtu() As Integer
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property ctrUsuInc() As Integer
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indMaxLinhas() As Boolean
            Get
                Return Me.indMaxLinhasField
            End Get
            Set
                Me.indMaxLinhasField = value
                Me.RaisePropertyChanged("indMaxLinhas")
            End Set
        End Property
        
        ''' <summary>
        ''' Each array item becomes its own lista element directly under the parent, with no
        ''' wrapping element. IsNullable lets an item that is Nothing be written as an element
        ''' marked xsi:nil, so array positions survive; a Nothing array writes no lista elements at
        ''' all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property lista() As Object()
            Get
                Return Me.listaField
            End Get
            Set
                ' Stores the caller's array reference itself, so later changes to its items show
                ' through this property without any PropertyChanged notification; only assigning a
                ' new array raises one.
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroRequisicao() As Long
            Get
                Return Me.nroRequisicaoField
            End Get
            Set
                ' Any Long is accepted with no validation, so any range check has to happen in the
                ' caller.
                Me.nroRequisicaoField = value
                Me.RaisePropertyChanged("nroRequisicao")
            End Set
        End Property
        
        ''' <summary>
        ''' When False, nroRequisicao is not written; deserialization sets it True only if the
        ''' element was present in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequisicaoSpecified() As Boolean
            Get
                Return Me.nroRequisicaoFieldSpecified
            End Get
            Set
                Me.nroRequisicaoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequisicaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property operacao() As UShort
            Get
                Return Me.operacaoField
            End Get
            Set
                Me.operacaoField = value
                Me.RaisePropertyChanged("operacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing removes the element from the next serialization. The stored object is
        ''' the caller's instance, and changes made inside it raise no notification on this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property sessionED() As sessionED
            Get
                Return Me.sessionEDField
            End Get
            Set
                Me.sessionEDField = value
                Me.RaisePropertyChanged("sessionED")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly; that field holds every subscribed handler as one
        ''' multicast delegate.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that dominioED setters can reuse it. Every setter passes its own property
        ''' name as a string literal, so renaming a property also means updating that string, or
        ''' listeners keyed on the name stop matching.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first: if another thread removes the last handler
            ' between the check and the call, the local still holds the old delegate and the call
            ' cannot hit Nothing.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and nothing happens, so a setter then costs
            ' only its assignment.
            If (Not (propertyChangedHandler) Is Nothing) Then
                ' Sender is Me, which is the dominioED instance when a dominioED setter calls in,
                ' so handlers can cast the sender to the derived type.
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Partial Public Class dominioED
        Inherits teltalixED
        
        ''' <summary>
        ''' Coded domain entry. It is the only subtype named by XmlInclude on teltalixED, so it can
        ''' appear wherever teltalixED is the declared type, tagged with xsi:type. Its own elements
        ''' follow all 15 base elements, which is why its Order numbering restarts at 0.
        ''' </summary>
        Private abreviaturaField As String
        
        ''' <summary>
        ''' Plain string element, written whenever it is not Nothing; no flag applies.
        ''' </summary>
        Private codTabelaField As String
        
        ''' <summary>
        ''' Short holds -32768 to 32767; received XML with a larger number such as 40000 makes
        ''' deserialization fail instead of truncating it.
        ''' </summary>
        Private codigoField As Short
        
        ''' <summary>
        ''' Same pairing as the base class flags: with codigo = 5 and this flag False, no codigo
        ''' element is sent.
        ''' </summary>
        Private codigoFieldSpecified As Boolean
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Short indicator with its own flag, so 0 can be sent explicitly or left out depending on
        ''' indAtivoSpecified.
        ''' </summary>
        Private indAtivoField As Short
        
        Private indAtivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short field paired with versaoTabelaSpecified; value and flag notify independently.
        ''' </summary>
        Private versaoTabelaField As Short
        
        Private versaoTabelaFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abreviatura() As String
            Get
                Return Me.abreviaturaField
            End Get
            Set
                Me.abreviaturaField = value
                ' Uses the inherited RaisePropertyChanged, so listeners attached to the base event
                ' receive notifications for derived and base properties alike.
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTabela() As String
            Get
                Return Me.codTabelaField
            End Get
            Set
                Me.codTabelaField = value
                Me.RaisePropertyChanged("codTabela")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codigo() As Short
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
                Me.RaisePropertyChanged("codigo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoSpecified() As Boolean
            Get
                Return Me.codigoFieldSpecified
            End Get
            Set
                ' The serializer sets this True when codigo appears in the input, so checking it
                ' after deserialization tells an explicit 0 apart from a missing codigo.
                Me.codigoFieldSpecified = value
                Me.RaisePropertyChanged("codigoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indAtivo() As Short
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indAtivoSpecified() As Boolean
            Get
                Return Me.indAtivoFieldSpecified
            End Get
            Set
                Me.indAtivoFieldSpecified = value
                ' Flag changes notify under their own name, so a binding that watches only
                ' versaoTabela is not told when the element is switched on or off.
                Me.RaisePropertyChanged("indAtivoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property versaoTabela() As Short
            Get
                Return Me.versaoTabelaField
            End Get
            Set
                Me.versaoTabelaField = value
                Me.RaisePropertyChanged("versaoTabela")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property versaoTabelaSpecified() As Boolean
            Get
                Return Me.versaoTabelaFieldSpecified
            End Get
            Set
                Me.versaoTabelaFieldSpecified = value
                Me.RaisePropertyChanged("versaoTabelaSpecified")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Partial Public Class listaCoresVeiculo
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no data members, an instance serializes to an element with no children.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Partial Public Class contaResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Long without a flag: always written, and if received XML lacks the element the value
        ''' stays 0, which cannot be told apart from a real 0.
        ''' </summary>
        Private returnField As Long
        
        ''' <summary>
        ''' Brackets let the VB keyword Return serve as the property name; the XML element and the
        ''' string passed to RaisePropertyChanged are both plain return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Long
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
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Partial Public Class conta
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Single veiculoED child under element arg0; Nothing leaves the element out entirely.
        ''' </summary>
        Private arg0Field As veiculoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoED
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
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Partial Public Class ordem
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Boolean without a flag, so it is always written and a fresh ordem sends false.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' String element; Nothing omits it while crescente is still sent, so an ordem can travel
        ''' with only its Boolean.
        ''' </summary>
        Private propriedadeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Partial Public Class propriedadesLista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Array of ordem entries, each written as its own ordenacao element in array order;
        ''' entries that are Nothing are written as xsi:nil because of IsNullable on the property.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' primeiro and quantidade are Integers without flags, so both are always written, and a
        ''' new instance sends 0 for each.
        ''' </summary>
        Private primeiroField As Integer
        
        Private quantidadeField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                ' Stores the caller's array, so reordering its items afterwards changes what is
                ' serialized without raising PropertyChanged.
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                ' No bounds check here: negative values are stored and sent as given.
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Partial Public Class lista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same arg0 shape as conta, with a propriedadesLista under arg1 written after it, as its
        ''' Order requires.
        ''' </summary>
        Private arg0Field As veiculoED
        
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                ' Assigning Nothing drops the arg1 element while arg0 is still written if set.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Partial Public Class validaPlacaResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of type veiculoArq3ED under element return; received XML without that element
        ''' leaves this Nothing, which callers must handle before reading its members.
        ''' </summary>
        Private returnField As veiculoArq3ED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoArq3ED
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
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Partial Public Class validaPlaca
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds one veiculoED under arg0, the same shape as in conta, so the same veiculoED
        ''' instance can be assigned to either wrapper.
        ''' </summary>
        Private arg0Field As veiculoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoED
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
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Partial Public Class excluiResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries no data; its XML form is an empty element, and this event and the helper below
        ''' follow the same pattern as every other class here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
