' Defines four XML-serializable data classes, one holding arrays of documentoOrigemAvaliacaoVO and
' notaFiscalED records and three holding flat sets of text, number and date values. Each value
' lives in a private backing field exposed through a property whose setter stores the value and
' then raises PropertyChanged with the property's name, so bound views or other listeners see
' every assignment. Each Long and Date member is paired with a Boolean ...Specified property,
' which XmlSerializer reads to decide whether to write the element and sets when it reads one.
' Element order, namespaces and qualification come entirely from the attributes, and none of the
' classes calls another. Option Strict forbids implicit narrowing conversions and late binding in
' the file, and Option Explicit requires every variable to be declared.
Option Strict On
Option Explicit On


Namespace CdvNotaFiscalSoapWS
    
    ''' <summary>
    ''' Holds two arrays that travel together in one XML element. XmlType places the class in the
    ''' same XML namespace as relatorioApoioVO and in a different one from the two sucata classes
    ''' below. XmlSerializer matches incoming elements against this string, so it must equal the
    ''' service schema's namespace character for character. DesignerCategory("code") opens the file
    ''' in the code editor rather than a designer, and DebuggerStepThrough makes Step Into pass over
    ''' these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.service.example")>  _
    Public Class pesquisaNotaFiscalVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned, and the getter returns this same array reference rather
        ''' than a copy, so changing an element in place raises no PropertyChanged.
        ''' </summary>
        Private documentoOrigemAvaliacoesField() As documentoOrigemAvaliacaoVO
        
        Private notasFiscaisField() As notaFiscalED
        
        ''' <summary>
        ''' With XmlElement on an array, XmlSerializer writes each item as its own repeated
        ''' documentoOrigemAvaliacoes element directly inside the parent, with no wrapping element.
        ''' IsNullable lets a Nothing entry appear as an element marked xsi:nil instead of being
        ''' dropped. Form Unqualified writes the child elements without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("documentoOrigemAvaliacoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property documentoOrigemAvaliacoes() As documentoOrigemAvaliacaoVO()
            Get
                Return Me.documentoOrigemAvaliacoesField
            End Get
            Set
                ' Only replacing the whole array counts as a change here; the field is stored
                ' before the event fires, so a handler that reads the property back sees the new
                ' array.
                Me.documentoOrigemAvaliacoesField = value
                Me.RaisePropertyChanged("documentoOrigemAvaliacoes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places every notasFiscais element after all the documentoOrigemAvaliacoes
        ''' elements. Once any member of a class uses Order, XmlSerializer requires it on every
        ''' serialized member, so a property added here needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("notasFiscais", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property notasFiscais() As notaFiscalED()
            Get
                Return Me.notasFiscaisField
            End Get
            Set
                Me.notasFiscaisField = value
                Me.RaisePropertyChanged("notasFiscais")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in the class raises this event once per assignment, with no check whether
        ''' the value changed, so assigning the same array twice notifies twice.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter. In Visual Basic, RaiseEvent does nothing when no handler is
        ''' attached, so no Nothing test is needed. The name arrives as a literal string, so
        ''' renaming a property without editing the literal in its setter leaves listeners watching
        ''' the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds chassi text, a credenciado code, a date and a number, in the XML namespace shared with
    ''' pesquisaRelSucatasEstrangeirasVO. Its four elements follow Order 0 to 3, which is the
    ''' alphabetical order of their names. The two strings are omitted when Nothing, while the Date
    ''' and the Long depend on their Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.service.example/")>  _
    Public Class relatorioSucatasEstrangeirasVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed fields need no Specified flag: XmlSerializer leaves the element out when
        ''' the value is Nothing and writes an empty element for an empty string.
        ''' </summary>
        Private chassiField As String
        
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue, midnight on the first day of year 1, until assigned; a reader
        ''' sees that value when the data element was absent from the XML.
        ''' </summary>
        Private dataField As Date
        
        ''' <summary>
        ''' Linked to dataField by XmlSerializer's naming rule of member name plus Specified. When
        ''' False, the data element is not written at all; after reading, it is True only if the
        ''' element was present. Assigning data does not set this flag, so a date assigned while the
        ''' flag stays False is never sent.
        ''' </summary>
        Private dataFieldSpecified As Boolean
        
        ''' <summary>
        ''' Example: numero = 42 with numeroSpecified left False serializes no numero element, and
        ''' setting numeroSpecified True as well writes the element containing 42. Reading XML
        ''' without numero leaves numero at 0 and numeroSpecified False, which separates an absent
        ''' value from a real zero.
        ''' </summary>
        Private numeroField As Long
        
        Private numeroFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
                Me.RaisePropertyChanged("chassi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' With no DataType given, XmlSerializer writes a Date as xs:dateTime, so the time of day
        ''' travels with it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property data() As Date
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("data")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag from appearing as an element of its own, while XmlSerializer
        ''' still consults and sets it through the naming rule. Its setter raises its own
        ''' notification, separate from the one for data.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataSpecified() As Boolean
            Get
                Return Me.dataFieldSpecified
            End Get
            Set
                Me.dataFieldSpecified = value
                Me.RaisePropertyChanged("dataSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property numero() As Long
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
                Me.RaisePropertyChanged("numero")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as dataSpecified: this flag, not the value of numero, decides whether a
        ''' numero element exists in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroSpecified() As Boolean
            Get
                Return Me.numeroFieldSpecified
            End Get
            Set
                Me.numeroFieldSpecified = value
                Me.RaisePropertyChanged("numeroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared again in each class because the classes share no base type other than Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds chassi, codCredenciado, a pair of period dates and nroNotaEntrada. Every value-typed
    ''' member is optional through its own Specified flag, and the strings are optional by being
    ''' Nothing. It uses the same XML namespace as relatorioSucatasEstrangeirasVO, so both must
    ''' change together if the service's namespace changes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.service.example/")>  _
    Public Class pesquisaRelSucatasEstrangeirasVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private chassiField As String
        
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' dataPeriodoFim has Order 2 and dataPeriodoIni Order 3, following alphabetical order, so
        ''' the end date is written before the start date. Element order comes from Order alone, not
        ''' from the order in which values are assigned or from what the dates mean.
        ''' </summary>
        Private dataPeriodoFimField As Date
        
        ''' <summary>
        ''' Each end of the period has its own flag, so either bound can be sent alone. For example,
        ''' dataPeriodoIni with dataPeriodoIniSpecified True and dataPeriodoFimSpecified False
        ''' writes only the dataPeriodoIni element.
        ''' </summary>
        Private dataPeriodoFimFieldSpecified As Boolean
        
        Private dataPeriodoIniField As Date
        
        Private dataPeriodoIniFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as an xs:long. While nroNotaEntradaSpecified is False the number is dropped,
        ''' even if it is non-zero.
        ''' </summary>
        Private nroNotaEntradaField As Long
        
        Private nroNotaEntradaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The chassi and codCredenciado elements are written only when their strings are not
        ''' Nothing, so leaving either unset removes it from the XML entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
                Me.RaisePropertyChanged("chassi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dataPeriodoFim() As Date
            Get
                Return Me.dataPeriodoFimField
            End Get
            Set
                Me.dataPeriodoFimField = value
                Me.RaisePropertyChanged("dataPeriodoFim")
            End Set
        End Property
        
        ''' <summary>
        ''' Starts False like every flag in these classes, so a new instance sends neither period
        ''' date until the caller opts in.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataPeriodoFimSpecified() As Boolean
            Get
                Return Me.dataPeriodoFimFieldSpecified
            End Get
            Set
                Me.dataPeriodoFimFieldSpecified = value
                Me.RaisePropertyChanged("dataPeriodoFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dataPeriodoIni() As Date
            Get
                Return Me.dataPeriodoIniField
            End Get
            Set
                Me.dataPeriodoIniField = value
                Me.RaisePropertyChanged("dataPeriodoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataPeriodoIniSpecified() As Boolean
            Get
                Return Me.dataPeriodoIniFieldSpecified
            End Get
            Set
                Me.dataPeriodoIniFieldSpecified = value
                Me.RaisePropertyChanged("dataPeriodoIniSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroNotaEntrada() As Long
            Get
                Return Me.nroNotaEntradaField
            End Get
            Set
                Me.nroNotaEntradaField = value
                Me.RaisePropertyChanged("nroNotaEntrada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroNotaEntradaSpecified() As Boolean
            Get
                Return Me.nroNotaEntradaFieldSpecified
            End Get
            Set
                Me.nroNotaEntradaFieldSpecified = value
                Me.RaisePropertyChanged("nroNotaEntradaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners get one notification per assignment, including one for each Specified flag, so
        ''' setting a date and its flag produces two events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries 24 serialized elements, Order 0 through 23 in alphabetical order of name: twelve
    ''' strings, eleven Longs, each with a Specified flag, and one Boolean. It shares its XML
    ''' namespace with pesquisaNotaFiscalVO. An added member needs an Order value that puts it where
    ''' the schema expects, because XmlSerializer writes elements in Order sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.service.example")>  _
    Public Class relatorioApoioVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each Long field in this class is followed by its Boolean ...FieldSpecified partner, and
        ''' a Long reaches the XML only while that partner is True.
        ''' </summary>
        Private anoField As Long
        
        Private anoFieldSpecified As Boolean
        
        Private anoModeloField As Long
        
        Private anoModeloFieldSpecified As Boolean
        
        Private codCredenciadoField As String
        
        Private codTipoVeiculoField As Long
        
        Private codTipoVeiculoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Carried as a single string rather than a list, so any structure inside the text is
        ''' neither built nor checked here.
        ''' </summary>
        Private filhosComponenteField As String
        
        ''' <summary>
        ''' Typed as String, so whatever text the caller assigns is sent unchanged. It has no
        ''' Specified flag, and leaving it Nothing omits the element.
        ''' </summary>
        Private indGenericoField As String
        
        Private nomeMarcaField As String
        
        Private nomeModeloField As String
        
        Private nomeReduzidoField As String
        
        ''' <summary>
        ''' Unlike the nroInt... members, this number is a String, so it keeps any leading zeros,
        ''' accepts non-digit text and needs no Specified flag.
        ''' </summary>
        Private nroInformadoCdvField As String
        
        Private nroIntComponenteField As Long
        
        Private nroIntComponenteFieldSpecified As Boolean
        
        Private nroIntMarcaField As Long
        
        Private nroIntMarcaFieldSpecified As Boolean
        
        Private nroIntModeloField As Long
        
        Private nroIntModeloFieldSpecified As Boolean
        
        Private nroIntNotaFiscalCompraField As Long
        
        Private nroIntNotaFiscalCompraFieldSpecified As Boolean
        
        Private nroIntNotaFiscalItemField As Long
        
        Private nroIntNotaFiscalItemFieldSpecified As Boolean
        
        Private nroIntVeiculoField As Long
        
        Private nroIntVeiculoFieldSpecified As Boolean
        
        Private originarioField As String
        
        ''' <summary>
        ''' The only Boolean element and the only value-typed member without a Specified flag. It is
        ''' always written, as false when never assigned, so the XML cannot distinguish an explicit
        ''' false from an unset one.
        ''' </summary>
        Private pesquisarPeloNomeExatoField As Boolean
        
        Private qtdInformadaField As Long
        
        Private qtdInformadaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent as a plain Long; the setter accepts any value without a range check and, like the
        ''' others, depends on tipoRelatorioSpecified to be written.
        ''' </summary>
        Private tipoRelatorioField As Long
        
        Private tipoRelatorioFieldSpecified As Boolean
        
        Private txtAbreviaturaField As String
        
        Private txtChassiField As String
        
        Private txtCorField As String
        
        Private txtPlacaField As String
        
        ''' <summary>
        ''' Order 0 here, and the Order values rise by one per serialized member down to txtPlaca at
        ''' 23, with no gaps.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Long
            Get
                Return Me.anoField
            End Get
            Set
                Me.anoField = value
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: ano = 0 with anoSpecified True writes an ano element containing 0, while ano =
        ''' 5 with anoSpecified False writes nothing, so the flag decides presence, not the value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set
                Me.anoFieldSpecified = value
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anoModelo() As Long
            Get
                Return Me.anoModeloField
            End Get
            Set
                Me.anoModeloField = value
                Me.RaisePropertyChanged("anoModelo")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' codCredenciado sits between two Long members in the sequence; only alphabetical naming,
        ''' not type, decides its Order of 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property filhosComponente() As String
            Get
                Return Me.filhosComponenteField
            End Get
            Set
                Me.filhosComponenteField = value
                Me.RaisePropertyChanged("filhosComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indGenerico() As String
            Get
                Return Me.indGenericoField
            End Get
            Set
                Me.indGenericoField = value
                Me.RaisePropertyChanged("indGenerico")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set
                Me.nomeMarcaField = value
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroInformadoCdv() As String
            Get
                Return Me.nroInformadoCdvField
            End Get
            Set
                Me.nroInformadoCdvField = value
                Me.RaisePropertyChanged("nroInformadoCdv")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntComponente, nroIntMarca, nroIntModelo, nroIntNotaFiscalCompra,
        ''' nroIntNotaFiscalItem and nroIntVeiculo each need their own Specified flag set to True;
        ''' filling the number alone sends nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntModelo() As Long
            Get
                Return Me.nroIntModeloField
            End Get
            Set
                Me.nroIntModeloField = value
                Me.RaisePropertyChanged("nroIntModelo")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Like the neighbouring nroInt members, a value read from XML without this element stays 0
        ''' with its flag False, so a reader should test nroIntNotaFiscalCompraSpecified before
        ''' trusting the number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntNotaFiscalCompra() As Long
            Get
                Return Me.nroIntNotaFiscalCompraField
            End Get
            Set
                Me.nroIntNotaFiscalCompraField = value
                Me.RaisePropertyChanged("nroIntNotaFiscalCompra")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNotaFiscalCompraSpecified() As Boolean
            Get
                Return Me.nroIntNotaFiscalCompraFieldSpecified
            End Get
            Set
                Me.nroIntNotaFiscalCompraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNotaFiscalCompraSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntNotaFiscalItem() As Long
            Get
                Return Me.nroIntNotaFiscalItemField
            End Get
            Set
                Me.nroIntNotaFiscalItemField = value
                Me.RaisePropertyChanged("nroIntNotaFiscalItem")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntVeiculo() As Long
            Get
                Return Me.nroIntVeiculoField
            End Get
            Set
                Me.nroIntVeiculoField = value
                Me.RaisePropertyChanged("nroIntVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVeiculoSpecified() As Boolean
            Get
                Return Me.nroIntVeiculoFieldSpecified
            End Get
            Set
                Me.nroIntVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVeiculoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property originario() As String
            Get
                Return Me.originarioField
            End Get
            Set
                Me.originarioField = value
                Me.RaisePropertyChanged("originario")
            End Set
        End Property
        
        ''' <summary>
        ''' Because the flag is absent, this element appears in every serialized instance, at
        ''' position 17 between originario and qtdInformada.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property pesquisarPeloNomeExato() As Boolean
            Get
                Return Me.pesquisarPeloNomeExatoField
            End Get
            Set
                Me.pesquisarPeloNomeExatoField = value
                Me.RaisePropertyChanged("pesquisarPeloNomeExato")
            End Set
        End Property
        
        ''' <summary>
        ''' qtdInformada is a Long with its own flag, so a quantity of 0 is sent only when
        ''' qtdInformadaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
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
        ''' Assigning this property does not touch tipoRelatorioSpecified; the two must be set
        ''' separately for the value to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property tipoRelatorio() As Long
            Get
                Return Me.tipoRelatorioField
            End Get
            Set
                Me.tipoRelatorioField = value
                Me.RaisePropertyChanged("tipoRelatorio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoRelatorioSpecified() As Boolean
            Get
                Return Me.tipoRelatorioFieldSpecified
            End Get
            Set
                Me.tipoRelatorioFieldSpecified = value
                Me.RaisePropertyChanged("tipoRelatorioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property txtAbreviatura() As String
            Get
                Return Me.txtAbreviaturaField
            End Get
            Set
                Me.txtAbreviaturaField = value
                Me.RaisePropertyChanged("txtAbreviatura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property txtChassi() As String
            Get
                Return Me.txtChassiField
            End Get
            Set
                Me.txtChassiField = value
                Me.RaisePropertyChanged("txtChassi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property txtCor() As String
            Get
                Return Me.txtCorField
            End Get
            Set
                Me.txtCorField = value
                Me.RaisePropertyChanged("txtCor")
            End Set
        End Property
        
        ''' <summary>
        ''' txtPlaca is the last element at Order 23, so a new member sorted after it alphabetically
        ''' would take Order 24.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property txtPlaca() As String
            Get
                Return Me.txtPlacaField
            End Get
            Set
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised for every one of the 35 public properties of this class, once per assignment,
        ''' whether or not the value changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all setters of relatorioApoioVO; each literal name must match its property
        ''' exactly for bindings to refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
