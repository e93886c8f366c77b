' Defines the XML-serializable data types and WCF response messages exchanged with a SOAP service.
' propLista carries integer paging values plus an array of ordem sort entries, subgrupoED,
' tipoVeiculoED and grupoPesqED are entity records, and the three response classes each wrap an
' array under a return element. Serialization is driven entirely by attributes: explicit element
' order, unqualified element names, and paired Specified flags that decide whether Long fields are
' written at all. Every property setter stores its value and then calls RaisePropertyChanged with
' the property's own name, so bound listeners see each assignment. Option Strict Off allows
' implicit narrowing conversions and late binding anywhere in the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvGrupoSoapWS
    
    ''' <summary>
    ''' Holds an integer inicio, a list of ordem sort entries and an integer tamanho, written in
    ''' that element order. Nothing relates inicio to tamanho, so any integers, including negatives
    ''' or zero, are stored and sent unchecked.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class propLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer fields here have no Specified companion, so inicio and tamanho are always
        ''' serialized, appearing as 0 when never assigned.
        ''' </summary>
        Private inicioField As Integer
        
        ''' <summary>
        ''' Starts as Nothing, in which case no ordem elements are written at all.
        ''' </summary>
        Private ordemField() As ordem
        
        Private tamanhoField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property inicio() As Integer
            Get
                Return Me.inicioField
            End Get
            Set
                Me.inicioField = value
                ' The event fires after the field is stored, so a handler reading inicio sees the
                ' new value; it fires even when the same value is assigned again.
                Me.RaisePropertyChanged("inicio")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array, rather than XmlArray, writes each entry as a sibling ordem
        ''' element with no wrapper; with two entries the XML holds two consecutive ordem elements
        ''' between inicio and tamanho. IsNullable lets a Nothing entry be written as an empty
        ''' element marked xsi:nil instead of being dropped, keeping positions in the list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property ordem() As ordem()
            Get
                Return Me.ordemField
            End Get
            Set
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters need no null check
        ''' before notifying.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived types can raise the notification for their own properties under the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One sort criterion pairing a direction flag asc with a property name in propriedade, written
    ''' in that order inside each ordem element of propLista.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ascField As Boolean
        
        Private propriedadeField As String
        
        ''' <summary>
        ''' A Boolean with no Specified flag is always serialized, so an entry whose asc was never
        ''' set sends false.
        ''' </summary>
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
        
        ''' <summary>
        ''' A Nothing string is left out of the XML because IsNullable is not set on this element.
        ''' </summary>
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Record deriving from appED and declaring no event of its own, so its setters call the
    ''' RaisePropertyChanged member inherited through appED. Its XML type namespace differs from the
    ''' one used by propLista, ordem, grupoPesqED and the response wrappers, and the two must not be
    ''' swapped.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class subgrupoED
        Inherits appED
        
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Serialized as a nested child element; assigning stores a reference to the same grupoED
        ''' object, so later changes to that object are seen here.
        ''' </summary>
        Private grupoEDField As grupoED
        
        ''' <summary>
        ''' Paired with nroIntSubgrupoFieldSpecified because a Long cannot be Nothing; the flag is
        ''' what marks the value as absent or present.
        ''' </summary>
        Private nroIntSubgrupoField As Long
        
        Private nroIntSubgrupoFieldSpecified As Boolean
        
        Private nroSequencialSubgrupoField As Long
        
        Private nroSequencialSubgrupoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtNomeSubgrupoField As String
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property grupoED() As grupoED
            Get
                Return Me.grupoEDField
            End Get
            Set
                Me.grupoEDField = value
                Me.RaisePropertyChanged("grupoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this value does not touch nroIntSubgrupoSpecified; assigning 42 while the flag
        ''' stays False sends no nroIntSubgrupo element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntSubgrupo() As Long
            Get
                Return Me.nroIntSubgrupoField
            End Get
            Set
                Me.nroIntSubgrupoField = value
                Me.RaisePropertyChanged("nroIntSubgrupo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML itself; XmlSerializer recognises the Specified
        ''' suffix, emits nroIntSubgrupo only when this is True, and sets it to True when the
        ''' element is read back.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSubgrupoSpecified() As Boolean
            Get
                Return Me.nroIntSubgrupoFieldSpecified
            End Get
            Set
                Me.nroIntSubgrupoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSubgrupoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same rule as nroIntSubgrupo: the value reaches the XML only when
        ''' nroSequencialSubgrupoSpecified is also True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroSequencialSubgrupo() As Long
            Get
                Return Me.nroSequencialSubgrupoField
            End Get
            Set
                Me.nroSequencialSubgrupoField = value
                Me.RaisePropertyChanged("nroSequencialSubgrupo")
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False, so a new subgrupoED omits nroSequencialSubgrupo until this flag is
        ''' set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialSubgrupoSpecified() As Boolean
            Get
                Return Me.nroSequencialSubgrupoFieldSpecified
            End Get
            Set
                Me.nroSequencialSubgrupoFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialSubgrupoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and sent as free text; no set of allowed values is enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property txtNomeSubgrupo() As String
            Get
                Return Me.txtNomeSubgrupoField
            End Get
            Set
                Me.txtNomeSubgrupoField = value
                Me.RaisePropertyChanged("txtNomeSubgrupo")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record deriving from appED in which codTipoVeiculo is the only Long and therefore the only
    ''' element gated by a Specified flag, while its string fields are simply omitted when Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoED
        Inherits appED
        
        Private codCredenciadoField As String
        
        Private codTipoVeiculoField As Long
        
        ''' <summary>
        ''' False by default, so codTipoVeiculo is not sent even if assigned until this flag is set
        ''' to True.
        ''' </summary>
        Private codTipoVeiculoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtAbreviaturaField As String
        
        Private txtDescricaoField As String
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTipoVeiculo() As Long
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property
        
        ''' <summary>
        ''' Excluded from the XML by XmlIgnore and read by XmlSerializer through its Specified name
        ''' suffix to decide whether codTipoVeiculo is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoVeiculoSpecified() As Boolean
            Get
                Return Me.codTipoVeiculoFieldSpecified
            End Get
            Set
                Me.codTipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property txtAbreviatura() As String
            Get
                Return Me.txtAbreviaturaField
            End Get
            Set
                Me.txtAbreviaturaField = value
                Me.RaisePropertyChanged("txtAbreviatura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property txtDescricao() As String
            Get
                Return Me.txtDescricaoField
            End Get
            Set
                Me.txtDescricaoField = value
                Me.RaisePropertyChanged("txtDescricao")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Derives from grupoED and adds two optional Long values; its Order numbers restart at 0
    ''' because XmlSerializer writes the inherited grupoED elements first and then these in their
    ''' own order.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class grupoPesqED
        Inherits grupoED
        
        Private codTipoVeiculoField As Long
        
        Private codTipoVeiculoFieldSpecified As Boolean
        
        Private nroIntComponenteField As Long
        
        Private nroIntComponenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' A new grupoPesqED has both values at 0 with their Specified flags False, so neither is
        ''' sent; to send, for example, type 3, set codTipoVeiculo = 3 and codTipoVeiculoSpecified =
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codTipoVeiculo() As Long
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoVeiculoSpecified() As Boolean
            Get
                Return Me.codTipoVeiculoFieldSpecified
            End Get
            Set
                Me.codTipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Gated by nroIntComponenteSpecified in the same way, so 0 and an omitted value can be
        ''' told apart on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntComponente() As Long
            Get
                Return Me.nroIntComponenteField
            End Get
            Set
                Me.nroIntComponenteField = value
                Me.RaisePropertyChanged("nroIntComponente")
            End Set
        End Property
        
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
    End Class
    
    ''' <summary>
    ''' Wrapped message contract: IsWrapped makes WCF read the body inside a
    ''' listaComponentesDisponiveisResponse wrapper element whose children are the return entries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaComponentesDisponiveisResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaComponentesDisponiveisResponse
        
        ''' <summary>
        ''' Named with brackets because Return is a reserved word in Visual Basic; XmlElement maps
        ''' the array to repeated unqualified return elements, one per componenteED, with no extra
        ''' array wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteED
        
        ''' <summary>
        ''' Parameterless constructor that WCF uses to create the message before filling return from
        ''' the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference as is without checks, so Nothing or an empty array is
        ''' accepted.
        ''' </summary>
        Public Sub New(ByVal [return]() As componenteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as listaComponentesDisponiveisResponse, but the wrapper is listaGrupoResponse and
    ''' the entries are grupoED records.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaGrupoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaGrupoResponse
        
        ''' <summary>
        ''' Each grupoED arrives as its own return element, in the order the reply lists them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As grupoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference; later changes to that array show through this
        ''' message.
        ''' </summary>
        Public Sub New(ByVal [return]() As grupoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Identical in layout to listaComponentesDisponiveisResponse; only the wrapper name differs,
    ''' and WCF reads the body using that name, so the two classes are not interchangeable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaComponentesGrupoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaComponentesGrupoResponse
        
        ''' <summary>
        ''' Repeated unqualified return elements, one per componenteED, kept in reply order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the given array directly, with no copy or validation, and accepts Nothing.
        ''' </summary>
        Public Sub New(ByVal [return]() As componenteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
