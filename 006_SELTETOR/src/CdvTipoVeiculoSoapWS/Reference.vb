' Defines the XML data shapes and WCF response wrappers that a SOAP client uses to exchange
' vehicle-type and favorite vehicle-type records with a remote service. propLista carries two
' integers and an array of ordem entries, each pairing a property name with an ascending flag.
' tipoVeiculoFavoritoED nests one tipoVeiculoED, and both derive from appED. Each response class
' wraps the array that one operation returns in an element named after that operation. Every
' property setter stores the value and then raises a change notification, so bound UI or observers
' see each assignment, even when the value is unchanged.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvTipoVeiculoSoapWS
  
  ''' <summary>
  ''' Serialized by XmlSerializer under its own XmlType namespace, which differs from the namespace
  ''' used by the two data classes further down. Its three elements always appear in the sequence
  ''' inicio, ordem, tamanho because every serialized member states an Order.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
   System.SerializableAttribute(),  _
   System.Diagnostics.DebuggerStepThroughAttribute(),  _
   System.ComponentModel.DesignerCategoryAttribute("code"),  _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
  Public Class propLista
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private inicioField As Integer
    
    ''' <summary>
    ''' Holds the ordem entries in array order, and that order is kept on the wire. A Nothing array
    ''' writes no ordem elements at all.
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
        Me.RaisePropertyChanged("inicio")
      End Set
    End Property
    
    ''' <summary>
    ''' With IsNullable true, a Nothing entry inside the array is written as an ordem element marked
    ''' xsi:nil="true" rather than being dropped. This keeps the positions of the other entries
    ''' intact.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The handler is copied into a local before the null check. If another thread unsubscribes the
    ''' last handler between the check and the call, the local copy still holds the delegate, so the
    ''' call cannot hit a null reference.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
      Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
      If (Not (propertyChanged) Is Nothing) Then
        propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
      End If
    End Sub
  End Class
  
  ''' <summary>
  ''' One sort entry: propriedade names a property as a plain string, and asc is its direction flag.
  ''' propLista sends these in array sequence.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
   System.SerializableAttribute(),  _
   System.Diagnostics.DebuggerStepThroughAttribute(),  _
   System.ComponentModel.DesignerCategoryAttribute("code"),  _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
  Public Class ordem
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ascField As Boolean
    
    Private propriedadeField As String
    
    ''' <summary>
    ''' A Boolean always has a value, so asc is always serialized. An entry built without setting it
    ''' goes out as false.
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
      Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
      If (Not (propertyChanged) Is Nothing) Then
        propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
      End If
    End Sub
  End Class
  
  ''' <summary>
  ''' Links a vehicle type to the other fields of a favorite record. Its setters call the
  ''' RaisePropertyChanged that it inherits from appED, since this class declares no event of its
  ''' own.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
   System.SerializableAttribute(),  _
   System.Diagnostics.DebuggerStepThroughAttribute(),  _
   System.ComponentModel.DesignerCategoryAttribute("code"),  _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
  Public Class tipoVeiculoFavoritoED
    Inherits appED
    
    Private codCredenciadoField As String
    
    Private nroIntTipoVeiculoFavoritoField As Long
    
    ''' <summary>
    ''' Backs the Specified companion of the Long id. The id itself cannot be Nothing, so this flag
    ''' is the only way to tell "not sent" apart from 0.
    ''' </summary>
    Private nroIntTipoVeiculoFavoritoFieldSpecified As Boolean
    
    Private tipoVeiculoField As tipoVeiculoED
    
    Private tpSituacaoField As String
    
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
    Public Property nroIntTipoVeiculoFavorito() As Long
      Get
        Return Me.nroIntTipoVeiculoFavoritoField
      End Get
      Set
        Me.nroIntTipoVeiculoFavoritoField = value
        Me.RaisePropertyChanged("nroIntTipoVeiculoFavorito")
      End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer pairs a public Boolean named XSpecified with member X. When it is false, X is
    ''' omitted on serialization; when X is read from XML, the flag is set to true. XmlIgnore keeps
    ''' the flag itself from becoming an element. Callers that build a request must set this to
    ''' True, or nroIntTipoVeiculoFavorito is never sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntTipoVeiculoFavoritoSpecified() As Boolean
      Get
        Return Me.nroIntTipoVeiculoFavoritoFieldSpecified
      End Get
      Set
        Me.nroIntTipoVeiculoFavoritoFieldSpecified = value
        Me.RaisePropertyChanged("nroIntTipoVeiculoFavoritoSpecified")
      End Set
    End Property
    
    ''' <summary>
    ''' The nested vehicle type is serialized as a child element using tipoVeiculoED's own element
    ''' layout. Leaving it as Nothing omits the element, because IsNullable is not set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property tipoVeiculo() As tipoVeiculoED
      Get
        Return Me.tipoVeiculoField
      End Get
      Set
        Me.tipoVeiculoField = value
        Me.RaisePropertyChanged("tipoVeiculo")
      End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
  ''' A vehicle-type record holding a Long code and four string fields. It is the element type of
  ''' most response arrays below. Setters notify through the RaisePropertyChanged inherited from
  ''' appED.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
   System.SerializableAttribute(),  _
   System.Diagnostics.DebuggerStepThroughAttribute(),  _
   System.ComponentModel.DesignerCategoryAttribute("code"),  _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
  Public Class tipoVeiculoED
    Inherits appED
    
    Private codCredenciadoField As String
    
    Private codTipoVeiculoField As Long
    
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
    
    ''' <summary>
    ''' Written only when codTipoVeiculoSpecified is True. For example, setting codTipoVeiculo = 5
    ''' while the flag stays False sends no codTipoVeiculo element at all. After a response is read,
    ''' a False flag means the element was absent and the 0 in this property is only the default.
    ''' </summary>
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
    ''' Excluded from the XML by XmlIgnore, and so carries no Order. This exclusion is what lets the
    ''' ordered members keep the Order rule XmlSerializer enforces, where either all serialized
    ''' members specify Order or none do.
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
  ''' IsWrapped true makes WCF place the body inside one element named by WrapperName in
  ''' WrapperNamespace. The array below then appears as the children of that element.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),  _
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
   System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoVeiculoComponentesAdicionaisSalvosResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
  Public Class listaTipoVeiculoComponentesAdicionaisSalvosResponse
    
    ''' <summary>
    ''' Because XmlElement sits on an array member, each item is emitted as a repeated sibling
    ''' "return" element with no container element around them. Three vehicle types therefore become
    ''' three consecutive return elements inside the wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As tipoVeiculoED
    
    ''' <summary>
    ''' A public parameterless constructor is needed so WCF can create the message object before
    ''' filling the return member during deserialization.
    ''' </summary>
    Public Sub New()
      MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the caller's array reference directly, so later changes to that array's items are
    ''' visible through this message.
    ''' </summary>
    Public Sub New(ByVal [return] As tipoVeiculoED())
      MyBase.New
      Me.[return] = [return]
    End Sub
  End Class
  
  ''' <summary>
  ''' Same wrapped layout as the previous response, under the wrapper name
  ''' listaNaoFavoritosResponse. Its items are plain tipoVeiculoED records, not favorite records.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),  _
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
   System.ServiceModel.MessageContractAttribute(WrapperName:="listaNaoFavoritosResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
  Public Class listaNaoFavoritosResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As tipoVeiculoED
    
    Public Sub New()
      MyBase.New
    End Sub
    
    Public Sub New(ByVal [return] As tipoVeiculoED())
      MyBase.New
      Me.[return] = [return]
    End Sub
  End Class
  
  ''' <summary>
  ''' The wrapper name is the only thing that distinguishes this message from the other
  ''' tipoVeiculoED responses. WCF matches the reply by that element name, so changing WrapperName
  ''' breaks deserialization of this operation's response.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),  _
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
   System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoVeiculoComponentizadoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
  Public Class listaTipoVeiculoComponentizadoResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As tipoVeiculoED
    
    Public Sub New()
      MyBase.New
    End Sub
    
    Public Sub New(ByVal [return] As tipoVeiculoED())
      MyBase.New
      Me.[return] = [return]
    End Sub
  End Class
  
  ''' <summary>
  ''' Structurally identical to listaTipoVeiculoComponentizadoResponse apart from WrapperName, which
  ''' decides which operation's reply it reads.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),  _
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
   System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoVeiculoNaoComponentizadoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
  Public Class listaTipoVeiculoNaoComponentizadoResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As tipoVeiculoED
    
    Public Sub New()
      MyBase.New
    End Sub
    
    Public Sub New(ByVal [return] As tipoVeiculoED())
      MyBase.New
      Me.[return] = [return]
    End Sub
  End Class
  
  ''' <summary>
  ''' One of only two responses whose items are tipoVeiculoFavoritoED. Each returned item therefore
  ''' carries its own nested tipoVeiculo element and a nroIntTipoVeiculoFavoritoSpecified flag that
  ''' reflects whether the id was present.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),  _
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
   System.ServiceModel.MessageContractAttribute(WrapperName:="incluiFavoritosResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
  Public Class incluiFavoritosResponse
    
    ''' <summary>
    ''' Items deserialize as tipoVeiculoFavoritoED. For each one, check
    ''' nroIntTipoVeiculoFavoritoSpecified before trusting nroIntTipoVeiculoFavorito, because an
    ''' absent id reads back as 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As tipoVeiculoFavoritoED
    
    Public Sub New()
      MyBase.New
    End Sub
    
    Public Sub New(ByVal [return] As tipoVeiculoFavoritoED())
      MyBase.New
      Me.[return] = [return]
    End Sub
  End Class
  
  ''' <summary>
  ''' Shares its item type with incluiFavoritosResponse. The two differ only in the wrapper element
  ''' name WCF expects.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),  _
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
   System.ServiceModel.MessageContractAttribute(WrapperName:="listaFavoritosResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
  Public Class listaFavoritosResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As tipoVeiculoFavoritoED
    
    Public Sub New()
      MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given favorites array as the return body. Passing Nothing sends a wrapper element
    ''' with no return children.
    ''' </summary>
    Public Sub New(ByVal [return] As tipoVeiculoFavoritoED())
      MyBase.New
      Me.[return] = [return]
    End Sub
  End Class
  
  ''' <summary>
  ''' Wraps the reply of the operation whose wrapper element is listaResponse. Its items are plain
  ''' tipoVeiculoED records in the order the service sent them.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),  _
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
   System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
  Public Class listaResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As tipoVeiculoED
    
    Public Sub New()
      MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the passed array as is. Passing Nothing or an empty array both serialize as a wrapper
    ''' with no return children.
    ''' </summary>
    Public Sub New(ByVal [return] As tipoVeiculoED())
      MyBase.New
      Me.[return] = [return]
    End Sub
  End Class
End Namespace
