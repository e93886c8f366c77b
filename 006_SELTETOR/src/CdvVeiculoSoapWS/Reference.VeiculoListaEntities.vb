' Defines the XML-serializable message types for a SOAP vehicle-list exchange. In it, listaVeiculo
' wraps one veiculoListaPedido as its arg0 element, and detalhesPedido and veiculoListaResposta
' are further flat records built the same way. Each non-ignored property becomes an unqualified
' child element at a fixed Order index. Each value-type element is paired with an XmlIgnore'd
' xxxSpecified Boolean that XmlSerializer checks before writing the element and sets to True when
' it reads it. Every setter stores its value and then calls the class's own RaisePropertyChanged.
' No setter touches a Specified flag, so callers must set the value and its flag before sending.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvVeiculoSoapWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Partial Public Class detalhesPedido
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds False until it is assigned or read from XML. On its own, False here cannot tell an
        ''' explicit false element from a missing one; flagProprietarioFieldSpecified settles that.
        ''' </summary>
        Private flagProprietarioField As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes the flagProprietario element only while this is True, and sets it
        ''' to True when it reads that element. Example: flagProprietario = True with this left
        ''' False sends no element for the flag.
        ''' </summary>
        Private flagProprietarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same value/Specified pairing as above. Each of the nine flags in this class follows it,
        ''' and the pairs are declared in the same sequence as their element Order indexes 0 to 8.
        ''' </summary>
        Private flagIrregularidadeField As Boolean
        
        Private flagIrregularidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Example of reading: an incoming false element for this flag gives flagFurto = False and
        ''' flagFurtoSpecified = True, while a missing element gives False and False.
        ''' </summary>
        Private flagFurtoField As Boolean
        
        Private flagFurtoFieldSpecified As Boolean
        
        Private flagLicenciamentoField As Boolean
        
        Private flagLicenciamentoFieldSpecified As Boolean
        
        Private flagDepositoField As Boolean
        
        Private flagDepositoFieldSpecified As Boolean
        
        Private flagLeilaoField As Boolean
        
        Private flagLeilaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each Boolean maps to xs:boolean, so an incoming value other than true, false, 1 or 0
        ''' makes deserialization fail.
        ''' </summary>
        Private flagProcessoDMIField As Boolean
        
        Private flagProcessoDMIFieldSpecified As Boolean
        
        Private flagComunicadoVendaField As Boolean
        
        Private flagComunicadoVendaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last of the nine flags, at element Order 8. A flag added after it would take Order 9 and
        ''' need its own Specified companion to keep the pattern.
        ''' </summary>
        Private flagPointerField As Boolean
        
        Private flagPointerFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property flagProprietario() As Boolean
            Get
                ' Returns the stored value whatever flagProprietarioSpecified says, so an element
                ' that never arrived reads as False.
                Return Me.flagProprietarioField
            End Get
            Set
                ' Assigning does not mark the value as present. Set flagProprietarioSpecified as
                ' well, or the serializer leaves the element out.
                Me.flagProprietarioField = value
                ' Raised after the store, so handlers that read the property see the new value. It
                ' is raised even when the value is unchanged, because nothing compares old and
                ' new.
                Me.RaisePropertyChanged("flagProprietario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagProprietarioSpecified() As Boolean
            Get
                ' Consulted by XmlSerializer itself, not only by callers; the XmlIgnore attribute
                ' keeps this flag from becoming an element of its own.
                Return Me.flagProprietarioFieldSpecified
            End Get
            Set
                Me.flagProprietarioFieldSpecified = value
                ' The notification name keeps the Specified suffix, so a listener can tell a
                ' change of presence from a change of value.
                Me.RaisePropertyChanged("flagProprietarioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property flagIrregularidade() As Boolean
            Get
                Return Me.flagIrregularidadeField
            End Get
            Set
                ' As with every flag here, a bound listener sees two separate notifications if the
                ' caller sets this value and then its Specified flag.
                Me.flagIrregularidadeField = value
                Me.RaisePropertyChanged("flagIrregularidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagIrregularidadeSpecified() As Boolean
            Get
                Return Me.flagIrregularidadeFieldSpecified
            End Get
            Set
                Me.flagIrregularidadeFieldSpecified = value
                Me.RaisePropertyChanged("flagIrregularidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property flagFurto() As Boolean
            Get
                Return Me.flagFurtoField
            End Get
            Set
                Me.flagFurtoField = value
                Me.RaisePropertyChanged("flagFurto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagFurtoSpecified() As Boolean
            Get
                Return Me.flagFurtoFieldSpecified
            End Get
            Set
                Me.flagFurtoFieldSpecified = value
                Me.RaisePropertyChanged("flagFurtoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property flagLicenciamento() As Boolean
            Get
                ' Unlike the other getters, this one is not special; every flag getter in this
                ' class returns only its backing field.
                Return Me.flagLicenciamentoField
            End Get
            Set
                Me.flagLicenciamentoField = value
                Me.RaisePropertyChanged("flagLicenciamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagLicenciamentoSpecified() As Boolean
            Get
                Return Me.flagLicenciamentoFieldSpecified
            End Get
            Set
                Me.flagLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("flagLicenciamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property flagDeposito() As Boolean
            Get
                Return Me.flagDepositoField
            End Get
            Set
                Me.flagDepositoField = value
                Me.RaisePropertyChanged("flagDeposito")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagDepositoSpecified() As Boolean
            Get
                Return Me.flagDepositoFieldSpecified
            End Get
            Set
                Me.flagDepositoFieldSpecified = value
                Me.RaisePropertyChanged("flagDepositoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property flagLeilao() As Boolean
            Get
                Return Me.flagLeilaoField
            End Get
            Set
                Me.flagLeilaoField = value
                Me.RaisePropertyChanged("flagLeilao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagLeilaoSpecified() As Boolean
            Get
                Return Me.flagLeilaoFieldSpecified
            End Get
            Set
                Me.flagLeilaoFieldSpecified = value
                Me.RaisePropertyChanged("flagLeilaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property flagProcessoDMI() As Boolean
            Get
                Return Me.flagProcessoDMIField
            End Get
            Set
                Me.flagProcessoDMIField = value
                Me.RaisePropertyChanged("flagProcessoDMI")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagProcessoDMISpecified() As Boolean
            Get
                Return Me.flagProcessoDMIFieldSpecified
            End Get
            Set
                Me.flagProcessoDMIFieldSpecified = value
                Me.RaisePropertyChanged("flagProcessoDMISpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property flagComunicadoVenda() As Boolean
            Get
                Return Me.flagComunicadoVendaField
            End Get
            Set
                Me.flagComunicadoVendaField = value
                Me.RaisePropertyChanged("flagComunicadoVenda")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagComunicadoVendaSpecified() As Boolean
            Get
                Return Me.flagComunicadoVendaFieldSpecified
            End Get
            Set
                Me.flagComunicadoVendaFieldSpecified = value
                Me.RaisePropertyChanged("flagComunicadoVendaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property flagPointer() As Boolean
            Get
                Return Me.flagPointerField
            End Get
            Set
                ' Setting the last flag follows the same store-then-notify order as the others.
                Me.flagPointerField = value
                Me.RaisePropertyChanged("flagPointer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagPointerSpecified() As Boolean
            Get
                Return Me.flagPointerFieldSpecified
            End Get
            Set
                Me.flagPointerFieldSpecified = value
                Me.RaisePropertyChanged("flagPointerSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden PropertyChangedEvent field, which RaisePropertyChanged
        ''' reads directly. That field is Nothing until the first handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this with a literal property name, which must match the property
        ''' exactly because listeners compare it against property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate to a local first. Delegates are immutable, so a handler detached
            ' on another thread after the check cannot turn the invocation into a null call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing, and the setter only stores the value.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes the attached handlers synchronously on the setter's thread, with this
                ' instance as sender. An exception from a handler leaves the setter after the
                ' value is already stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Partial Public Class listaVeiculo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The nested request written under the arg0 element. Being a reference type it has no
        ''' Specified companion: when it is Nothing the element is omitted, and otherwise the nested
        ''' object's own flags decide which of its fields appear.
        ''' </summary>
        Private arg0Field As veiculoListaPedido
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoListaPedido
            Get
                ' Returns the stored reference itself, so later edits made through it change what
                ' gets serialized.
                Return Me.arg0Field
            End Get
            Set
                ' Only replacing the whole object raises arg0 here. Edits to fields inside it
                ' raise the nested instance's own PropertyChanged instead.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy, check and invoke sequence as in detalhesPedido.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' During deserialization the setters run on a freshly created instance, so no
                ' handler is attached yet and nothing is notified.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Partial Public Class veiculoListaPedido
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short maps to xs:short, so only -32768 to 32767 fit. An incoming value outside that
        ''' range makes deserialization fail.
        ''' </summary>
        Private baseCriterioBaseEstadualField As Short
        
        ''' <summary>
        ''' True sends baseCriterioBaseEstadual and False leaves it out, even when the value is
        ''' nonzero.
        ''' </summary>
        Private baseCriterioBaseEstadualFieldSpecified As Boolean
        
        ''' <summary>
        ''' String elements carry no Specified flag. Nothing omits the element, and any other value
        ''' is written as given.
        ''' </summary>
        Private cpfCgcField As String
        
        ''' <summary>
        ''' Long maps to xs:long, so up to 19 digits fit. Being numeric it keeps no leading zeros:
        ''' incoming text 00123 is stored as 123 and written back as 123.
        ''' </summary>
        Private renavamField As Long
        
        ''' <summary>
        ''' Must be True for renavam to be sent. A zero value with this flag True is still written
        ''' as 0.
        ''' </summary>
        Private renavamFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another xs:short element at Order 3, with the same range limit as
        ''' baseCriterioBaseEstadual.
        ''' </summary>
        Private codSituacaoField As Short
        
        Private codSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The six strings from vis to motor take Orders 4 to 9. Nothing here checks their length
        ''' or format, so whatever the caller sets is sent.
        ''' </summary>
        Private visField As String
        
        Private nomeProprietarioField As String
        
        Private nroIdentidadeField As String
        
        Private placaField As String
        
        Private chassiField As String
        
        Private motorField As String
        
        ''' <summary>
        ''' Integer maps to xs:int. At Order 10 it is the last element written for this type.
        ''' </summary>
        Private versaoField As Integer
        
        ''' <summary>
        ''' Left False, versao is not sent even after it has been assigned.
        ''' </summary>
        Private versaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property baseCriterioBaseEstadual() As Short
            Get
                Return Me.baseCriterioBaseEstadualField
            End Get
            Set
                ' The Specified flag is not set here, so setting only this value changes nothing
                ' in the outgoing message.
                Me.baseCriterioBaseEstadualField = value
                Me.RaisePropertyChanged("baseCriterioBaseEstadual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseCriterioBaseEstadualSpecified() As Boolean
            Get
                Return Me.baseCriterioBaseEstadualFieldSpecified
            End Get
            Set
                Me.baseCriterioBaseEstadualFieldSpecified = value
                Me.RaisePropertyChanged("baseCriterioBaseEstadualSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cpfCgc() As String
            Get
                Return Me.cpfCgcField
            End Get
            Set
                Me.cpfCgcField = value
                Me.RaisePropertyChanged("cpfCgc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property renavam() As Long
            Get
                Return Me.renavamField
            End Get
            Set
                ' Stores the number exactly; formatting, such as padding with zeros, is left to
                ' whoever reads it.
                Me.renavamField = value
                Me.RaisePropertyChanged("renavam")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property renavamSpecified() As Boolean
            Get
                Return Me.renavamFieldSpecified
            End Get
            Set
                Me.renavamFieldSpecified = value
                Me.RaisePropertyChanged("renavamSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codSituacao() As Short
            Get
                Return Me.codSituacaoField
            End Get
            Set
                Me.codSituacaoField = value
                Me.RaisePropertyChanged("codSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set
                Me.codSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property vis() As String
            Get
                Return Me.visField
            End Get
            Set
                Me.visField = value
                Me.RaisePropertyChanged("vis")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeProprietario() As String
            Get
                Return Me.nomeProprietarioField
            End Get
            Set
                Me.nomeProprietarioField = value
                Me.RaisePropertyChanged("nomeProprietario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIdentidade() As String
            Get
                Return Me.nroIdentidadeField
            End Get
            Set
                Me.nroIdentidadeField = value
                Me.RaisePropertyChanged("nroIdentidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
                Me.RaisePropertyChanged("chassi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property motor() As String
            Get
                Return Me.motorField
            End Get
            Set
                Me.motorField = value
                Me.RaisePropertyChanged("motor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property versao() As Integer
            Get
                Return Me.versaoField
            End Get
            Set
                ' Assigning zero is a real value once versaoSpecified is True, and is then written
                ' as 0.
                Me.versaoField = value
                Me.RaisePropertyChanged("versao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property versaoSpecified() As Boolean
            Get
                Return Me.versaoFieldSpecified
            End Get
            Set
                Me.versaoFieldSpecified = value
                Me.RaisePropertyChanged("versaoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy, check and invoke sequence as in the other classes, raising for every one of
        ''' the eighteen properties here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Partial Public Class veiculoListaResposta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' When writing, elements appear in ascending Order from placa at 0 to dtVencLicenciamento
        ''' at 16, whatever order the properties are declared in.
        ''' </summary>
        Private placaField As String
        
        Private chassiField As String
        
        Private descrMarcaField As String
        
        Private descrCorField As String
        
        ''' <summary>
        ''' Short element. A response without it leaves anoFabricacao = 0 and anoFabricacaoSpecified
        ''' = False, while one that carries it yields its value and True.
        ''' </summary>
        Private anoFabricacaoField As Short
        
        Private anoFabricacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same absent-versus-zero rule as anoFabricacao.
        ''' </summary>
        Private anoModeloField As Short
        
        Private anoModeloFieldSpecified As Boolean
        
        ''' <summary>
        ''' Shares its name with the request's codSituacao but is a separate field of this type, at
        ''' Order 6 instead of 3.
        ''' </summary>
        Private codSituacaoField As Short
        
        Private codSituacaoFieldSpecified As Boolean
        
        Private descrSituacaoField As String
        
        Private nomeProprietarioField As String
        
        Private descrIrregularidadeField As String
        
        ''' <summary>
        ''' Same xs:long mapping and leading-zero behaviour as the renavam in veiculoListaPedido.
        ''' </summary>
        Private renavamField As Long
        
        Private renavamFieldSpecified As Boolean
        
        Private descrTipoField As String
        
        Private descrEspecieField As String
        
        Private descrMunicipioField As String
        
        ''' <summary>
        ''' Integer element. When it is absent it reads 0 with its flag False, so test
        ''' exercUltLicenciamentoSpecified before using the number.
        ''' </summary>
        Private exercUltLicenciamentoField As Integer
        
        Private exercUltLicenciamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date maps to xs:dateTime. When absent it stays at Date.MinValue with its flag False, so
        ''' check the flag before comparing or showing it.
        ''' </summary>
        Private dtUltLicenciamentoField As Date
        
        Private dtUltLicenciamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same absent rule as dtUltLicenciamento. The two dates are independent, and either may
        ''' arrive without the other.
        ''' </summary>
        Private dtVencLicenciamentoField As Date
        
        Private dtVencLicenciamentoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
                Me.RaisePropertyChanged("chassi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descrMarca() As String
            Get
                Return Me.descrMarcaField
            End Get
            Set
                Me.descrMarcaField = value
                Me.RaisePropertyChanged("descrMarca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descrCor() As String
            Get
                Return Me.descrCorField
            End Get
            Set
                Me.descrCorField = value
                Me.RaisePropertyChanged("descrCor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property anoFabricacao() As Short
            Get
                ' This getter alone cannot tell zero from absent, so read it together with
                ' anoFabricacaoSpecified.
                Return Me.anoFabricacaoField
            End Get
            Set
                Me.anoFabricacaoField = value
                Me.RaisePropertyChanged("anoFabricacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoSpecified() As Boolean
            Get
                Return Me.anoFabricacaoFieldSpecified
            End Get
            Set
                Me.anoFabricacaoFieldSpecified = value
                Me.RaisePropertyChanged("anoFabricacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property anoModelo() As Short
            Get
                Return Me.anoModeloField
            End Get
            Set
                Me.anoModeloField = value
                Me.RaisePropertyChanged("anoModelo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloSpecified() As Boolean
            Get
                Return Me.anoModeloFieldSpecified
            End Get
            Set
                Me.anoModeloFieldSpecified = value
                Me.RaisePropertyChanged("anoModeloSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codSituacao() As Short
            Get
                Return Me.codSituacaoField
            End Get
            Set
                Me.codSituacaoField = value
                Me.RaisePropertyChanged("codSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set
                Me.codSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property descrSituacao() As String
            Get
                Return Me.descrSituacaoField
            End Get
            Set
                Me.descrSituacaoField = value
                Me.RaisePropertyChanged("descrSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nomeProprietario() As String
            Get
                Return Me.nomeProprietarioField
            End Get
            Set
                Me.nomeProprietarioField = value
                Me.RaisePropertyChanged("nomeProprietario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property descrIrregularidade() As String
            Get
                Return Me.descrIrregularidadeField
            End Get
            Set
                Me.descrIrregularidadeField = value
                Me.RaisePropertyChanged("descrIrregularidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property renavam() As Long
            Get
                ' Returns 0 when the element was missing, unless renavamSpecified says otherwise.
                Return Me.renavamField
            End Get
            Set
                Me.renavamField = value
                Me.RaisePropertyChanged("renavam")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property renavamSpecified() As Boolean
            Get
                Return Me.renavamFieldSpecified
            End Get
            Set
                Me.renavamFieldSpecified = value
                Me.RaisePropertyChanged("renavamSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property descrTipo() As String
            Get
                Return Me.descrTipoField
            End Get
            Set
                Me.descrTipoField = value
                Me.RaisePropertyChanged("descrTipo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property descrEspecie() As String
            Get
                Return Me.descrEspecieField
            End Get
            Set
                Me.descrEspecieField = value
                Me.RaisePropertyChanged("descrEspecie")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property descrMunicipio() As String
            Get
                Return Me.descrMunicipioField
            End Get
            Set
                Me.descrMunicipioField = value
                Me.RaisePropertyChanged("descrMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property exercUltLicenciamento() As Integer
            Get
                Return Me.exercUltLicenciamentoField
            End Get
            Set
                Me.exercUltLicenciamentoField = value
                Me.RaisePropertyChanged("exercUltLicenciamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exercUltLicenciamentoSpecified() As Boolean
            Get
                Return Me.exercUltLicenciamentoFieldSpecified
            End Get
            Set
                Me.exercUltLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("exercUltLicenciamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property dtUltLicenciamento() As Date
            Get
                ' Returns Date.MinValue if the element never arrived.
                Return Me.dtUltLicenciamentoField
            End Get
            Set
                Me.dtUltLicenciamentoField = value
                Me.RaisePropertyChanged("dtUltLicenciamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtUltLicenciamentoSpecified() As Boolean
            Get
                Return Me.dtUltLicenciamentoFieldSpecified
            End Get
            Set
                Me.dtUltLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("dtUltLicenciamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property dtVencLicenciamento() As Date
            Get
                ' Read this together with dtVencLicenciamentoSpecified before using the date in
                ' any calculation.
                Return Me.dtVencLicenciamentoField
            End Get
            Set
                Me.dtVencLicenciamentoField = value
                Me.RaisePropertyChanged("dtVencLicenciamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtVencLicenciamentoSpecified() As Boolean
            Get
                Return Me.dtVencLicenciamentoFieldSpecified
            End Get
            Set
                Me.dtVencLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("dtVencLicenciamentoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical to the helpers in the other classes, so a change to how notifications are
        ''' raised has to be made in all four classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers receive this response instance as sender and the changed property's
                ' name in the event arguments.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
