' Defines the XML message shapes used to call the ScaEquiptoWS service. There are five
' request/response pairs (reativa, inclui, lista, consultaSimples, altera), plus the payload types
' controlePropriedadesOrg, equiptoPesqED and propListaED. Each request class holds a single arg0
' payload and each Response class holds a single return payload; XmlSerializer writes them as
' elements in the type namespace declared on each class, with child elements unqualified and in
' the sequence set by their Order values. Value-typed members that may be absent are paired with
' an XmlIgnore'd Specified flag, which decides whether the element is written and records whether
' it was read. Every setter stores the value and then raises PropertyChanged with the property
' name, so bound views see both edits and deserialized data.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Servidor.Webservices.ScaEquiptoWS
    
    ''' <summary>
    ''' Holds eight ctr values in Inc/Atu pairs. The serializer writes them in the fixed sequence
    ''' ctrDthAtu, ctrDthInc, ctrNroIpAtu, ctrNroIpInc, ctrOrgAtu, ctrOrgInc, ctrUsuAtu, ctrUsuInc,
    ''' taken from Order 0 to 7. A new member needs its own Order value placed where it should
    ''' appear in that sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date is a value type, so an unset field holds Date.MinValue, never Nothing. Only
        ''' ctrDthAtuFieldSpecified tells whether the value is meant to be sent.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Backs ctrDthAtuSpecified. It is False on a new object, so ctrDthAtu is left out of the
        ''' XML until a caller sets it True. XmlSerializer sets it True when it reads a ctrDthAtu
        ''' element.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same Date.MinValue default as ctrDthAtuField; it is sent only when its own flag is set.
        ''' </summary>
        Private ctrDthIncField As Date
        
        ''' <summary>
        ''' Independent of the Atu flag, so either date can be sent without the other.
        ''' </summary>
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members have no Specified flag. A Nothing value simply leaves the element out of
        ''' the message.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' Like the other strings in this class, it is written only when it holds a non-Nothing
        ''' value.
        ''' </summary>
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long defaults to 0. Example: setting ctrUsuAtu = 42 without also setting
        ''' ctrUsuAtuSpecified = True leaves the element out, so 42 never reaches the service.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        ''' <summary>
        ''' Pairs with ctrUsuAtuField; this flag alone separates an intended 0 from an absent value.
        ''' </summary>
        Private ctrUsuAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same 0 default and same rule: it is sent only when ctrUsuIncFieldSpecified is True.
        ''' </summary>
        Private ctrUsuIncField As Long
        
        ''' <summary>
        ''' Set True by the serializer when the reply contains ctrUsuInc, so after reading it shows
        ''' whether the value came from the XML.
        ''' </summary>
        Private ctrUsuIncFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads
                ' ctrDthAtu already sees the new value. Setting this property leaves
                ' ctrDthAtuSpecified unchanged.
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                ' Raised under its own name, separate from ctrDthAtu, so listeners can track the
                ' send flag apart from the value.
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                ' Assigning a date here does not mark it for sending; ctrDthIncSpecified must be
                ' set as well.
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                ' Because of XmlIgnore, this flag is never written as an element itself; it only
                ' steers whether ctrDthInc is written.
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                ' Nothing is accepted and stored as given; this setter does no trimming or
                ' checking.
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                ' Stored without change; setting it to Nothing removes ctrNroIpInc from the next
                ' serialized message.
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                ' The setter raises the event even when the new value equals the old one, so
                ' assigning 42 twice notifies listeners twice.
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                ' Listeners bound to this flag are told of changes made by the serializer during
                ' reading as well as by callers.
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                ' Stores the value only; remember to set ctrUsuIncSpecified too, or the element is
                ' omitted.
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        ''' <summary>
        ''' Declared on this class to satisfy INotifyPropertyChanged; handlers receive this instance
        ''' as the sender.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The single point through which every setter notifies. The name string must match the
        ''' property name exactly, so renaming a property means updating its literal too, or bound
        ''' listeners stop seeing its changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters also work on objects
            ' nobody observes, such as ones being filled by deserialization.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class reativaResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reply body for reativa: one return element holding an equiptoED. If the reply lacks that
        ''' element, the property stays Nothing, so callers should test for it.
        ''' </summary>
        Private returnField As equiptoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As equiptoED
            Get
                Return Me.returnField
            End Get
            Set
                ' The literal "return" matches the XML element name; the brackets in the property
                ' name only escape the Visual Basic keyword.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each message class has its own copy of this helper and event, so listeners attach
            ' per object; there is no shared notifier.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class reativa
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request body for reativa: its only argument travels as arg0. A Nothing value leaves arg0
        ''' out of the message entirely.
        ''' </summary>
        Private arg0Field As equiptoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As equiptoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing arg0 swaps the whole equiptoED reference; changes made later inside
                ' that object raise events on it, not on this wrapper.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class incluiResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reply body for inclui, with the same single-return shape as reativaResponse.
        ''' </summary>
        Private returnField As equiptoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As equiptoED
            Get
                Return Me.returnField
            End Get
            Set
                ' Notifies under "return", the same name every Response class in this namespace
                ' uses.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class inclui
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request body for inclui: the equiptoED to send goes in arg0.
        ''' </summary>
        Private arg0Field As equiptoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As equiptoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Only reassigning arg0 raises "arg0"; edits to the referenced object's own
                ' properties do not.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class listaResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reply body for lista. Its return is an equiptoPesqED, the same type lista sends, so one
        ''' object carries both the list and its propListaED values.
        ''' </summary>
        Private returnField As equiptoPesqED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As equiptoPesqED
            Get
                Return Me.returnField
            End Get
            Set
                ' Stored by reference as deserialized; no copy of the list is made here.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class equiptoPesqED
        Inherits equiptoED
        
        ''' <summary>
        ''' Extends equiptoED with list-carrying members. It declares no PropertyChanged or
        ''' RaisePropertyChanged of its own, so its setters notify through the members it inherits
        ''' from equiptoED. Order numbering restarts at 0 and ranks only the members declared in
        ''' this class.
        ''' </summary>
        Private clienteIncField As String
        
        ''' <summary>
        ''' Written as repeated lista elements with no wrapper element. Because IsNullable is True,
        ''' a Nothing entry is written as an element marked xsi:nil, which keeps array positions.
        ''' Example: {a, Nothing, b} yields three lista elements, the middle one nil.
        ''' </summary>
        Private listaField() As equiptoED
        
        ''' <summary>
        ''' A nested object that is not checked here; when it is Nothing the propListaED element is
        ''' omitted.
        ''' </summary>
        Private propListaEDField As propListaED
        
        ''' <summary>
        ''' SByte maps to xs:byte, so values are limited to -128 through 127. Like the other value
        ''' types, it is sent only when tpListaSpecified is True.
        ''' </summary>
        Private tpListaField As SByte
        
        ''' <summary>
        ''' False by default, so tpLista is omitted unless a caller or the serializer sets this
        ''' flag.
        ''' </summary>
        Private tpListaFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clienteInc() As String
            Get
                Return Me.clienteIncField
            End Get
            Set
                ' Notifies through the inherited helper, so subscribers of the base event hear
                ' about changes to these derived members too.
                Me.clienteIncField = value
                Me.RaisePropertyChanged("clienteInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property lista() As equiptoED()
            Get
                Return Me.listaField
            End Get
            Set
                ' Assigning a new array notifies once; changing entries inside the existing array
                ' raises nothing.
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property propListaED() As propListaED
            Get
                Return Me.propListaEDField
            End Get
            Set
                Me.propListaEDField = value
                Me.RaisePropertyChanged("propListaED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property tpLista() As SByte
            Get
                Return Me.tpListaField
            End Get
            Set
                ' Values outside -128 to 127 cannot reach this setter, since SByte cannot hold
                ' them.
                Me.tpListaField = value
                Me.RaisePropertyChanged("tpLista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpListaSpecified() As Boolean
            Get
                Return Me.tpListaFieldSpecified
            End Get
            Set
                ' This flag must be set alongside tpLista; setting the value alone does not
                ' include it in the message.
                Me.tpListaFieldSpecified = value
                Me.RaisePropertyChanged("tpListaSpecified")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class propListaED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declared as Object, so each listaOrdem item is written with an xsi:type naming its
        ''' runtime type. Each item becomes its own listaOrdem element with no wrapper, and a
        ''' Nothing item is written as nil.
        ''' </summary>
        Private listaOrdemField() As Object
        
        ''' <summary>
        ''' Integer defaults to 0. Sending qtdeReg = 0 needs qtdeRegSpecified = True; otherwise the
        ''' receiver gets no qtdeReg element and cannot tell 0 from absent.
        ''' </summary>
        Private qtdeRegField As Integer
        
        ''' <summary>
        ''' Also set True by the serializer when a reply contains qtdeReg, which is how a reader can
        ''' tell a received 0 from a missing value.
        ''' </summary>
        Private qtdeRegFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same rule as qtdeReg: it is sent only together with its own Specified flag.
        ''' </summary>
        Private regInicialField As Integer
        
        ''' <summary>
        ''' Each of the three integers has its own flag, so any subset of qtdeReg, regInicial and
        ''' totalReg can be sent.
        ''' </summary>
        Private regInicialFieldSpecified As Boolean
        
        ''' <summary>
        ''' No relation between totalReg and the other two integers is checked here; any Integer
        ''' value is stored as given.
        ''' </summary>
        Private totalRegField As Integer
        
        ''' <summary>
        ''' When this is False after reading, the reply carried no totalReg and the value is just
        ''' the default 0.
        ''' </summary>
        Private totalRegFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaOrdem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property listaOrdem() As Object()
            Get
                Return Me.listaOrdemField
            End Get
            Set
                ' The array reference is stored as is; callers that keep and later modify it
                ' change this object's content without any event.
                Me.listaOrdemField = value
                Me.RaisePropertyChanged("listaOrdem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property qtdeReg() As Integer
            Get
                Return Me.qtdeRegField
            End Get
            Set
                ' Setting qtdeReg does not set qtdeRegSpecified; both are needed for the value to
                ' be sent.
                Me.qtdeRegField = value
                Me.RaisePropertyChanged("qtdeReg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdeRegSpecified() As Boolean
            Get
                Return Me.qtdeRegFieldSpecified
            End Get
            Set
                Me.qtdeRegFieldSpecified = value
                Me.RaisePropertyChanged("qtdeRegSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property regInicial() As Integer
            Get
                Return Me.regInicialField
            End Get
            Set
                ' Stores the value and notifies; no range check is made, so negative numbers are
                ' accepted.
                Me.regInicialField = value
                Me.RaisePropertyChanged("regInicial")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property regInicialSpecified() As Boolean
            Get
                Return Me.regInicialFieldSpecified
            End Get
            Set
                Me.regInicialFieldSpecified = value
                Me.RaisePropertyChanged("regInicialSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property totalReg() As Integer
            Get
                Return Me.totalRegField
            End Get
            Set
                ' Raised after the store, so handlers see the new totalReg value.
                Me.totalRegField = value
                Me.RaisePropertyChanged("totalReg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRegSpecified() As Boolean
            Get
                Return Me.totalRegFieldSpecified
            End Get
            Set
                Me.totalRegFieldSpecified = value
                Me.RaisePropertyChanged("totalRegSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This helper belongs to propListaED alone; a containing equiptoPesqED is not told
            ' when values inside it change.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class lista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request body for lista: it sends an equiptoPesqED, so the list, the propListaED values
        ''' and tpLista all travel inside arg0.
        ''' </summary>
        Private arg0Field As equiptoPesqED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As equiptoPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing arg0 is the only change this wrapper reports.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class consultaSimplesResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reply body for consultaSimples: a single equiptoED, left as Nothing if the reply has no
        ''' return element.
        ''' </summary>
        Private returnField As equiptoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As equiptoED
            Get
                Return Me.returnField
            End Get
            Set
                ' Notifies under "return"; a listener comparing property names must use that
                ' literal, not the bracketed form.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class consultaSimples
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request body for consultaSimples, carrying one equiptoED in arg0.
        ''' </summary>
        Private arg0Field As equiptoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As equiptoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assigning Nothing is allowed and later omits arg0 from the request.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class alteraResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reply body for altera, shaped like the other single-equiptoED replies.
        ''' </summary>
        Private returnField As equiptoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As equiptoED
            Get
                Return Me.returnField
            End Get
            Set
                ' Reference is stored directly; the returned object is the same instance the
                ' serializer built.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class altera
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request body for altera: the equiptoED to send is carried in arg0.
        ''' </summary>
        Private arg0Field As equiptoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As equiptoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Notifies only for replacement of arg0, in line with the other request wrappers.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Every setter in this class funnels through here, so any listener logic added to
            ' notifications applies to arg0 alone.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
