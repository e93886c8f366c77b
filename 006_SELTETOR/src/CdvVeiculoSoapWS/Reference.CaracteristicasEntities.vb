' Defines XML-serializable data classes for a SOAP service: a search request holding plate,
' chassis, coded fields and year bounds; a wrapper that carries that request as arg0; two
' fault-shaped data classes; and a year-by-brand response with its list-bearing payload. Each
' class keeps one private backing field per property, and each setter stores the value and then
' raises PropertyChanged with the property's own name. XmlSerializer reads the attributes to map
' each property to an unqualified child element in a fixed Order. For value-type members it checks
' the paired Specified flag to decide whether that element is written at all. To build a request,
' a caller therefore sets both a value and its Specified flag; when reading a reply, the caller
' uses the flags to tell a sent zero from an absent element.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvVeiculoSoapWS
    
    ''' <summary>
    ''' Request payload with fourteen serialized members and ten Specified flags. A freshly built
    ''' instance with only placa assigned serializes to a single placa element. Every Short and
    ''' Integer field holds 0, but its flag is False, so none of them is emitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class veiculoCaracteristicaPedido
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String members have no Specified flag, because XmlSerializer omits a null reference when
        ''' IsNullable is not set. Nothing is sent for Nothing, while an empty string is still
        ''' written as an empty element.
        ''' </summary>
        Private placaField As String
        
        Private chassiField As String
        
        Private codSituacaoField As Short
        
        ''' <summary>
        ''' Paired with codSituacaoField. While False, the serializer skips the codSituacao element
        ''' regardless of its value, so assigning codSituacao = 3 alone sends nothing.
        ''' </summary>
        Private codSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Declared Integer, unlike the Short used by the other coded fields, so it accepts values
        ''' beyond 32767 that a Short setter would reject with an overflow when converting.
        ''' </summary>
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        Private codTipoField As Short
        
        Private codTipoFieldSpecified As Boolean
        
        Private codCategoriaField As Short
        
        Private codCategoriaFieldSpecified As Boolean
        
        Private codCorField As Short
        
        Private codCorFieldSpecified As Boolean
        
        Private codEspecieField As Short
        
        Private codEspecieFieldSpecified As Boolean
        
        Private codCombustivelField As Short
        
        Private codCombustivelFieldSpecified As Boolean
        
        Private descrMarcaField As String
        
        ''' <summary>
        ''' Years are held as Short, whose range of -32768 to 32767 covers four-digit values such as
        ''' 2015. Converting a larger Integer into it throws an overflow exception.
        ''' </summary>
        Private anoFabricacaoIniField As Short
        
        Private anoFabricacaoIniFieldSpecified As Boolean
        
        Private anoFabricacaoFimField As Short
        
        Private anoFabricacaoFimFieldSpecified As Boolean
        
        Private anoModeloIniField As Short
        
        Private anoModeloIniFieldSpecified As Boolean
        
        Private anoModeloFimField As Short
        
        Private anoModeloFimFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values within this class run from 0 to 13 with no gaps or repeats, and they fix
        ''' the element sequence on the wire. XmlSerializer rejects a type where only some
        ''' serialized members carry Order, so any new element needs its own unique Order as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
                ' The event fires on every assignment, including one that leaves the value
                ' unchanged, because the setter does no equality check before raising it.
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codSituacao() As Short
            Get
                Return Me.codSituacaoField
            End Get
            Set
                Me.codSituacaoField = value
                Me.RaisePropertyChanged("codSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still uses it by naming
        ''' convention: it reads the flag to decide whether codSituacao is written, and sets it to
        ''' True when it reads a codSituacao element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own PropertyChanged notification, separate from the
                ' one raised for the value. Listeners therefore see two events when a caller
                ' assigns the value and then turns the flag on.
                Me.codSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same value-plus-flag pattern. Sending municipality 0 requires
        ''' codMunicipioSpecified = True, since a flag left False makes 0 and absence look the same
        ''' to the server.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The flags for codTipo, codCategoria, codCor, codEspecie and codCombustivel each work
        ''' independently. Any subset can be sent, in any combination, and elements without a flag
        ''' set are left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codTipo() As Short
            Get
                Return Me.codTipoField
            End Get
            Set
                Me.codTipoField = value
                Me.RaisePropertyChanged("codTipo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoSpecified() As Boolean
            Get
                Return Me.codTipoFieldSpecified
            End Get
            Set
                Me.codTipoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codCategoria() As Short
            Get
                Return Me.codCategoriaField
            End Get
            Set
                Me.codCategoriaField = value
                Me.RaisePropertyChanged("codCategoria")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCategoriaSpecified() As Boolean
            Get
                Return Me.codCategoriaFieldSpecified
            End Get
            Set
                Me.codCategoriaFieldSpecified = value
                Me.RaisePropertyChanged("codCategoriaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codCor() As Short
            Get
                Return Me.codCorField
            End Get
            Set
                Me.codCorField = value
                Me.RaisePropertyChanged("codCor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCorSpecified() As Boolean
            Get
                Return Me.codCorFieldSpecified
            End Get
            Set
                Me.codCorFieldSpecified = value
                Me.RaisePropertyChanged("codCorSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property codEspecie() As Short
            Get
                Return Me.codEspecieField
            End Get
            Set
                Me.codEspecieField = value
                Me.RaisePropertyChanged("codEspecie")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEspecieSpecified() As Boolean
            Get
                Return Me.codEspecieFieldSpecified
            End Get
            Set
                Me.codEspecieFieldSpecified = value
                Me.RaisePropertyChanged("codEspecieSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property codCombustivel() As Short
            Get
                Return Me.codCombustivelField
            End Get
            Set
                Me.codCombustivelField = value
                Me.RaisePropertyChanged("codCombustivel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCombustivelSpecified() As Boolean
            Get
                Return Me.codCombustivelFieldSpecified
            End Get
            Set
                Me.codCombustivelFieldSpecified = value
                Me.RaisePropertyChanged("codCombustivelSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The only string criterion after chassi. It sits at Order 9, between the coded fields and
        ''' the year bounds, and a null value is omitted the same way a null placa is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property descrMarca() As String
            Get
                Return Me.descrMarcaField
            End Get
            Set
                Me.descrMarcaField = value
                Me.RaisePropertyChanged("descrMarca")
            End Set
        End Property
        
        ''' <summary>
        ''' Each start and end year has its own flag, so one bound can be sent without the other.
        ''' For example, anoFabricacaoIni = 2010 with its flag True and anoFabricacaoFimSpecified
        ''' False emits only the start element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property anoFabricacaoIni() As Short
            Get
                Return Me.anoFabricacaoIniField
            End Get
            Set
                Me.anoFabricacaoIniField = value
                Me.RaisePropertyChanged("anoFabricacaoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoIniSpecified() As Boolean
            Get
                Return Me.anoFabricacaoIniFieldSpecified
            End Get
            Set
                Me.anoFabricacaoIniFieldSpecified = value
                Me.RaisePropertyChanged("anoFabricacaoIniSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property anoFabricacaoFim() As Short
            Get
                Return Me.anoFabricacaoFimField
            End Get
            Set
                Me.anoFabricacaoFimField = value
                Me.RaisePropertyChanged("anoFabricacaoFim")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoFimSpecified() As Boolean
            Get
                Return Me.anoFabricacaoFimFieldSpecified
            End Get
            Set
                Me.anoFabricacaoFimFieldSpecified = value
                Me.RaisePropertyChanged("anoFabricacaoFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property anoModeloIni() As Short
            Get
                Return Me.anoModeloIniField
            End Get
            Set
                Me.anoModeloIniField = value
                Me.RaisePropertyChanged("anoModeloIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloIniSpecified() As Boolean
            Get
                Return Me.anoModeloIniFieldSpecified
            End Get
            Set
                Me.anoModeloIniFieldSpecified = value
                Me.RaisePropertyChanged("anoModeloIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last serialized member, at Order 13. A new element would take Order 14 or
        ''' shift the others, which changes the sequence the server receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property anoModeloFim() As Short
            Get
                Return Me.anoModeloFimField
            End Get
            Set
                Me.anoModeloFimField = value
                Me.RaisePropertyChanged("anoModeloFim")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloFimSpecified() As Boolean
            Get
                Return Me.anoModeloFimFieldSpecified
            End Get
            Set
                Me.anoModeloFimFieldSpecified = value
                Me.RaisePropertyChanged("anoModeloFimSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter raises this event through RaisePropertyChanged, passing the property name
        ''' as a string literal. Renaming a property without updating its literal leaves listeners
        ''' watching the old name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters are safe to call before
        ''' any binding exists. Being Protected, it can also be called from derived classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper whose single child, arg0, carries the request object. This nests the request fields
    ''' one level deeper, inside an arg0 element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class pesquisaCaracteristicas
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' When this holds Nothing, the arg0 element is omitted, because it has no IsNullable
        ''' setting. The wrapper is then sent empty.
        ''' </summary>
        Private arg0Field As veiculoCaracteristicaPedido
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoCaracteristicaPedido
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
    ''' Plain data class mirroring an error structure with a code, a SQL state and a message. It
    ''' does not inherit from System.Exception, so it can be read and inspected but not thrown.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class SQLException
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private errorCodeField As Integer
        
        ''' <summary>
        ''' Lets a deserialized fault tell an errorCode of 0 that was actually sent from one that
        ''' was absent: the flag is True only when the element appeared.
        ''' </summary>
        Private errorCodeFieldSpecified As Boolean
        
        Private sQLStateField As String
        
        Private messageField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property errorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
                Me.RaisePropertyChanged("errorCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property errorCodeSpecified() As Boolean
            Get
                Return Me.errorCodeFieldSpecified
            End Get
            Set
                Me.errorCodeFieldSpecified = value
                Me.RaisePropertyChanged("errorCodeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The leading lowercase s in sQLState is kept as written. The property name is used as the
        ''' element name, so changing its casing changes the XML that gets matched.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property sQLState() As String
            Get
                Return Me.sQLStateField
            End Get
            Set
                Me.sQLStateField = value
                Me.RaisePropertyChanged("sQLState")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
                Me.RaisePropertyChanged("message")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Data class for the XML type Exception. It cannot be thrown.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="Exception", [Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class ExceptionFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only member of the fault. No Specified flag is needed for it, because a missing
        ''' message element simply leaves Nothing here.
        ''' </summary>
        Private messageField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
                Me.RaisePropertyChanged("message")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' TypeName maps this class to the XML type consultaAnoPorMarcaResponse in a second namespace,
    ''' while its CLR name carries a trailing 1. Code should use the CLR name; the wire keeps the
    ''' unsuffixed one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="consultaAnoPorMarcaResponse", [Namespace]:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class consultaAnoPorMarcaResponse1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As veiculoPesqArq3ED
        
        ''' <summary>
        ''' The VB keyword Return is escaped as [return], so the element and the PropertyChanged
        ''' name are both the plain word return, matching the literal passed in the setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoPesqArq3ED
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
    ''' Derives from veiculoArq3ED and adds its own serialized members. XmlSerializer writes
    ''' inherited members before these, so the Order values here apply only within this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class veiculoPesqArq3ED
        Inherits veiculoArq3ED
        
        ''' <summary>
        ''' With baseEstadualFieldSpecified False, this Boolean is never written. With it True, a
        ''' False value is written explicitly, so the flag is what separates "false" from "not
        ''' stated".
        ''' </summary>
        Private baseEstadualField As Boolean
        
        Private baseEstadualFieldSpecified As Boolean
        
        Private cpfPessoaPosseField As String
        
        Private criterioConsultaField As Short
        
        Private criterioConsultaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a nested array of the base type. It starts as Nothing and the serializer emits no
        ''' lista elements until an array is assigned.
        ''' </summary>
        Private listaField() As veiculoArq3ED
        
        ''' <summary>
        ''' Items are Nullable(Of Integer), so an individual entry can be Nothing; that is what lets
        ''' the IsNullable setting on listaMarca represent a missing number at a given position.
        ''' </summary>
        Private listaMarcaField() As System.Nullable(Of Integer)
        
        Private propListaEDField As propListaED
        
        ''' <summary>
        ''' Order restarts at 0 here because sequencing is counted per declaring class. Inherited
        ''' elements still come first on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property baseEstadual() As Boolean
            Get
                Return Me.baseEstadualField
            End Get
            Set
                Me.baseEstadualField = value
                ' RaisePropertyChanged is not declared in this class, so the call resolves to the
                ' inherited Protected member. Notifications therefore go through the base type's
                ' PropertyChanged event.
                Me.RaisePropertyChanged("baseEstadual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseEstadualSpecified() As Boolean
            Get
                Return Me.baseEstadualFieldSpecified
            End Get
            Set
                Me.baseEstadualFieldSpecified = value
                Me.RaisePropertyChanged("baseEstadualSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cpfPessoaPosse() As String
            Get
                Return Me.cpfPessoaPosseField
            End Get
            Set
                Me.cpfPessoaPosseField = value
                Me.RaisePropertyChanged("cpfPessoaPosse")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property criterioConsulta() As Short
            Get
                Return Me.criterioConsultaField
            End Get
            Set
                Me.criterioConsultaField = value
                Me.RaisePropertyChanged("criterioConsulta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property criterioConsultaSpecified() As Boolean
            Get
                Return Me.criterioConsultaFieldSpecified
            End Get
            Set
                Me.criterioConsultaFieldSpecified = value
                Me.RaisePropertyChanged("criterioConsultaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Applying XmlElement to an array writes each item as its own repeated lista element, with
        ''' no wrapper around them. IsNullable True turns a Nothing item into an element marked
        ''' xsi:nil. For example, a three-item array whose middle entry is Nothing yields three
        ''' lista elements, the second one nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=3)>  _
        Public Property lista() As veiculoArq3ED()
            Get
                Return Me.listaField
            End Get
            Set
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same unwrapped, repeated layout: {5, Nothing, 7} serializes as three listaMarca
        ''' elements, with the middle one nil. On reading, the elements are collected into a new
        ''' array in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaMarca", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=4)>  _
        Public Property listaMarca() As System.Nullable(Of Integer)()
            Get
                Return Me.listaMarcaField
            End Get
            Set
                Me.listaMarcaField = value
                Me.RaisePropertyChanged("listaMarca")
            End Set
        End Property
        
        ''' <summary>
        ''' A single nested object with no IsNullable setting, so Nothing omits the element
        ''' entirely. The reader then leaves this property as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property propListaED() As propListaED
            Get
                Return Me.propListaEDField
            End Get
            Set
                Me.propListaEDField = value
                Me.RaisePropertyChanged("propListaED")
            End Set
        End Property
    End Class
End Namespace
