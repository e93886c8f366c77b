' Defines the XML data types sent to and received from the credenciado web service, built to be
' read and written by XmlSerializer. teltalixED holds Date, String and Integer stamps, a Boolean,
' an Object list and a sessionED, and enderecoED adds address fields that are written after the
' inherited ones. validaCredenciadoED and tipoAtividadeCredenciadoED stand on their own with their
' own event. Every setter stores the value and then raises PropertyChanged with the property's
' name, so a bound view sees each assignment, including those made while a response is read.
' Optional value-type elements are sent only when their paired Specified flag is True, so callers
' must set both.
Option Strict Off
Option Explicit On

Namespace Servidor.Webservices.SoldarenCredenciadoWS
    
    ''' <summary>
    ''' Base type whose audit and paging fields are shared by its subclasses. XmlInclude lets a
    ''' derived instance stand wherever teltalixED is declared; it is written with an xsi:type
    ''' marker. A new subclass must be listed here too, or the serializer rejects it as an
    ''' unexpected type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://credenciado.example/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoCredenciadoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(enderecoED))>  _
    Public Class teltalixED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date is a value type and cannot be Nothing, so an unset stamp holds Date.MinValue.
        ''' Whether it is sent is decided by ctrDthAltFieldSpecified, not by this value.
        ''' </summary>
        Private ctrDthAltField As Date
        
        ''' <summary>
        ''' False on a new instance, so no ctrDthAlt element is written until a caller sets the
        ''' flag. When a response contains the element, the serializer sets the flag to True through
        ''' ctrDthAltSpecified.
        ''' </summary>
        Private ctrDthAltFieldSpecified As Boolean
        
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Each Date stamp has its own independent flag, so setting ctrDthAltSpecified does not
        ''' cause ctrDthAtu to be sent.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        ''' <summary>
        ''' If a response omits ctrDthInc, this flag stays False and ctrDthInc stays at
        ''' Date.MinValue, so check the flag before using the date.
        ''' </summary>
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified partner. A Nothing value is left out of the XML, and an
        ''' absent element comes back as Nothing.
        ''' </summary>
        Private ctrNroIpAltField As String
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' Integer defaults to 0. Example: with ctrOpeAlt = 5 and ctrOpeAltSpecified False, no
        ''' ctrOpeAlt element is produced; once the flag is True, the serializer writes a ctrOpeAlt
        ''' element containing 5.
        ''' </summary>
        Private ctrOpeAltField As Integer
        
        Private ctrOpeAltFieldSpecified As Boolean
        
        ''' <summary>
        ''' Uses the same value-plus-flag pairing as ctrOpeAlt, but independently: sending one of
        ''' the two does not send the other.
        ''' </summary>
        Private ctrOpeIncField As Integer
        
        Private ctrOpeIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' When read back, a 0 here with ctrUsuAtuSpecified False means the element was absent,
        ''' while a 0 with the flag True means the service actually sent 0.
        ''' </summary>
        Private ctrUsuAtuField As Integer
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Integer
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified partner, so it is always serialized and is written as false when never
        ''' set.
        ''' </summary>
        Private indMaxLinhasField As Boolean
        
        ''' <summary>
        ''' Declared as Object so entries of different types can share one list. Each entry's
        ''' runtime type must be one the serializer knows, such as a primitive or a type listed in
        ''' an XmlInclude attribute, or writing fails.
        ''' </summary>
        Private listaField() As Object
        
        ''' <summary>
        ''' 0 is a legal request number and is sent as 0 once nroRequisicaoFieldSpecified is True.
        ''' With the flag False, any value here is dropped.
        ''' </summary>
        Private nroRequisicaoField As Long
        
        Private nroRequisicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' UShort with no Specified flag, so it is always written, as 0 by default. It holds 0 to
        ''' 65535; with Option Strict Off, assigning an Integer such as 70000 compiles but throws
        ''' OverflowException at run time under default overflow checking.
        ''' </summary>
        Private operacaoField As UShort
        
        ''' <summary>
        ''' The field and property share the type's name. The property is written as a nested
        ''' sessionED element and is omitted when Nothing.
        ''' </summary>
        Private sessionEDField As sessionED
        
        ''' <summary>
        ''' Order fixes the element sequence: elements are written in ascending Order. Once one
        ''' member of a class has an Order, every serialized member needs one, so a new property
        ''' must take an unused number. Unqualified means child elements carry no namespace even
        ''' though the type itself is in the credenciado namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAlt() As Date
            Get
                Return Me.ctrDthAltField
            End Get
            Set
                Me.ctrDthAltField = value
                ' The value is assigned before the event is raised, so a handler reading ctrDthAlt
                ' already sees the new value. The event fires even when the value did not change.
                Me.RaisePropertyChanged("ctrDthAlt")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. The serializer consults it only through the
        ''' naming rule of property name plus Specified, to decide whether to write ctrDthAlt.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAltSpecified() As Boolean
            Get
                Return Me.ctrDthAltFieldSpecified
            End Get
            Set
                Me.ctrDthAltFieldSpecified = value
                ' Changing the flag raises a notification separate from changing the value, so
                ' setting both produces two PropertyChanged events.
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
        
        ''' <summary>
        ''' An IP string here is sent or omitted purely by whether it is Nothing; there is no flag
        ''' to clear.
        ''' </summary>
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
        ''' Numbering runs from 0 to 14 across this class's serialized properties. The Specified
        ''' properties take no number because they are ignored by the serializer.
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
        ''' Because XmlElement rather than XmlArray is applied to an array, entries are written flat
        ''' as repeated lista elements with no wrapper, each tagged with xsi:type for its runtime
        ''' type. IsNullable makes a Nothing entry appear as an element marked xsi:nil instead of
        ''' being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property lista() As Object()
            Get
                Return Me.listaField
            End Get
            Set
                ' The array is stored by reference, so later changes to elements of the caller's
                ' array show up here without any PropertyChanged event.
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
                Me.nroRequisicaoField = value
                Me.RaisePropertyChanged("nroRequisicao")
            End Set
        End Property
        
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
        ''' The session object is serialized as a nested element holding its own members, placed
        ''' last at Order 14.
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
        ''' VB only lets the declaring class raise an event, so derived classes such as enderecoED
        ''' cannot raise this directly and must go through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can notify. The name passed must match the property name
        ''' exactly for bindings to react to it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters on unbound instances
            ' and during deserialization just store the value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Address payload that inherits the audit fields of teltalixED. The base-class elements are
    ''' written first, followed by these, and the Order numbering starts again at 0 for this class.
    ''' It declares no event of its own and notifies through the inherited RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://credenciado.example/")>  _
    Public Class enderecoED
        Inherits NorteNix.Servidor.Webservices.SoldarenCredenciadoWS.teltalixED
        
        ''' <summary>
        ''' Every address string is optional by nullness: Nothing omits the element and needs no
        ''' flag.
        ''' </summary>
        Private bairroField As String
        
        Private cepField As String
        
        ''' <summary>
        ''' Long codes follow the same rule as the base-class numbers: codLograd is sent only when
        ''' codLogradSpecified is True.
        ''' </summary>
        Private codLogradField As Long
        
        Private codLogradFieldSpecified As Boolean
        
        Private codMunicField As Long
        
        Private codMunicFieldSpecified As Boolean
        
        Private complementoField As String
        
        Private enderecoField As String
        
        Private logradouroField As String
        
        Private municipioField As String
        
        Private nroField As String
        
        Private tpLogradField As String
        
        Private ufField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set
                Me.bairroField = value
                ' Calls the inherited Protected RaisePropertyChanged, so handlers attached to the
                ' base-class event also receive this class's property names.
                Me.RaisePropertyChanged("bairro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cep() As String
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codLograd() As Long
            Get
                Return Me.codLogradField
            End Get
            Set
                Me.codLogradField = value
                Me.RaisePropertyChanged("codLograd")
            End Set
        End Property
        
        ''' <summary>
        ''' With this flag False, a codLograd of 0 is never sent, so a receiver cannot distinguish
        ''' an unset code from zero unless the flag is set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codLogradSpecified() As Boolean
            Get
                Return Me.codLogradFieldSpecified
            End Get
            Set
                Me.codLogradFieldSpecified = value
                Me.RaisePropertyChanged("codLogradSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codMunic() As Long
            Get
                Return Me.codMunicField
            End Get
            Set
                Me.codMunicField = value
                Me.RaisePropertyChanged("codMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicSpecified() As Boolean
            Get
                Return Me.codMunicFieldSpecified
            End Get
            Set
                Me.codMunicFieldSpecified = value
                Me.RaisePropertyChanged("codMunicSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set
                Me.complementoField = value
                Me.RaisePropertyChanged("complemento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property logradouro() As String
            Get
                Return Me.logradouroField
            End Get
            Set
                Me.logradouroField = value
                Me.RaisePropertyChanged("logradouro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                Me.municipioField = value
                Me.RaisePropertyChanged("municipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nro() As String
            Get
                Return Me.nroField
            End Get
            Set
                Me.nroField = value
                Me.RaisePropertyChanged("nro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpLograd() As String
            Get
                Return Me.tpLogradField
            End Get
            Set
                Me.tpLogradField = value
                Me.RaisePropertyChanged("tpLograd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Argument of the validation request. It stands alone rather than inheriting from teltalixED,
    ''' so it carries none of the audit or paging fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://credenciado.example/")>  _
    Public Class validaCredenciadoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing leaves cliente out of the request entirely.
        ''' </summary>
        Private clienteField As String
        
        ''' <summary>
        ''' Setting codCliente alone is not enough; it is written only once codClienteSpecified is
        ''' also True.
        ''' </summary>
        Private codClienteField As Integer
        
        Private codClienteFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the same sessionED type that teltalixED exposes as sessionED, but here it is
        ''' written under the element name dadosSessao.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Sent only when operadorSpecified is True. The type is Long, unlike the Integer operator
        ''' fields on teltalixED.
        ''' </summary>
        Private operadorField As Long
        
        Private operadorFieldSpecified As Boolean
        
        ''' <summary>
        ''' Elements are written as cliente, codCliente, dadosSessao, operador, following Order 0 to
        ''' 3. The two Specified flags take no place in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
                Me.RaisePropertyChanged("cliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCliente() As Integer
            Get
                Return Me.codClienteField
            End Get
            Set
                Me.codClienteField = value
                Me.RaisePropertyChanged("codCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codClienteSpecified() As Boolean
            Get
                Return Me.codClienteFieldSpecified
            End Get
            Set
                Me.codClienteFieldSpecified = value
                Me.RaisePropertyChanged("codClienteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property operador() As Long
            Get
                Return Me.operadorField
            End Get
            Set
                Me.operadorField = value
                Me.RaisePropertyChanged("operador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operadorSpecified() As Boolean
            Get
                Return Me.operadorFieldSpecified
            End Get
            Set
                Me.operadorFieldSpecified = value
                Me.RaisePropertyChanged("operadorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared again here because this class does not inherit teltalixED and so does not get
        ''' its event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Standalone activity payload. It is not part of the teltalixED hierarchy, so it is not covered
    ''' by that class's XmlInclude list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://credenciado.example/")>  _
    Public Class tipoAtividadeCredenciadoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written first, at Order 0, and omitted when Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Integer with a Specified partner. Example: samdFinSusp = 10 with samdFinSuspSpecified
        ''' False sends nothing; setting the flag to True sends an element containing 10.
        ''' </summary>
        Private samdFinSuspField As Integer
        
        Private samdFinSuspFieldSpecified As Boolean
        
        ''' <summary>
        ''' Independent of samdFinSusp: either one can be sent without the other, each controlled by
        ''' its own flag.
        ''' </summary>
        Private samdIniSuspField As Integer
        
        Private samdIniSuspFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds -128 to 127 and maps to the XML byte type. Under Option Strict Off,
        ''' assigning an Integer such as 200 compiles but throws OverflowException when run.
        ''' </summary>
        Private situacaoField As SByte
        
        Private situacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same SByte range as situacao, and likewise sent only when tpAtividadeSpecified is True.
        ''' </summary>
        Private tpAtividadeField As SByte
        
        Private tpAtividadeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property samdFinSusp() As Integer
            Get
                Return Me.samdFinSuspField
            End Get
            Set
                Me.samdFinSuspField = value
                Me.RaisePropertyChanged("samdFinSusp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdFinSuspSpecified() As Boolean
            Get
                Return Me.samdFinSuspFieldSpecified
            End Get
            Set
                Me.samdFinSuspFieldSpecified = value
                Me.RaisePropertyChanged("samdFinSuspSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property samdIniSusp() As Integer
            Get
                Return Me.samdIniSuspField
            End Get
            Set
                Me.samdIniSuspField = value
                Me.RaisePropertyChanged("samdIniSusp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdIniSuspSpecified() As Boolean
            Get
                Return Me.samdIniSuspFieldSpecified
            End Get
            Set
                Me.samdIniSuspFieldSpecified = value
                Me.RaisePropertyChanged("samdIniSuspSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property situacao() As SByte
            Get
                Return Me.situacaoField
            End Get
            Set
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpAtividade() As SByte
            Get
                Return Me.tpAtividadeField
            End Get
            Set
                Me.tpAtividadeField = value
                Me.RaisePropertyChanged("tpAtividade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpAtividadeSpecified() As Boolean
            Get
                Return Me.tpAtividadeFieldSpecified
            End Get
            Set
                Me.tpAtividadeFieldSpecified = value
                Me.RaisePropertyChanged("tpAtividadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from the other classes' events, because this class stands outside the
        ''' teltalixED hierarchy.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
