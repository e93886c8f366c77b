' Holds the data contracts a SOAP client uses to exchange vehicle queries with a remote service.
' The two fault types keep their whole XML payload as raw nodes through IXmlSerializable, and
' publish their schema from a shared ExportSchema method instead of GetSchema. The three request
' types are plain XmlSerializer classes whose elements are written unqualified, in the sequence
' set by each Order value, and veiculoPedido carries a nested detalhesPedido. Each value-type
' element is paired with an XmlIgnore'd Specified flag that decides whether the element is emitted
' at all. Every property setter raises PropertyChanged so bound views can refresh.
Option Strict Off
Option Explicit On


Namespace VeiVeiculoSoapWS
    
    ''' <summary>
    ''' XmlSchemaProvider points the serializer at the shared method named ExportSchema by string,
    ''' so renaming that method breaks schema export. DebuggerStepThrough makes the debugger step
    ''' over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlSchemaProviderAttribute("ExportSchema")>  _
    <System.Xml.Serialization.XmlRootAttribute([IsNullable]:=false)>  _
    Public Class ExceptionFault
        Inherits Object
        Implements System.Xml.Serialization.IXmlSerializable, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The fault body is kept as untyped nodes, so callers must walk these nodes themselves to
        ''' read any detail the service sent.
        ''' </summary>
        Private nodesField() As System.Xml.XmlNode
        
        ''' <summary>
        ''' Shared by every instance; ExportSchema registers and returns this qualified name, so
        ''' changing it changes the type name the exported schema declares.
        ''' </summary>
        Private Shared typeName As System.Xml.XmlQualifiedName = New System.Xml.XmlQualifiedName("Exception", "http://remote.vei.soldaren.teltalix.com/")
        
        '''<remarks/>
        Public Property Nodes() As System.Xml.XmlNode()
            Get
                Return Me.nodesField
            End Get
            Set
                ' Reference comparison, not content comparison: assigning the same array instance
                ' again raises nothing, assigning a different array with identical nodes raises
                ' the event, and changing elements inside the current array never raises it.
                If (Object.ReferenceEquals(Me.nodesField, value) <> true) Then
                    Me.nodesField = value
                    Me.RaisePropertyChanged("Nodes")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by RaisePropertyChanged; this type only raises it for Nodes, and only when the
        ''' array reference changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Sub ReadXml(ByVal reader As System.Xml.XmlReader) Implements System.Xml.Serialization.IXmlSerializable.ReadXml
            ' Assigns the field directly rather than through Nodes, so deserializing a fault never
            ' raises PropertyChanged and replaces whatever nodes were held before.
            Me.nodesField = CType(System.Runtime.Serialization.XmlSerializableServices.ReadNodes(reader),System.Xml.XmlNode())
        End Sub
        
        Public Sub WriteXml(ByVal writer As System.Xml.XmlWriter) Implements System.Xml.Serialization.IXmlSerializable.WriteXml
            ' Writes back exactly the nodes held, so a fault read and then written out round-trips
            ' its content without interpretation.
            System.Runtime.Serialization.XmlSerializableServices.WriteNodes(writer, Me.Nodes)
        End Sub
        
        Public Function GetSchema() As System.Xml.Schema.XmlSchema Implements System.Xml.Serialization.IXmlSerializable.GetSchema
            ' Returns Nothing because the schema comes from ExportSchema through the
            ' XmlSchemaProvider attribute, not from this method.
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Called by name during schema export; AddDefaultSchema adds to the given set a default
        ''' schema for the qualified name, and the same name is returned so the serializer knows
        ''' which type represents this class.
        ''' </summary>
        Public Shared Function ExportSchema(ByVal schemas As System.Xml.Schema.XmlSchemaSet) As System.Xml.XmlQualifiedName
            System.Runtime.Serialization.XmlSerializableServices.AddDefaultSchema(schemas, typeName)
            Return typeName
        End Function
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent with no subscribers does nothing, so this is harmless when
        ''' nobody listens.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlSchemaProviderAttribute("ExportSchema")>  _
    <System.Xml.Serialization.XmlRootAttribute([IsNullable]:=false)>  _
    Public Class SQLException
        Inherits Object
        Implements System.Xml.Serialization.IXmlSerializable, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the raw fault content exactly as ExceptionFault does; the two classes differ only
        ''' in the qualified name they export.
        ''' </summary>
        Private nodesField() As System.Xml.XmlNode
        
        ''' <summary>
        ''' The exported name here is SQLException in the same service namespace, which lets the
        ''' schema tell this fault apart from the general Exception fault.
        ''' </summary>
        Private Shared typeName As System.Xml.XmlQualifiedName = New System.Xml.XmlQualifiedName("SQLException", "http://remote.vei.soldaren.teltalix.com/")
        
        '''<remarks/>
        Public Property Nodes() As System.Xml.XmlNode()
            Get
                Return Me.nodesField
            End Get
            Set
                ' Same reference-only check as ExceptionFault.Nodes: in-place edits to the array
                ' are not reported.
                If (Object.ReferenceEquals(Me.nodesField, value) <> true) Then
                    Me.nodesField = value
                    Me.RaisePropertyChanged("Nodes")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Sub ReadXml(ByVal reader As System.Xml.XmlReader) Implements System.Xml.Serialization.IXmlSerializable.ReadXml
            ' Direct field assignment, so reading a fault raises no PropertyChanged and discards
            ' any previous nodes.
            Me.nodesField = CType(System.Runtime.Serialization.XmlSerializableServices.ReadNodes(reader),System.Xml.XmlNode())
        End Sub
        
        Public Sub WriteXml(ByVal writer As System.Xml.XmlWriter) Implements System.Xml.Serialization.IXmlSerializable.WriteXml
            ' Writes the held nodes unchanged; no element of the fault is validated or reshaped
            ' here.
            System.Runtime.Serialization.XmlSerializableServices.WriteNodes(writer, Me.Nodes)
        End Sub
        
        Public Function GetSchema() As System.Xml.Schema.XmlSchema Implements System.Xml.Serialization.IXmlSerializable.GetSchema
            ' Schema is supplied by ExportSchema instead, as the XmlSchemaProvider attribute
            ' declares.
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Looked up by the string in XmlSchemaProvider; it registers a default schema for the
        ''' SQLException name and returns that name.
        ''' </summary>
        Public Shared Function ExportSchema(ByVal schemas As System.Xml.Schema.XmlSchemaSet) As System.Xml.XmlQualifiedName
            System.Runtime.Serialization.XmlSerializableServices.AddDefaultSchema(schemas, typeName)
            Return typeName
        End Function
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' No-op when no handler is attached, as RaiseEvent skips a null delegate.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class veiculoPedido
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for the request; the XML element order is fixed by the Order values on
        ''' the properties, not by the order of these fields.
        ''' </summary>
        Private chassiField As String
        
        Private placaField As String
        
        ''' <summary>
        ''' A Long cannot be Nothing, so whether the renavam element is sent is governed only by
        ''' renavamFieldSpecified.
        ''' </summary>
        Private renavamField As Long
        
        ''' <summary>
        ''' Defaults to False, so a renavam set without also setting renavamSpecified = True is
        ''' silently left out; for example renavam = 12345 with the flag unset produces no renavam
        ''' element at all.
        ''' </summary>
        Private renavamFieldSpecified As Boolean
        
        Private ufPlacaField As String
        
        Private motorField As String
        
        ''' <summary>
        ''' Reference type: when Nothing, the serializer omits the detalhesPedido element rather
        ''' than writing an empty one.
        ''' </summary>
        Private detalhesPedidoField As detalhesPedido
        
        ''' <summary>
        ''' Defaults to 0, which is still only written when versaoFieldSpecified is True.
        ''' </summary>
        Private versaoField As Integer
        
        Private versaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean default of False is indistinguishable from an explicit False unless
        ''' dadosBINFieldSpecified is True, which is why the flag exists.
        ''' </summary>
        Private dadosBINField As Boolean
        
        Private dadosBINFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                ' Unlike the fault types, these setters raise PropertyChanged on every assignment,
                ' even when the new value equals the old one.
                Me.chassiField = value
                Me.RaisePropertyChanged("chassi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                ' A Nothing plate means no placa element is written, since the attribute does not
                ' mark it nullable; an empty string still produces an empty element.
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property renavam() As Long
            Get
                Return Me.renavamField
            End Get
            Set
                ' Setting the value does not touch renavamSpecified; callers must set both for the
                ' value to reach the wire.
                Me.renavamField = value
                Me.RaisePropertyChanged("renavam")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property renavamSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML; XmlSerializer reads it by the name
                ' pattern renavam plus Specified when writing, and sets it to True when it finds a
                ' renavam element while reading.
                Return Me.renavamFieldSpecified
            End Get
            Set
                Me.renavamFieldSpecified = value
                Me.RaisePropertyChanged("renavamSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ufPlaca() As String
            Get
                Return Me.ufPlacaField
            End Get
            Set
                ' Written at Order 3, between renavam and motor; the Order values give the element
                ' sequence, so changing one reorders the request XML.
                Me.ufPlacaField = value
                Me.RaisePropertyChanged("ufPlaca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property detalhesPedido() As detalhesPedido
            Get
                ' Returns the live nested object; changes made to its own properties raise its
                ' PropertyChanged, not this class's.
                Return Me.detalhesPedidoField
            End Get
            Set
                ' Replacing the nested object raises detalhesPedido here, but the caller must
                ' resubscribe to the new instance's own PropertyChanged if it was listening.
                Me.detalhesPedidoField = value
                Me.RaisePropertyChanged("detalhesPedido")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property versao() As Integer
            Get
                Return Me.versaoField
            End Get
            Set
                ' As with renavam, versao only appears in the request when versaoSpecified is also
                ' True.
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
                ' Also set by the serializer when a versao element is read, so after
                ' deserialization it tells whether the service actually sent a version.
                Me.versaoFieldSpecified = value
                Me.RaisePropertyChanged("versaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dadosBIN() As Boolean
            Get
                Return Me.dadosBINField
            End Get
            Set
                ' Written last, at Order 7, and only when dadosBINSpecified is True; False is then
                ' sent explicitly rather than omitted.
                Me.dadosBINField = value
                Me.RaisePropertyChanged("dadosBIN")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dadosBINSpecified() As Boolean
            Get
                Return Me.dadosBINFieldSpecified
            End Get
            Set
                ' Raises its own change notification, so a view bound to the Specified flag can
                ' react separately from the value.
                Me.dadosBINFieldSpecified = value
                Me.RaisePropertyChanged("dadosBINSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised for every property of the request, including the Specified flags, each under its
        ''' own property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Creates a fresh PropertyChangedEventArgs for each raise; nothing is cached between
            ' calls.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class detalhesPedido
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each flag below pairs a Boolean with a Specified Boolean; with all defaults False, a new
        ''' detalhesPedido serializes as an element with no children.
        ''' </summary>
        Private flagProprietarioField As Boolean
        
        ''' <summary>
        ''' Only when this is True does flagProprietario appear, at Order 0; for example flagFurto =
        ''' True with flagFurtoSpecified = True and every other Specified False yields a single
        ''' flagFurto element.
        ''' </summary>
        Private flagProprietarioFieldSpecified As Boolean
        
        Private flagIrregularidadeField As Boolean
        
        Private flagIrregularidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent at Order 2; its value alone does nothing until flagFurtoFieldSpecified is also
        ''' True.
        ''' </summary>
        Private flagFurtoField As Boolean
        
        Private flagFurtoFieldSpecified As Boolean
        
        Private flagLicenciamentoField As Boolean
        
        Private flagLicenciamentoFieldSpecified As Boolean
        
        Private flagDepositoField As Boolean
        
        Private flagDepositoFieldSpecified As Boolean
        
        Private flagLeilaoField As Boolean
        
        Private flagLeilaoFieldSpecified As Boolean
        
        Private flagProcessoDMIField As Boolean
        
        Private flagProcessoDMIFieldSpecified As Boolean
        
        Private flagComunicadoVendaField As Boolean
        
        Private flagComunicadoVendaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The last element of the sequence, at Order 8.
        ''' </summary>
        Private flagPointerField As Boolean
        
        Private flagPointerFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property flagProprietario() As Boolean
            Get
                Return Me.flagProprietarioField
            End Get
            Set
                ' Setting the value leaves flagProprietarioSpecified unchanged, so the caller must
                ' set both to include the element.
                Me.flagProprietarioField = value
                Me.RaisePropertyChanged("flagProprietario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property flagProprietarioSpecified() As Boolean
            Get
                Return Me.flagProprietarioFieldSpecified
            End Get
            Set
                ' Excluded from the XML by XmlIgnore, and matched to flagProprietario by the
                ' Specified name suffix that XmlSerializer looks for.
                Me.flagProprietarioFieldSpecified = value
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
                ' Order 1 places this element after flagProprietario and before flagFurto in the
                ' written XML.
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
                ' Raises the event on every assignment, even when the stored value does not
                ' change.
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
                Return Me.flagLicenciamentoField
            End Get
            Set
                ' Written at Order 3 when flagLicenciamentoSpecified is True.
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
                ' Written at Order 4 when flagDepositoSpecified is True.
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
                ' Written at Order 5 when flagLeilaoSpecified is True.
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
                ' Written at Order 6 when flagProcessoDMISpecified is True.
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
                ' Written at Order 7 when flagComunicadoVendaSpecified is True.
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
                ' Written at Order 8, last in the sequence, when flagPointerSpecified is True.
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
                ' After reading a response, the serializer sets this to True only if a flagPointer
                ' element was present, so False here means absent, not an explicit False value.
                Me.flagPointerFieldSpecified = value
                Me.RaisePropertyChanged("flagPointerSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised for every flag and every Specified flag, each under its own name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' No-op when nothing is subscribed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class veiculoListaPedido
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The two Short members here also carry Specified flags, so 0 is not sent unless the flag
        ''' is True.
        ''' </summary>
        Private baseCriterioBaseEstadualField As Short
        
        Private baseCriterioBaseEstadualFieldSpecified As Boolean
        
        ''' <summary>
        ''' The string members have no Specified flag: Nothing omits the element, any other string
        ''' including an empty one writes it.
        ''' </summary>
        Private cpfCgcField As String
        
        Private renavamField As Long
        
        Private renavamFieldSpecified As Boolean
        
        ''' <summary>
        ''' Defaults to 0; only written when codSituacaoFieldSpecified is True.
        ''' </summary>
        Private codSituacaoField As Short
        
        Private codSituacaoFieldSpecified As Boolean
        
        Private visField As String
        
        Private nomeProprietarioField As String
        
        Private nroIdentidadeField As String
        
        Private placaField As String
        
        Private chassiField As String
        
        Private motorField As String
        
        ''' <summary>
        ''' This class uses its own element sequence, ending with versao at Order 10, which differs
        ''' from veiculoPedido where chassi comes first, so copying values between the two does not
        ''' preserve element positions.
        ''' </summary>
        Private versaoField As Integer
        
        Private versaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property baseCriterioBaseEstadual() As Short
            Get
                Return Me.baseCriterioBaseEstadualField
            End Get
            Set
                ' Written first, at Order 0, and only when baseCriterioBaseEstadualSpecified is
                ' True.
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
                ' Excluded from the XML by XmlIgnore; XmlSerializer pairs it with
                ' baseCriterioBaseEstadual by the Specified suffix.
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
                ' Independent of veiculoPedido.renavam; this one also needs its own
                ' renavamSpecified set to be sent.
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
                ' Written at Order 3, after renavam, when codSituacaoSpecified is True.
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
                ' Set by the serializer when a codSituacao element is read, so it distinguishes a
                ' sent 0 from an absent element.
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
                ' Placed at Order 7 in this type, after the owner fields, unlike veiculoPedido
                ' where placa comes second.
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
                ' Written at Order 10, the final element, when versaoSpecified is True.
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
                ' Raises its own notification name, separate from versao.
                Me.versaoFieldSpecified = value
                Me.RaisePropertyChanged("versaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised for each of this type's properties and Specified flags on every assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Does nothing when no handler is attached, since RaiseEvent skips an empty delegate.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
