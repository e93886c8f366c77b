' Defines the XML data types for the consultaNotaFiscalItem reply: a response wrapper whose single
' return element carries a notaFiscalItemED, which nests componenteED, pecaED, tipoVeiculoED,
' modeloED, marcaED and modeloGenericoED records. XmlSerializer maps each public property to an
' unqualified child element at the position set by its Order attribute. For value-type elements it
' uses a companion Specified flag that records whether the element is present. Every setter stores
' its value and then raises PropertyChanged with the property's own name, so bound views see each
' assignment, including one that repeats the current value. A caller filling one of these objects
' must set both a value and its Specified flag for the element to be sent.
Namespace CdvNotaFiscalWS

    ''' <summary>
    ''' Wrapper for the consultaNotaFiscalItem reply. Its XML type uses a different namespace from
    ''' the ED records it carries, so the wrapper and the nested item are qualified differently. It
    ''' derives from Object directly and declares its own PropertyChanged event and raiser, while
    ''' the ED classes below call an inherited RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.example/")>  _
    Public Class consultaNotaFiscalItemResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the single returned item. It stays Nothing when the reply has no return element,
        ''' so callers must test it before reading nested fields.
        ''' </summary>
        Private returnField As notaFiscalItemED

        ''' <summary>
        ''' The brackets are needed only because return is a reserved word in Visual Basic. The XML
        ''' element name is plain return, and the change notification uses the same string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As notaFiscalItemED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic creates a hidden PropertyChangedEvent delegate field behind this
        ''' declaration, and RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first. A handler removed on another thread between
            ' the Nothing test and the call then cannot turn the invocation into a null reference.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the notification is dropped. The
            ' setter has already stored its value, so data and notification are independent.
            If (Not (handler) Is Nothing) Then
                ' Listeners match on the name string, so it must equal the property name exactly;
                ' for the [return] property the string is return.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' One item record: numeric codes and counts plus references to componenteED, modeloED,
    ''' modeloAnoED, notaFiscalED, tipoVeiculoED and veiculoED records. Any serialized members
    ''' inherited from baseOrgCdvED are written before these twelve elements, whose Order runs from
    ''' 0 to 11. DebuggerStepThrough makes the debugger step over all these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.example")>  _
    Public Class notaFiscalItemED
        Inherits baseOrgCdvED

        ''' <summary>
        ''' A Long cannot be Nothing, so this field alone cannot tell a real 0 from a missing
        ''' element; codTipoItemFieldSpecified carries that distinction.
        ''' </summary>
        Private codTipoItemField As Long

        ''' <summary>
        ''' Kept apart from the value, so assigning codTipoItem leaves this False until the caller
        ''' sets the flag too.
        ''' </summary>
        Private codTipoItemFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-type elements like this one need no Specified flag, because a Nothing
        ''' reference is simply left out of the XML.
        ''' </summary>
        Private componenteField As componenteED

        Private indGenericoField As String

        Private modeloField As modeloED

        Private modeloAnoField As modeloAnoED

        Private notaFiscalCompraField As notaFiscalED

        Private nroIntNotaFiscalItemField As Long

        Private nroIntNotaFiscalItemFieldSpecified As Boolean

        ''' <summary>
        ''' Declared as Integer, unlike the Long numeric fields around it, so it holds values only
        ''' up to 2147483647. A larger number in the XML cannot be read into it.
        ''' </summary>
        Private nroIntOrdemListaField As Integer

        Private nroIntOrdemListaFieldSpecified As Boolean

        Private qtdInformadaField As Long

        Private qtdInformadaFieldSpecified As Boolean

        Private tipoVeiculoEDField As tipoVeiculoED

        Private tpSituacaoField As String

        Private veiculoField As veiculoED

        ''' <summary>
        ''' Written only when codTipoItemSpecified is True. For example, codTipoItem = 7 with the
        ''' flag left False sends no codTipoItem element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codTipoItem() As Long
            Get
                Return Me.codTipoItemField
            End Get
            Set
                Me.codTipoItemField = value
                Me.RaisePropertyChanged("codTipoItem")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer recognizes the value name
        ''' plus Specified pattern: it consults the flag when writing codTipoItem and sets it to
        ''' True when it reads that element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoItemSpecified() As Boolean
            Get
                Return Me.codTipoItemFieldSpecified
            End Get
            Set
                Me.codTipoItemFieldSpecified = value
                Me.RaisePropertyChanged("codTipoItemSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places this element after codTipoItem. When codTipoItem is suppressed by its
        ''' flag, componente becomes the first element of this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property componente() As componenteED
            Get
                Return Me.componenteField
            End Get
            Set
                Me.componenteField = value
                Me.RaisePropertyChanged("componente")
            End Set
        End Property

        ''' <summary>
        ''' Strings carry no Specified flag. A Nothing value omits the element entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indGenerico() As String
            Get
                Return Me.indGenericoField
            End Get
            Set
                Me.indGenericoField = value
                Me.RaisePropertyChanged("indGenerico")
            End Set
        End Property

        ''' <summary>
        ''' Holds a modeloED, which can in turn carry its own marcaED, modeloGenericoED and
        ''' tipoVeiculoED. Assigning one here therefore can add several nested levels to the item's
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property modelo() As modeloED
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property modeloAno() As modeloAnoED
            Get
                Return Me.modeloAnoField
            End Get
            Set
                Me.modeloAnoField = value
                Me.RaisePropertyChanged("modeloAno")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property notaFiscalCompra() As notaFiscalED
            Get
                Return Me.notaFiscalCompraField
            End Get
            Set
                Me.notaFiscalCompraField = value
                Me.RaisePropertyChanged("notaFiscalCompra")
            End Set
        End Property

        ''' <summary>
        ''' After reading XML that contains nroIntNotaFiscalItem with text 0, this holds 0 and the
        ''' Specified flag is True. If the element is absent, it also holds 0 but the flag stays
        ''' False, so test the flag before trusting a zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntNotaFiscalItem() As Long
            Get
                Return Me.nroIntNotaFiscalItemField
            End Get
            Set
                Me.nroIntNotaFiscalItemField = value
                Me.RaisePropertyChanged("nroIntNotaFiscalItem")
            End Set
        End Property

        ''' <summary>
        ''' Raises its own notification separately from nroIntNotaFiscalItem, so setting the value
        ''' and the flag produces two PropertyChanged events.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNotaFiscalItemSpecified() As Boolean
            Get
                Return Me.nroIntNotaFiscalItemFieldSpecified
            End Get
            Set
                Me.nroIntNotaFiscalItemFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNotaFiscalItemSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 7. The Integer range applies on both writing and reading, and the element is sent
        ''' only when nroIntOrdemListaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntOrdemLista() As Integer
            Get
                Return Me.nroIntOrdemListaField
            End Get
            Set
                Me.nroIntOrdemListaField = value
                Me.RaisePropertyChanged("nroIntOrdemLista")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntOrdemListaSpecified() As Boolean
            Get
                Return Me.nroIntOrdemListaFieldSpecified
            End Get
            Set
                Me.nroIntOrdemListaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOrdemListaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sent only together with qtdInformadaSpecified. For example, qtdInformada = 3 with the
        ''' flag True writes one qtdInformada element with text 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property qtdInformada() As Long
            Get
                Return Me.qtdInformadaField
            End Get
            Set
                Me.qtdInformadaField = value
                Me.RaisePropertyChanged("qtdInformada")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdInformadaSpecified() As Boolean
            Get
                Return Me.qtdInformadaFieldSpecified
            End Get
            Set
                Me.qtdInformadaFieldSpecified = value
                Me.RaisePropertyChanged("qtdInformadaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Each record that holds a tipoVeiculoED keeps its own reference. If the same object is
        ''' assigned here and under componente or modelo, it is written once per place, and reading
        ''' the XML back yields separate copies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property

        ''' <summary>
        ''' tpSituacao is a plain string at Order 10; the setter accepts any value, with no check
        ''' against a fixed set.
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
        ''' Last element of the item, at Order 11. Once any member has an Order, every serialized
        ''' member of the class needs one, so a property added here must also get an Order that fits
        ''' the schema sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property veiculo() As veiculoED
            Get
                Return Me.veiculoField
            End Get
            Set
                Me.veiculoField = value
                Me.RaisePropertyChanged("veiculo")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A componenteED can nest other componenteED records in three places: componenteED1,
    ''' listaComponenteExcludentes and listaFilhos. Instances therefore form a tree that the
    ''' serializer writes by nesting each child inside its parent. An object that refers back to one
    ''' of its ancestors cannot be written as nested elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.example")>  _
    Public Class componenteED
        Inherits baseOrgCdvED

        ''' <summary>
        ''' A single nested componenteED. It is stored under a property named componenteED1, but its
        ''' XML element is named componenteED.
        ''' </summary>
        Private componenteED1Field As componenteED

        Private indComponentePrincipalField As String

        Private indDesmonteObrigatorioField As String

        Private indDiscriminaComponenteField As String

        Private indExcludenteField As String

        Private indMonitoriaField As String

        ''' <summary>
        ''' For this field and the next two, the attributes map each array entry to its own repeated
        ''' element, with no wrapper element around the list.
        ''' </summary>
        Private listaComponenteExcludentesField() As componenteED

        Private listaFilhosField() As componenteED

        ''' <summary>
        ''' Nullable Long entries let the list hold gaps. With IsNullable on the element, a Nothing
        ''' entry is written as an element marked nil instead of being dropped, so the positions of
        ''' later entries are kept.
        ''' </summary>
        Private listaIdExcludenteField() As System.Nullable(Of Long)

        Private nomeComponenteField As String

        Private nomeReduzidoField As String

        ''' <summary>
        ''' A Long paired with nroAgrupadorComponenteFieldSpecified. As elsewhere, 0 here is
        ''' meaningful only when the flag is True.
        ''' </summary>
        Private nroAgrupadorComponenteField As Long

        Private nroAgrupadorComponenteFieldSpecified As Boolean

        Private nroIntComponenteField As Long

        Private nroIntComponenteFieldSpecified As Boolean

        Private nroOrdenacaoComponenteField As Long

        Private nroOrdenacaoComponenteFieldSpecified As Boolean

        Private pecaEDField As pecaED

        Private qtdMaxPermitidaField As Long

        Private qtdMaxPermitidaFieldSpecified As Boolean

        Private tipoVeiculoEDField As tipoVeiculoED

        Private tpSituacaoField As String

        ''' <summary>
        ''' The element name componenteED is given explicitly and differs from the property name.
        ''' The PropertyChanged string below therefore uses componenteED1, and listeners must use
        ''' the property name rather than the element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("componenteED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property componenteED1() As componenteED
            Get
                Return Me.componenteED1Field
            End Get
            Set
                Me.componenteED1Field = value
                Me.RaisePropertyChanged("componenteED1")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indComponentePrincipal() As String
            Get
                Return Me.indComponentePrincipalField
            End Get
            Set
                Me.indComponentePrincipalField = value
                Me.RaisePropertyChanged("indComponentePrincipal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indDesmonteObrigatorio() As String
            Get
                Return Me.indDesmonteObrigatorioField
            End Get
            Set
                Me.indDesmonteObrigatorioField = value
                Me.RaisePropertyChanged("indDesmonteObrigatorio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indDiscriminaComponente() As String
            Get
                Return Me.indDiscriminaComponenteField
            End Get
            Set
                Me.indDiscriminaComponenteField = value
                Me.RaisePropertyChanged("indDiscriminaComponente")
            End Set
        End Property

        ''' <summary>
        ''' One of several ind string fields on this record. Each is sent as text exactly as
        ''' assigned, and a Nothing value omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indExcludente() As String
            Get
                Return Me.indExcludenteField
            End Get
            Set
                Me.indExcludenteField = value
                Me.RaisePropertyChanged("indExcludente")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indMonitoria() As String
            Get
                Return Me.indMonitoriaField
            End Get
            Set
                Me.indMonitoriaField = value
                Me.RaisePropertyChanged("indMonitoria")
            End Set
        End Property

        ''' <summary>
        ''' Each array entry becomes one listaComponenteExcludentes element directly inside this
        ''' component. For example, an array {a, Nothing, b} produces three elements, and
        ''' IsNullable:=true makes the middle one a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaComponenteExcludentes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
        Public Property listaComponenteExcludentes() As componenteED()
            Get
                Return Me.listaComponenteExcludentesField
            End Get
            Set
                ' Only reassigning the whole array raises PropertyChanged. Writing into an element
                ' of the existing array changes the data without any notification.
                Me.listaComponenteExcludentesField = value
                Me.RaisePropertyChanged("listaComponenteExcludentes")
            End Set
        End Property

        ''' <summary>
        ''' Children of this component, written as repeated listaFilhos elements. Each child can
        ''' carry its own listaFilhos, so nesting depth is bounded only by the data.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property listaFilhos() As componenteED()
            Get
                Return Me.listaFilhosField
            End Get
            Set
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property

        ''' <summary>
        ''' Identifiers as Nullable(Of Long). For example, {10, Nothing} writes two
        ''' listaIdExcludente elements, the second one nil, and reading that XML back yields the
        ''' same two entries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaIdExcludente", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property listaIdExcludente() As System.Nullable(Of Long)()
            Get
                Return Me.listaIdExcludenteField
            End Get
            Set
                Me.listaIdExcludenteField = value
                Me.RaisePropertyChanged("listaIdExcludente")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nomeComponente() As String
            Get
                Return Me.nomeComponenteField
            End Get
            Set
                Me.nomeComponenteField = value
                Me.RaisePropertyChanged("nomeComponente")
            End Set
        End Property

        ''' <summary>
        ''' Shares its element name with pecaED.nomeReduzido, but holds a separate value; nothing
        ''' here keeps the two in step.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property

        ''' <summary>
        ''' Written only when nroAgrupadorComponenteSpecified is True. Otherwise the element is left
        ''' out, and the receiver sees no value rather than 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroAgrupadorComponente() As Long
            Get
                Return Me.nroAgrupadorComponenteField
            End Get
            Set
                Me.nroAgrupadorComponenteField = value
                Me.RaisePropertyChanged("nroAgrupadorComponente")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroAgrupadorComponenteSpecified() As Boolean
            Get
                Return Me.nroAgrupadorComponenteFieldSpecified
            End Get
            Set
                Me.nroAgrupadorComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroAgrupadorComponenteSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The same presence rule applies: after deserialization, read nroIntComponenteSpecified
        ''' before treating a 0 here as a real identifier.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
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

        ''' <summary>
        ''' Sent under nroOrdenacaoComponenteSpecified like the other Long elements. Element
        ''' position comes from the Order attributes alone, not from this value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroOrdenacaoComponente() As Long
            Get
                Return Me.nroOrdenacaoComponenteField
            End Get
            Set
                Me.nroOrdenacaoComponenteField = value
                Me.RaisePropertyChanged("nroOrdenacaoComponente")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroOrdenacaoComponenteSpecified() As Boolean
            Get
                Return Me.nroOrdenacaoComponenteFieldSpecified
            End Get
            Set
                Me.nroOrdenacaoComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroOrdenacaoComponenteSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The property shares its name with its type pecaED. Its element sits at Order 14, between
        ''' the Long pairs and qtdMaxPermitida.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property pecaED() As pecaED
            Get
                Return Me.pecaEDField
            End Get
            Set
                Me.pecaEDField = value
                Me.RaisePropertyChanged("pecaED")
            End Set
        End Property

        ''' <summary>
        ''' Sent only when qtdMaxPermitidaSpecified is True. With the flag False, the receiver sees
        ''' no qtdMaxPermitida element at all rather than a value of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property qtdMaxPermitida() As Long
            Get
                Return Me.qtdMaxPermitidaField
            End Get
            Set
                Me.qtdMaxPermitidaField = value
                Me.RaisePropertyChanged("qtdMaxPermitida")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMaxPermitidaSpecified() As Boolean
            Get
                Return Me.qtdMaxPermitidaFieldSpecified
            End Get
            Set
                Me.qtdMaxPermitidaFieldSpecified = value
                Me.RaisePropertyChanged("qtdMaxPermitidaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Another independent tipoVeiculoED reference, not tied to the one on the owning
        ''' notaFiscalItemED; the two may differ or both be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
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
    ''' Record nested under componenteED.pecaED. It holds five string elements and one Long
    ''' identifier with its presence flag, written in Order 0 to 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.example")>  _
    Public Class pecaED
        Inherits baseOrgCdvED

        Private indDiversaField As String

        Private nomeCompletoField As String

        Private nomeReduzidoField As String

        ''' <summary>
        ''' The only value-type field in this class, and so the only one needing a Specified
        ''' companion.
        ''' </summary>
        Private nroIntPecaField As Long

        Private nroIntPecaFieldSpecified As Boolean

        Private tpSituacaoField As String

        Private txtObsField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property indDiversa() As String
            Get
                Return Me.indDiversaField
            End Get
            Set
                Me.indDiversaField = value
                Me.RaisePropertyChanged("indDiversa")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nomeCompleto() As String
            Get
                Return Me.nomeCompletoField
            End Get
            Set
                Me.nomeCompletoField = value
                Me.RaisePropertyChanged("nomeCompleto")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property

        ''' <summary>
        ''' Written only when nroIntPecaSpecified is True. Reading an XML pecaED without this
        ''' element leaves 0 here and the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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

        ''' <summary>
        ''' Last element of pecaED. Like the other strings, a Nothing value omits it, and any text
        ''' is passed through unchanged by the setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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

    ''' <summary>
    ''' Referenced from notaFiscalItemED, componenteED, modeloED and marcaED. Each reference is
    ''' serialized in full where it appears, and its five elements follow Order 0 to 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.example")>  _
    Public Class tipoVeiculoED
        Inherits baseOrgCdvED

        ''' <summary>
        ''' Declared as String, unlike the Long codTipoVeiculo. The text is carried exactly as set,
        ''' with no numeric conversion on writing or reading.
        ''' </summary>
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
        ''' A Long paired with codTipoVeiculoSpecified. When codTipoVeiculo = 2 is assigned but the
        ''' flag is left False, the element is not written.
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
        ''' XmlSerializer sets this flag to True when it reads codTipoVeiculo. Code that builds
        ''' objects by hand must set it itself.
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

        ''' <summary>
        ''' Last of the tipoVeiculoED elements. As with every setter here, assigning the same text
        ''' again still raises PropertyChanged.
        ''' </summary>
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
    ''' Links a model to its marcaED, modeloGenericoED and tipoVeiculoED. One modeloED can therefore
    ''' expand into three more nested records, and the marcaED carries a further tipoVeiculoED of
    ''' its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.example")>  _
    Public Class modeloED
        Inherits baseOrgCdvED

        ''' <summary>
        ''' A Boolean with no Specified flag, so it is always written. False appears as an explicit
        ''' element rather than being omitted.
        ''' </summary>
        Private comecaComField As Boolean

        Private marcaEDField As marcaED

        Private modeloGenericoEDField As modeloGenericoED

        Private nomeModeloField As String

        Private nroIntModeloField As Long

        Private nroIntModeloFieldSpecified As Boolean

        Private tipoVeiculoEDField As tipoVeiculoED

        Private tpSituacaoField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property comecaCom() As Boolean
            Get
                Return Me.comecaComField
            End Get
            Set
                Me.comecaComField = value
                Me.RaisePropertyChanged("comecaCom")
            End Set
        End Property

        ''' <summary>
        ''' The marcaED element sits at Order 1, immediately after comecaCom. Nothing means no marca
        ''' element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property marcaED() As marcaED
            Get
                Return Me.marcaEDField
            End Get
            Set
                Me.marcaEDField = value
                Me.RaisePropertyChanged("marcaED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property modeloGenericoED() As modeloGenericoED
            Get
                Return Me.modeloGenericoEDField
            End Get
            Set
                Me.modeloGenericoEDField = value
                Me.RaisePropertyChanged("modeloGenericoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property

        ''' <summary>
        ''' Written only when nroIntModeloSpecified is True, like every Long element in these
        ''' records.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntModelo() As Long
            Get
                Return Me.nroIntModeloField
            End Get
            Set
                Me.nroIntModeloField = value
                Me.RaisePropertyChanged("nroIntModelo")
            End Set
        End Property

        ''' <summary>
        ''' The flag lives beside the value and is not touched by the nroIntModelo setter, so the
        ''' two can disagree until both are assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloSpecified() As Boolean
            Get
                Return Me.nroIntModeloFieldSpecified
            End Get
            Set
                Me.nroIntModeloFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
    ''' Record reached through modeloED.marcaED. It has a name, a Long identifier with presence
    ''' flag, its own tipoVeiculoED and tpSituacao, at Order 0 to 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.example")>  _
    Public Class marcaED
        Inherits baseOrgCdvED

        Private nomeMarcaField As String

        Private nroIntMarcaField As Long

        Private nroIntMarcaFieldSpecified As Boolean

        ''' <summary>
        ''' A tipoVeiculoED reference independent of the one on the owning modeloED; nothing in
        ''' these setters keeps them equal.
        ''' </summary>
        Private tipoVeiculoEDField As tipoVeiculoED

        Private tpSituacaoField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set
                Me.nomeMarcaField = value
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property

        ''' <summary>
        ''' A Long paired with nroIntMarcaSpecified. A deserialized 0 is a real value only when that
        ''' flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntMarca() As Long
            Get
                Return Me.nroIntMarcaField
            End Get
            Set
                Me.nroIntMarcaField = value
                Me.RaisePropertyChanged("nroIntMarca")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMarcaSpecified() As Boolean
            Get
                Return Me.nroIntMarcaFieldSpecified
            End Get
            Set
                Me.nroIntMarcaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMarcaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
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
    ''' The smallest record here. It holds a name, a Long identifier with presence flag, and
    ''' tpSituacao, at Order 0 to 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.example")>  _
    Public Class modeloGenericoED
        Inherits baseOrgCdvED

        Private nomeModeloGenericoField As String

        Private nroIntModeloGenericoField As Long

        Private nroIntModeloGenericoFieldSpecified As Boolean

        Private tpSituacaoField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nomeModeloGenerico() As String
            Get
                Return Me.nomeModeloGenericoField
            End Get
            Set
                Me.nomeModeloGenericoField = value
                Me.RaisePropertyChanged("nomeModeloGenerico")
            End Set
        End Property

        ''' <summary>
        ''' Sent only when nroIntModeloGenericoSpecified is True. Reading XML without the element
        ''' leaves 0 here and the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntModeloGenerico() As Long
            Get
                Return Me.nroIntModeloGenericoField
            End Get
            Set
                Me.nroIntModeloGenericoField = value
                Me.RaisePropertyChanged("nroIntModeloGenerico")
            End Set
        End Property

        ''' <summary>
        ''' Raises its own PropertyChanged, so a binding to the identifier is not notified when only
        ''' this flag changes.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloGenericoSpecified() As Boolean
            Get
                Return Me.nroIntModeloGenericoFieldSpecified
            End Get
            Set
                Me.nroIntModeloGenericoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloGenericoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' tpSituacao appears on every ED class declared here as a plain string element. None of
        ''' the setters validates or normalizes its value.
        ''' </summary>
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
    End Class

End Namespace
