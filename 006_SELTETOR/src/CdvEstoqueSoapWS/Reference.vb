' Holds data types that the CdvEstoqueSoapWS client exchanges as XML. Two fault-detail classes
' keep whatever XML the service sends as raw XmlNode arrays. They read and write those arrays
' through IXmlSerializable without interpreting any element, and they report their XML type name
' through a static ExportSchema method. The estoqueInventarioVO class is a property bag whose
' attributes fix element order and namespace for XmlSerializer. Its companion Specified flags
' decide whether each numeric or date field appears in the XML at all. Every type raises
' PropertyChanged from its setters.
Namespace CdvEstoqueSoapWS
    
    ''' <summary>
    ''' Fault detail kept as raw XML: the serializer asks ExportSchema for the type name, and
    ''' ReadXml and WriteXml move the nodes in and out untouched, so no part of the fault is parsed
    ''' into typed members.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("ExportSchema"),  _
     System.Xml.Serialization.XmlRootAttribute([IsNullable]:=false)>  _
    Public Class TeltalixUtilException
        Inherits Object
        Implements System.Xml.Serialization.IXmlSerializable, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Raw content nodes of the fault element; Nothing until ReadXml runs or Nodes is assigned.
        ''' </summary>
        Private nodesField() As System.Xml.XmlNode
        
        ''' <summary>
        ''' One qualified name shared by all instances; ExportSchema both registers and returns it,
        ''' so its local name and namespace must match what the service declares for this fault.
        ''' </summary>
        Private Shared typeName As System.Xml.XmlQualifiedName = New System.Xml.XmlQualifiedName("TeltalixUtilException", "http://remote.cdv.teltalix.com/")
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property Nodes() As System.Xml.XmlNode()
            Get
                Return Me.nodesField
            End Get
            Set
                ' Only references are compared: assigning the same array instance raises nothing,
                ' assigning a different array with identical nodes still raises, and editing
                ' elements of the current array in place never raises.
                If (Object.ReferenceEquals(Me.nodesField, value) <> true) Then
                    Me.nodesField = value
                    Me.RaisePropertyChanged("Nodes")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Reads the current element's content into a new node array and stores it in the field
        ''' directly, bypassing the setter, so deserialization raises no PropertyChanged.
        ''' </summary>
        Public Sub ReadXml(ByVal reader As System.Xml.XmlReader) Implements System.Xml.Serialization.IXmlSerializable.ReadXml
            Me.nodesField = System.Runtime.Serialization.XmlSerializableServices.ReadNodes(reader)
        End Sub
        
        Public Sub WriteXml(ByVal writer As System.Xml.XmlWriter) Implements System.Xml.Serialization.IXmlSerializable.WriteXml
            ' Writes through the Nodes property, so content captured by ReadXml is emitted again
            ' unchanged and a read-write round trip preserves the fault.
            System.Runtime.Serialization.XmlSerializableServices.WriteNodes(writer, Me.Nodes)
        End Sub
        
        ''' <summary>
        ''' Returns Nothing because the XmlSchemaProvider attribute directs the serializer to
        ''' ExportSchema, and GetSchema is then not used for schema export.
        ''' </summary>
        Public Function GetSchema() As System.Xml.Schema.XmlSchema Implements System.Xml.Serialization.IXmlSerializable.GetSchema
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Adds a default schema for typeName to the given set and returns that name; the attribute
        ''' refers to this method by its string name, so renaming the method breaks schema export.
        ''' </summary>
        Public Shared Function ExportSchema(ByVal schemas As System.Xml.Schema.XmlSchemaSet) As System.Xml.XmlQualifiedName
            System.Runtime.Serialization.XmlSerializableServices.AddDefaultSchema(schemas, TeltalixUtilException.typeName)
            Return TeltalixUtilException.typeName
        End Function
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so the setter can call this without
        ''' checking for listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Fault detail bound to the name "Exception" in the service namespace (typeName below).
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("ExportSchema"),  _
     System.Xml.Serialization.XmlRootAttribute([IsNullable]:=false)>  _
    Public Class ExceptionFault
        Inherits Object
        Implements System.Xml.Serialization.IXmlSerializable, System.ComponentModel.INotifyPropertyChanged
        
        Private nodesField() As System.Xml.XmlNode
        
        ''' <summary>
        ''' The only difference from the class above is this local name; both share one namespace,
        ''' so the element name alone tells the two fault details apart.
        ''' </summary>
        Private Shared typeName As System.Xml.XmlQualifiedName = New System.Xml.XmlQualifiedName("Exception", "http://remote.cdv.teltalix.com/")
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property Nodes() As System.Xml.XmlNode()
            Get
                Return Me.nodesField
            End Get
            Set
                ' Same reference-only comparison as the class above: a new array raises the event,
                ' while in-place edits of the current array do not.
                If (Object.ReferenceEquals(Me.nodesField, value) <> true) Then
                    Me.nodesField = value
                    Me.RaisePropertyChanged("Nodes")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Sub ReadXml(ByVal reader As System.Xml.XmlReader) Implements System.Xml.Serialization.IXmlSerializable.ReadXml
            ' Same raw capture as above, assigned to the field directly, so reading a fault raises
            ' no PropertyChanged.
            Me.nodesField = System.Runtime.Serialization.XmlSerializableServices.ReadNodes(reader)
        End Sub
        
        Public Sub WriteXml(ByVal writer As System.Xml.XmlWriter) Implements System.Xml.Serialization.IXmlSerializable.WriteXml
            System.Runtime.Serialization.XmlSerializableServices.WriteNodes(writer, Me.Nodes)
        End Sub
        
        Public Function GetSchema() As System.Xml.Schema.XmlSchema Implements System.Xml.Serialization.IXmlSerializable.GetSchema
            ' Nothing here for the same reason as above: the schema comes from ExportSchema.
            Return Nothing
        End Function
        
        Public Shared Function ExportSchema(ByVal schemas As System.Xml.Schema.XmlSchemaSet) As System.Xml.XmlQualifiedName
            System.Runtime.Serialization.XmlSerializableServices.AddDefaultSchema(schemas, ExceptionFault.typeName)
            Return ExceptionFault.typeName
        End Function
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Value object serialized by XmlSerializer; its elements are unqualified inside the type
    ''' namespace and are written in the sequence given by Order 0 to 11.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueInventarioVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each Long field and the Date field have a companion Specified flag; the three String
        ''' fields have none.
        ''' </summary>
        Private ctrUsuField As Long
        
        Private ctrUsuFieldSpecified As Boolean
        
        Private dthInventarioField As Date
        
        Private dthInventarioFieldSpecified As Boolean
        
        Private nomePecaField As String
        
        Private nroIntEstoqueInventarioField As Long
        
        Private nroIntEstoqueInventarioFieldSpecified As Boolean
        
        Private nroIntPecaField As Long
        
        Private nroIntPecaFieldSpecified As Boolean
        
        Private qtdAcopladaRevisaoField As Long
        
        Private qtdAcopladaRevisaoFieldSpecified As Boolean
        
        Private qtdAcopladasField As Long
        
        Private qtdAcopladasFieldSpecified As Boolean
        
        Private qtdAvulsaRevisaoField As Long
        
        Private qtdAvulsaRevisaoFieldSpecified As Boolean
        
        Private qtdAvulsasField As Long
        
        Private qtdAvulsasFieldSpecified As Boolean
        
        Private qtdTotalField As Long
        
        Private qtdTotalFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtObsField As String
        
        ''' <summary>
        ''' Once any member sets Order, XmlSerializer requires an Order on every serialized member,
        ''' so a newly added element property needs one too, for example Order 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrUsu() As Long
            Get
                Return Me.ctrUsuField
            End Get
            Set
                ' These setters raise PropertyChanged on every assignment, even when the new value
                ' equals the old one, unlike the reference check on the fault classes' Nodes.
                Me.ctrUsuField = value
                Me.RaisePropertyChanged("ctrUsu")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML, and XmlSerializer matches it to ctrUsu by name.
        ''' ctrUsu is written only while the flag is True, and the flag is set True when the element
        ''' is read. Setting ctrUsu alone leaves the flag unchanged, so ctrUsu = 42 with the flag
        ''' False sends no ctrUsu element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuSpecified() As Boolean
            Get
                Return Me.ctrUsuFieldSpecified
            End Get
            Set
                Me.ctrUsuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xs:dateTime; the Kind of the Date decides whether a UTC marker, a local
        ''' offset or no zone is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthInventario() As Date
            Get
                Return Me.dthInventarioField
            End Get
            Set
                Me.dthInventarioField = value
                Me.RaisePropertyChanged("dthInventario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInventarioSpecified() As Boolean
            Get
                Return Me.dthInventarioFieldSpecified
            End Get
            Set
                Me.dthInventarioFieldSpecified = value
                Me.RaisePropertyChanged("dthInventarioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Strings need no Specified flag: a Nothing value is left out of the XML, and an absent
        ''' element reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nomePeca() As String
            Get
                Return Me.nomePecaField
            End Get
            Set
                Me.nomePecaField = value
                Me.RaisePropertyChanged("nomePeca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntEstoqueInventario() As Long
            Get
                Return Me.nroIntEstoqueInventarioField
            End Get
            Set
                Me.nroIntEstoqueInventarioField = value
                Me.RaisePropertyChanged("nroIntEstoqueInventario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueInventarioSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueInventarioFieldSpecified
            End Get
            Set
                Me.nroIntEstoqueInventarioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueInventarioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntPeca() As Long
            Get
                Return Me.nroIntPecaField
            End Get
            Set
                Me.nroIntPecaField = value
                Me.RaisePropertyChanged("nroIntPeca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPecaSpecified() As Boolean
            Get
                Return Me.nroIntPecaFieldSpecified
            End Get
            Set
                Me.nroIntPecaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPecaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property qtdAcopladaRevisao() As Long
            Get
                Return Me.qtdAcopladaRevisaoField
            End Get
            Set
                Me.qtdAcopladaRevisaoField = value
                Me.RaisePropertyChanged("qtdAcopladaRevisao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAcopladaRevisaoSpecified() As Boolean
            Get
                Return Me.qtdAcopladaRevisaoFieldSpecified
            End Get
            Set
                Me.qtdAcopladaRevisaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdAcopladaRevisaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property qtdAcopladas() As Long
            Get
                Return Me.qtdAcopladasField
            End Get
            Set
                Me.qtdAcopladasField = value
                Me.RaisePropertyChanged("qtdAcopladas")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAcopladasSpecified() As Boolean
            Get
                Return Me.qtdAcopladasFieldSpecified
            End Get
            Set
                Me.qtdAcopladasFieldSpecified = value
                Me.RaisePropertyChanged("qtdAcopladasSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property qtdAvulsaRevisao() As Long
            Get
                Return Me.qtdAvulsaRevisaoField
            End Get
            Set
                Me.qtdAvulsaRevisaoField = value
                Me.RaisePropertyChanged("qtdAvulsaRevisao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAvulsaRevisaoSpecified() As Boolean
            Get
                Return Me.qtdAvulsaRevisaoFieldSpecified
            End Get
            Set
                Me.qtdAvulsaRevisaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdAvulsaRevisaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property qtdAvulsas() As Long
            Get
                Return Me.qtdAvulsasField
            End Get
            Set
                Me.qtdAvulsasField = value
                Me.RaisePropertyChanged("qtdAvulsas")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAvulsasSpecified() As Boolean
            Get
                Return Me.qtdAvulsasFieldSpecified
            End Get
            Set
                Me.qtdAvulsasFieldSpecified = value
                Me.RaisePropertyChanged("qtdAvulsasSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No setter derives qtdTotal from the other quantity fields, so whatever value the caller
        ''' or the reply supplies is kept as is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property qtdTotal() As Long
            Get
                Return Me.qtdTotalField
            End Get
            Set
                Me.qtdTotalField = value
                Me.RaisePropertyChanged("qtdTotal")
            End Set
        End Property
        
        ''' <summary>
        ''' Leaving this False omits qtdTotal even when it holds a value; for example, qtdTotal = 10
        ''' with the flag False serializes no qtdTotal element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdTotalSpecified() As Boolean
            Get
                Return Me.qtdTotalFieldSpecified
            End Get
            Set
                Me.qtdTotalFieldSpecified = value
                Me.RaisePropertyChanged("qtdTotalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Carried as free text; no values are checked on this side.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        ''' Last element of the sequence, with nothing after Order 11.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name is passed as a string and must match the property exactly for listeners that
        ''' look properties up by name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
