' Describes the XML messages for a nota fiscal web service as serializable classes that
' XmlSerializer reads and writes. relatorioApoioED is a flat record of report filters and values;
' each of the other classes wraps one operation's request or response. A request holds a single
' arg0 payload, and a response holds a single return value, or nothing at all for the delete
' response. Every property setter stores its value and then raises PropertyChanged with the
' property's own name, so a bound view refreshes after each assignment. Most Long members have a
' paired Specified flag that controls whether their element is sent.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvNotaFiscalWS

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class relatorioApoioED
        Inherits baseOrgCdvED

        ''' <summary>
        ''' Holds the value for the ano element. Being a Long, it starts at 0, so 0 alone cannot
        ''' tell "no year" apart from year zero; the flag below does that.
        ''' </summary>
        Private anoField As Long

        ''' <summary>
        ''' The Specified pattern: XmlSerializer looks for a Boolean member named after the property
        ''' plus "Specified". When that member is False, the ano element is left out of the XML.
        ''' When the element is present on read, the serializer sets the member to True.
        ''' </summary>
        Private anoFieldSpecified As Boolean

        Private anoModeloField As Long

        Private anoModeloFieldSpecified As Boolean

        ''' <summary>
        ''' String members have no Specified partner. A Nothing value is simply not written, and a
        ''' missing element reads back as Nothing.
        ''' </summary>
        Private codCredenciadoField As String

        Private codTipoVeiculoField As Long

        Private codTipoVeiculoFieldSpecified As Boolean

        ''' <summary>
        ''' Kept as a String even though the name suggests children. Whatever text the service sends
        ''' is stored as-is, and nothing here parses it.
        ''' </summary>
        Private filhosComponenteField As String

        Private indGenericoField As String

        Private nomeMarcaField As String

        Private nomeModeloField As String

        Private nomeReduzidoField As String

        Private nroInformadoCdvField As String

        ''' <summary>
        ''' Each internal-number field below pairs a Long with its own Specified flag. A number is
        ''' only sent when its flag is True.
        ''' </summary>
        Private nroIntComponenteField As Long

        Private nroIntComponenteFieldSpecified As Boolean

        Private nroIntMarcaField As Long

        Private nroIntMarcaFieldSpecified As Boolean

        Private nroIntModeloField As Long

        Private nroIntModeloFieldSpecified As Boolean

        ''' <summary>
        ''' Holds the purchase nota fiscal number, which has its own Specified flag. As with the
        ''' other Long members, a caller must set the flag explicitly or the element is dropped.
        ''' </summary>
        Private nroIntNotaFiscalCompraField As Long

        Private nroIntNotaFiscalCompraFieldSpecified As Boolean

        Private nroIntNotaFiscalItemField As Long

        Private nroIntNotaFiscalItemFieldSpecified As Boolean

        Private nroIntVeiculoField As Long

        Private nroIntVeiculoFieldSpecified As Boolean

        Private originarioField As String

        ''' <summary>
        ''' This Boolean has no Specified partner, so its element is written in every request, and
        ''' False is sent whenever the caller never assigned it.
        ''' </summary>
        Private pesquisarPeloNomeExatoField As Boolean

        ''' <summary>
        ''' The quantity is a Long, so fractional amounts cannot be carried here. It is only sent
        ''' when qtdInformadaSpecified is True.
        ''' </summary>
        Private qtdInformadaField As Long

        Private qtdInformadaFieldSpecified As Boolean

        ''' <summary>
        ''' The report type is a plain Long code. This class does not check its range, so any value
        ''' is passed through to the service once tipoRelatorioSpecified is True.
        ''' </summary>
        Private tipoRelatorioField As Long

        Private tipoRelatorioFieldSpecified As Boolean

        Private txtAbreviaturaField As String

        Private txtCorField As String

        Private txtPlacaField As String

        ''' <summary>
        ''' The Order values count up from 0 through 22 across this class and fix the element
        ''' sequence in the XML. XmlSerializer rejects a class in which some serialized members
        ''' carry Order and others do not, so any new element here needs a unique Order value as
        ''' well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Long
            Get
                ' Returns the stored value even when anoSpecified is False. A reader must check
                ' the flag to know whether the service actually sent a year.
                Return Me.anoField
            End Get
            Set(ByVal value As Long)
                ' The value is stored before the notification is raised, so a handler that reads
                ' ano already sees the new value.
                Me.anoField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' there is no comparison. Handlers should therefore tolerate repeated
                ' notifications.
                Me.RaisePropertyChanged("ano")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself from becoming an element, so it only steers whether ano
        ''' is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting ano does not touch this flag. For example, assigning ano = 2015 while
                ' anoSpecified stays False sends no ano element at all, so callers set both
                ' properties.
                Me.anoFieldSpecified = value
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anoModelo() As Long
            Get
                ' Like ano, the model year is read back meaningfully only when anoModeloSpecified
                ' is True; otherwise it stays at its default 0.
                Return Me.anoModeloField
            End Get
            Set(ByVal value As Long)
                Me.anoModeloField = value
                Me.RaisePropertyChanged("anoModelo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloSpecified() As Boolean
            Get
                Return Me.anoModeloFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Works independently of anoModelo. Setting it to True with no year assigned sends
                ' an anoModelo element containing 0.
                Me.anoModeloFieldSpecified = value
                Me.RaisePropertyChanged("anoModeloSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codCredenciado() As String
            Get
                ' A Nothing value is returned when the element was missing from the XML. An empty
                ' string is returned when the element was present but empty.
                Return Me.codCredenciadoField
            End Get
            Set(ByVal value As String)
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codTipoVeiculo() As Long
            Get
                ' Order 3 places this element between codCredenciado and filhosComponente.
                Return Me.codTipoVeiculoField
            End Get
            Set(ByVal value As Long)
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoVeiculoSpecified() As Boolean
            Get
                Return Me.codTipoVeiculoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' If this stays False, the vehicle type is omitted even when codTipoVeiculo holds
                ' a nonzero value.
                Me.codTipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property filhosComponente() As String
            Get
                Return Me.filhosComponenteField
            End Get
            Set(ByVal value As String)
                ' The text is stored unchanged, and no trimming or validation happens in the
                ' setter.
                Me.filhosComponenteField = value
                Me.RaisePropertyChanged("filhosComponente")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indGenerico() As String
            Get
                Return Me.indGenericoField
            End Get
            Set(ByVal value As String)
                ' Stored and sent as text, not as a Boolean, so whatever characters the service
                ' uses are kept exactly as received.
                Me.indGenericoField = value
                Me.RaisePropertyChanged("indGenerico")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set(ByVal value As String)
                ' Uses the same store-then-notify sequence as every setter in this class, and the
                ' notification name matches the property name exactly.
                Me.nomeMarcaField = value
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set(ByVal value As String)
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nomeReduzido() As String
            Get
                ' The short name is returned as received, and it is Nothing when the element was
                ' absent.
                Return Me.nomeReduzidoField
            End Get
            Set(ByVal value As String)
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroInformadoCdv() As String
            Get
                Return Me.nroInformadoCdvField
            End Get
            Set(ByVal value As String)
                ' Despite its name this is a String, so leading zeros or non-digit characters
                ' survive a round trip, which a Long would not preserve.
                Me.nroInformadoCdvField = value
                Me.RaisePropertyChanged("nroInformadoCdv")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntComponente() As Long
            Get
                ' The component internal number is returned from its backing field. Check
                ' nroIntComponenteSpecified to tell a real 0 from "not sent".
                Return Me.nroIntComponenteField
            End Get
            Set(ByVal value As Long)
                Me.nroIntComponenteField = value
                Me.RaisePropertyChanged("nroIntComponente")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntComponenteSpecified() As Boolean
            Get
                Return Me.nroIntComponenteFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' On read, XmlSerializer sets this flag to True when a nroIntComponente element
                ' appears. It stays False when the element is absent.
                Me.nroIntComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComponenteSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntMarca() As Long
            Get
                Return Me.nroIntMarcaField
            End Get
            Set(ByVal value As Long)
                ' Assigning the brand number leaves nroIntMarcaSpecified unchanged, so both must
                ' be set for the value to reach the service.
                Me.nroIntMarcaField = value
                Me.RaisePropertyChanged("nroIntMarca")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMarcaSpecified() As Boolean
            Get
                Return Me.nroIntMarcaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntMarcaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMarcaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntModelo() As Long
            Get
                Return Me.nroIntModeloField
            End Get
            Set(ByVal value As Long)
                ' Stored value only. Whether it is serialized depends entirely on
                ' nroIntModeloSpecified.
                Me.nroIntModeloField = value
                Me.RaisePropertyChanged("nroIntModelo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloSpecified() As Boolean
            Get
                Return Me.nroIntModeloFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntModeloFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntNotaFiscalCompra() As Long
            Get
                Return Me.nroIntNotaFiscalCompraField
            End Get
            Set(ByVal value As Long)
                ' Store-then-notify, as elsewhere. The Specified flag below decides whether this
                ' purchase note number is written.
                Me.nroIntNotaFiscalCompraField = value
                Me.RaisePropertyChanged("nroIntNotaFiscalCompra")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNotaFiscalCompraSpecified() As Boolean
            Get
                Return Me.nroIntNotaFiscalCompraFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Set this to False to omit the element. Leaving the field at 0 with the flag True
                ' sends an explicit 0 instead.
                Me.nroIntNotaFiscalCompraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNotaFiscalCompraSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntNotaFiscalItem() As Long
            Get
                Return Me.nroIntNotaFiscalItemField
            End Get
            Set(ByVal value As Long)
                ' Identifies the nota fiscal item by its internal number and is written at Order
                ' 14.
                Me.nroIntNotaFiscalItemField = value
                Me.RaisePropertyChanged("nroIntNotaFiscalItem")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNotaFiscalItemSpecified() As Boolean
            Get
                Return Me.nroIntNotaFiscalItemFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Independent of the item number itself, so a stale True flag from an earlier use
                ' of the object will still send the old value.
                Me.nroIntNotaFiscalItemFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNotaFiscalItemSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntVeiculo() As Long
            Get
                Return Me.nroIntVeiculoField
            End Get
            Set(ByVal value As Long)
                ' Stores the internal vehicle number, which is written at Order 15 after the item
                ' number.
                Me.nroIntVeiculoField = value
                Me.RaisePropertyChanged("nroIntVeiculo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVeiculoSpecified() As Boolean
            Get
                Return Me.nroIntVeiculoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Assigning True or False raises the notification even if the flag already had
                ' that value.
                Me.nroIntVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVeiculoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property originario() As String
            Get
                Return Me.originarioField
            End Get
            Set(ByVal value As String)
                ' Stored as free text, with no Specified flag, so Nothing means the element is not
                ' written.
                Me.originarioField = value
                Me.RaisePropertyChanged("originario")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property pesquisarPeloNomeExato() As Boolean
            Get
                ' Returns False both when the element was sent as False and when it was absent,
                ' because no Specified flag separates those cases.
                Return Me.pesquisarPeloNomeExatoField
            End Get
            Set(ByVal value As Boolean)
                ' Each assignment also raises a notification for pesquisarPeloNomeExato, and the
                ' element is written on every serialization regardless.
                Me.pesquisarPeloNomeExatoField = value
                Me.RaisePropertyChanged("pesquisarPeloNomeExato")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property qtdInformada() As Long
            Get
                Return Me.qtdInformadaField
            End Get
            Set(ByVal value As Long)
                ' Negative or zero quantities are accepted here, because no range check exists in
                ' the setter.
                Me.qtdInformadaField = value
                Me.RaisePropertyChanged("qtdInformada")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdInformadaSpecified() As Boolean
            Get
                Return Me.qtdInformadaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Controls whether qtdInformada is written. Its default of False means the
                ' quantity is omitted until a caller opts in.
                Me.qtdInformadaFieldSpecified = value
                Me.RaisePropertyChanged("qtdInformadaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property tipoRelatorio() As Long
            Get
                Return Me.tipoRelatorioField
            End Get
            Set(ByVal value As Long)
                ' Stored as a raw code. Nothing in this class maps it to a meaning.
                Me.tipoRelatorioField = value
                Me.RaisePropertyChanged("tipoRelatorio")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoRelatorioSpecified() As Boolean
            Get
                Return Me.tipoRelatorioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' As with the other flags, the XmlIgnore attribute keeps this off the wire.
                Me.tipoRelatorioFieldSpecified = value
                Me.RaisePropertyChanged("tipoRelatorioSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property txtAbreviatura() As String
            Get
                Return Me.txtAbreviaturaField
            End Get
            Set(ByVal value As String)
                ' Stored and sent unchanged at Order 20.
                Me.txtAbreviaturaField = value
                Me.RaisePropertyChanged("txtAbreviatura")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property txtCor() As String
            Get
                Return Me.txtCorField
            End Get
            Set(ByVal value As String)
                ' Stored and sent unchanged at Order 21.
                Me.txtCorField = value
                Me.RaisePropertyChanged("txtCor")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property txtPlaca() As String
            Get
                Return Me.txtPlacaField
            End Get
            Set(ByVal value As String)
                ' The plate is the last element (Order 22) and is written exactly as assigned,
                ' with no normalization of case or separators.
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class alteraNotaFiscalItemResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The response payload. It stays Nothing if the reply carries no return element.
        ''' </summary>
        Private returnField As notaFiscalItemED

        ''' <summary>
        ''' The element is named "return". The brackets only escape the Visual Basic keyword, so
        ''' they do not appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As notaFiscalItemED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As notaFiscalItemED)
                Me.returnField = value
                ' The notification name is "return" without brackets, which matches the name that
                ' bindings see for this property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' Implements INotifyPropertyChanged so bound controls refresh when the response object is
        ''' filled in.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so the setters work without any
            ' subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class alteraNotaFiscalItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The single request argument, the item to be changed. It is serialized as an unqualified
        ''' arg0 element inside this wrapper.
        ''' </summary>
        Private arg0Field As notaFiscalItemED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As notaFiscalItemED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As notaFiscalItemED)
                Me.arg0Field = value
                ' Raised after the reference is replaced. Changes made inside the notaFiscalItemED
                ' object itself do not raise this event here.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class listaPlacasItensNotaFiscal
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The request for listing plates takes a whole notaFiscalED, not a single item, as its
        ''' only argument.
        ''' </summary>
        Private arg0Field As notaFiscalED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As notaFiscalED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As notaFiscalED)
                Me.arg0Field = value
                ' Notifies only on reassignment of arg0, never on edits to the nota fiscal it
                ' points to.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class excluiNotaFiscalItemResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This response has no members, so it serializes to an empty element. The service's delete
        ''' reply therefore carries no data back.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Nothing in this class calls this method, since there are no properties to notify
            ' about.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class excluiNotaFiscalItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The item to delete is passed as a full notaFiscalItemED under the arg0 element.
        ''' </summary>
        Private arg0Field As notaFiscalItemED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As notaFiscalItemED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As notaFiscalItemED)
                Me.arg0Field = value
                ' Fires on every assignment, including when the same item reference is set again.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class consultaUnicidadeNFResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The uniqueness check result has no Specified partner. If the reply omits the element, it
        ''' reads back as False, the same as an explicit False.
        ''' </summary>
        Private returnField As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As Boolean
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As Boolean)
                Me.returnField = value
                ' Raised with "return", the property name without its escape brackets.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class consultaUnicidadeNF
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The nota fiscal whose uniqueness is checked is sent whole as arg0.
        ''' </summary>
        Private arg0Field As notaFiscalED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As notaFiscalED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As notaFiscalED)
                Me.arg0Field = value
                ' Notifies after the new nota fiscal reference is stored.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class incluiNotaFiscalItemResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the item returned by the insert call. It is Nothing if the reply had no return
        ''' element.
        ''' </summary>
        Private returnField As notaFiscalItemED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As notaFiscalItemED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As notaFiscalItemED)
                Me.returnField = value
                ' The notification uses the bare name "return", the same as the other response
                ' classes.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class incluiNotaFiscalItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The item to insert is sent as arg0, the only child element of this request wrapper.
        ''' </summary>
        Private arg0Field As notaFiscalItemED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As notaFiscalItemED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As notaFiscalItemED)
                Me.arg0Field = value
                ' Store-then-notify, so a handler reading arg0 sees the newly assigned item.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as the sender, so one handler shared across several request objects can
            ' tell them apart.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
