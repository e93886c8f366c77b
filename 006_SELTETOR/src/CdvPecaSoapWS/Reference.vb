' Defines the XML data shapes exchanged with a SOAP service: pecaED records, their abstract base
' appED, the list options propLista and ordem that appED carries, and two response wrappers that
' each return an array of pecaED. Every property stores its value in a private backing field, and
' its setter then calls RaisePropertyChanged, so a bound listener hears of each assignment in the
' order it happens. Value-typed elements that may be absent are paired with a ...Specified flag.
' The XmlSerializer reads that flag to decide whether to write the element, and sets it when it
' reads one. The Order values fix element order on the wire, with base class members written first
' and then those of the derived type.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace CdvPecaSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cdv.teltalix.com")>  _
    Partial Public Class pecaED
        Inherits SELTETOR.CdvPecaSoapWS.appED
        
        ''' <summary>
        ''' Backing field for indAptaReposicao. For this and the other String fields, Nothing leaves
        ''' the element out of the written XML, while an empty string still writes an empty element.
        ''' </summary>
        Private indAptaReposicaoField As String
        
        Private indConjuntoField As String
        
        Private indDiversaField As String
        
        Private nomeCompletoField As String
        
        Private nomeReduzidoField As String
        
        ''' <summary>
        ''' A Long cannot be Nothing, so an unset value reads as 0. Only nroIntPecaFieldSpecified
        ''' tells whether 0 is a real value or a missing element.
        ''' </summary>
        Private nroIntPecaField As Long
        
        ''' <summary>
        ''' Starts False, so a fresh pecaED writes no nroIntPeca element until nroIntPecaSpecified
        ''' is set True.
        ''' </summary>
        Private nroIntPecaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pairing as nroIntPecaField: an unset value reads as 0, and the flag below tells
        ''' whether it is sent or was received.
        ''' </summary>
        Private nroIntPecaOrigemField As Long
        
        ''' <summary>
        ''' Starts False, so nroIntPecaOrigem is left out of the XML until the caller sets
        ''' nroIntPecaOrigemSpecified.
        ''' </summary>
        Private nroIntPecaOrigemFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtObsField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property indAptaReposicao() As String
            Get
                Return Me.indAptaReposicaoField
            End Get
            Set
                Me.indAptaReposicaoField = value
                ' Raises PropertyChanged through the Protected helper inherited from appED. The
                ' name is a literal, so renaming the property without this string leaves listeners
                ' watching the old name.
                Me.RaisePropertyChanged("indAptaReposicao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indConjunto() As String
            Get
                Return Me.indConjuntoField
            End Get
            Set
                Me.indConjuntoField = value
                Me.RaisePropertyChanged("indConjunto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indDiversa() As String
            Get
                Return Me.indDiversaField
            End Get
            Set
                Me.indDiversaField = value
                Me.RaisePropertyChanged("indDiversa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeCompleto() As String
            Get
                Return Me.nomeCompletoField
            End Get
            Set
                Me.nomeCompletoField = value
                Me.RaisePropertyChanged("nomeCompleto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntPeca() As Long
            Get
                Return Me.nroIntPecaField
            End Get
            Set
                ' Assigning the number does not touch nroIntPecaSpecified. For example, nroIntPeca
                ' = 42 with the flag still False sends no element, so a caller that wants the
                ' value sent must set both.
                Me.nroIntPecaField = value
                Me.RaisePropertyChanged("nroIntPeca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPecaSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself from becoming an element. The XmlSerializer
                ' links it to nroIntPeca by the Specified suffix on the name.
                Return Me.nroIntPecaFieldSpecified
            End Get
            Set
                ' On reading, the serializer sets this True when an nroIntPeca element is present.
                ' A False flag with nroIntPeca = 0 after a response therefore means the element
                ' was absent.
                Me.nroIntPecaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPecaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntPecaOrigem() As Long
            Get
                Return Me.nroIntPecaOrigemField
            End Get
            Set
                ' As with nroIntPeca, setting this value alone does not make it go out;
                ' nroIntPecaOrigemSpecified must also be True.
                Me.nroIntPecaOrigemField = value
                Me.RaisePropertyChanged("nroIntPecaOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPecaOrigemSpecified() As Boolean
            Get
                Return Me.nroIntPecaOrigemFieldSpecified
            End Get
            Set
                ' Set True by the serializer when a response contains nroIntPecaOrigem, and by
                ' callers that want the value written.
                Me.nroIntPecaOrigemFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPecaOrigemSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED))>  _
    Partial Public MustInherit Class appED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Date cannot be Nothing and defaults to its minimum value. Whether it is written is
        ''' decided only by ctrDthAtuFieldSpecified, not by the date itself.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Starts False, so ctrDthAtu is left out of outgoing XML unless ctrDthAtuSpecified is set.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same rule as ctrDthAtuField: the default minimum date is sent only if
        ''' ctrDthIncFieldSpecified is True.
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields in this class need no Specified flag, because Nothing already omits the
        ''' element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' A Long whose presence in the XML is controlled by ctrUsuAtuFieldSpecified. An unset
        ''' value reads as 0.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same Long-plus-flag pairing as ctrUsuAtuField, using ctrUsuIncFieldSpecified.
        ''' </summary>
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long whose presence in the XML is controlled by ctrVersaoFieldSpecified. It reads 0
        ''' both when absent and when the service really sent 0, and only the flag tells the two
        ''' apart.
        ''' </summary>
        Private ctrVersaoField As Long
        
        Private ctrVersaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified partner, so the delete element is always written, as false when never
        ''' set.
        ''' </summary>
        Private deleteField As Boolean
        
        ''' <summary>
        ''' Nothing omits the propLista element. When set, the element carries the inicio, ordem and
        ''' tamanho values of the propLista type below.
        ''' </summary>
        Private propListaField As propLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                ' Setting the date leaves ctrDthAtuSpecified unchanged, so both must be set for
                ' the value to go out.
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrVersao() As Long
            Get
                Return Me.ctrVersaoField
            End Get
            Set
                Me.ctrVersaoField = value
                ' Like the other flagged values, assigning ctrVersao does not set
                ' ctrVersaoSpecified.
                Me.RaisePropertyChanged("ctrVersao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrVersaoSpecified() As Boolean
            Get
                Return Me.ctrVersaoFieldSpecified
            End Get
            Set
                Me.ctrVersaoFieldSpecified = value
                Me.RaisePropertyChanged("ctrVersaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property delete() As Boolean
            Get
                Return Me.deleteField
            End Get
            Set
                Me.deleteField = value
                ' Because delete has no flag, clearing it to False still writes a false element
                ' rather than omitting it.
                Me.RaisePropertyChanged("delete")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property propLista() As propLista
            Get
                Return Me.propListaField
            End Get
            Set
                ' Replacing the propLista object raises PropertyChanged here. Later changes made
                ' inside the propLista instance raise its own event, not this one.
                Me.propListaField = value
                Me.RaisePropertyChanged("propLista")
            End Set
        End Property
        
        ''' <summary>
        ''' A single event serves both this class and pecaED. pecaED declares no event of its own
        ''' and raises this one through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived types such as pecaED can raise the event for their own
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. The event fires on every
            ' assignment, even when the new value equals the old one, with this instance as
            ' sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.cdv.teltalix.com/")>  _
    Partial Public Class propLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An Integer with no Specified flag, so inicio is always written, as 0 when never set.
        ''' </summary>
        Private inicioField As Integer
        
        ''' <summary>
        ''' The array is written as repeated ordem elements with no wrapper element. Because
        ''' IsNullable is set, a Nothing entry inside the array is written as a nil ordem element
        ''' rather than skipped. A Nothing array writes no ordem elements at all.
        ''' </summary>
        Private ordemField() As ordem
        
        ''' <summary>
        ''' An Integer with no Specified flag, so tamanho is always written, as 0 when never set.
        ''' </summary>
        Private tamanhoField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property inicio() As Integer
            Get
                Return Me.inicioField
            End Get
            Set
                Me.inicioField = value
                Me.RaisePropertyChanged("inicio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=1)>  _
        Public Property ordem() As ordem()
            Get
                Return Me.ordemField
            End Get
            Set
                ' Stores the caller's array reference. Later changes to that array's entries show
                ' up here without raising PropertyChanged; only assigning a new array does.
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tamanho() As Integer
            Get
                Return Me.tamanhoField
            End Get
            Set
                Me.tamanhoField = value
                Me.RaisePropertyChanged("tamanho")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same pattern as appED.RaisePropertyChanged, but this class has its own event because
            ' it does not derive from appED.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.cdv.teltalix.com/")>  _
    Partial Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Boolean with no Specified flag, so asc is always written, as false when never set.
        ''' </summary>
        Private ascField As Boolean
        
        ''' <summary>
        ''' A String, so Nothing leaves the propriedade element out of this ordem entry.
        ''' </summary>
        Private propriedadeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property asc() As Boolean
            Get
                Return Me.ascField
            End Get
            Set
                Me.ascField = value
                Me.RaisePropertyChanged("asc")
            End Set
        End Property
        
        '''<remarks/>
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
            ' Raises on every assignment with the literal property name. With no handlers
            ' attached, nothing happens.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaOriginariasResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaOriginariasResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As pecaED
        
        '''<remarks/>
        Public Sub New()
            ' Leaves [return] as Nothing. A message read with no return elements can therefore
            ' also leave it Nothing rather than an empty array.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As pecaED)
            ' The body is the single member [return]. Its XmlElement attribute writes each pecaED
            ' as its own return element inside the listaOriginariasResponse wrapper, with no extra
            ' array element.
            MyBase.New
            ' Me is required because the parameter has the same name as the field. The array
            ' reference is stored as given.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As pecaED
        
        '''<remarks/>
        Public Sub New()
            ' Same shape as listaOriginariasResponse; only the wrapper element name differs.
            ' [return] stays Nothing until it is assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As pecaED)
            MyBase.New
            ' Me is needed here for the same reason: the parameter shadows the field. The caller's
            ' array reference is kept, not copied.
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
