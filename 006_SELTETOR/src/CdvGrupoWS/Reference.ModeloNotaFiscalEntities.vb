' Declares six data classes that XmlSerializer maps to and from XML elements: marcaED,
' tipoVeiculoED, modeloGenericoED, modeloAnoED, notaFiscalED and pessoaED. All six inherit
' baseOrgCdvED and keep one private backing field per public property. Every setter stores the
' value and then calls the inherited RaisePropertyChanged with the property's own name. Nesting
' links the classes: marcaED holds a tipoVeiculoED, notaFiscalED holds a pessoaED, and modeloAnoED
' holds a modeloED. Each Long or DateTime member is paired with a Boolean xxxSpecified flag, and
' the serializer writes that member only when the caller has set the flag to True.
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace CdvGrupoWS
    
    ''' <summary>
    ''' XmlType puts the marcaED complex type in the shared XML namespace used by five of the six
    ''' classes here. Serializable lets runtime serialization copy the private fields, including the
    ''' Specified flags. DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class marcaED
        Inherits SELTETOR.CdvGrupoWS.baseOrgCdvED
        
        ''' <summary>
        ''' A Nothing string here is left out of the XML on write, so strings need no Specified
        ''' flag; an empty string still produces an empty element.
        ''' </summary>
        Private nomeMarcaField As String
        
        ''' <summary>
        ''' A Long cannot be Nothing, so its default of 0 cannot mean "absent". The flag on the next
        ''' field records whether the value is real.
        ''' </summary>
        Private nroIntMarcaField As Long
        
        ''' <summary>
        ''' Backs nroIntMarcaSpecified. It starts as False, so a new marcaED writes no nroIntMarca
        ''' element until a caller sets the flag.
        ''' </summary>
        Private nroIntMarcaFieldSpecified As Boolean
        
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' Unqualified form writes the child element without the type's namespace. Order 0 puts it
        ''' first after any base-class elements, and a reader expects the elements of this class in
        ''' the sequence nomeMarca, nroIntMarca, tipoVeiculoED, tpSituacao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set
                ' Setters never compare the old and new value, so assigning the same value again
                ' still raises a change notification.
                Me.nomeMarcaField = value
                ' The name passed must match the property name exactly, because listeners that
                ' bind by name depend on it; renaming the property without changing this literal
                ' breaks them.
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning this property leaves nroIntMarcaSpecified unchanged. For example, with
        ''' nroIntMarca = 42 and the flag still False, the XML contains no nroIntMarca element, and
        ''' the receiver reads 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntMarca() As Long
            Get
                Return Me.nroIntMarcaField
            End Get
            Set
                ' On deserialization the serializer calls this setter and sets
                ' nroIntMarcaSpecified to True only when the element is present. An absent element
                ' leaves both at their defaults, 0 and False.
                Me.nroIntMarcaField = value
                Me.RaisePropertyChanged("nroIntMarca")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer recognises the "Specified"
        ''' suffix and uses it to decide whether nroIntMarca is emitted, and it sets it to True when
        ''' reading.
        ''' </summary>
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
        
        ''' <summary>
        ''' The property shares its name with its type. Inside this class, tipoVeiculoED in an As
        ''' clause still resolves to the type, so the declaration compiles. The nested object
        ''' becomes a child element whose own properties follow its Order values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                ' Only the reference is stored. Later edits made through the nested object raise
                ' notifications on that tipoVeiculoED, not on this marcaED. A Nothing value leaves
                ' the element out.
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a free-form string. No value range is enforced here, so any validation of
        ''' tpSituacao belongs to the caller or the receiving side.
        ''' </summary>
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
    ''' tipoVeiculoED is written standalone and also nested under marcaED.tipoVeiculoED. It uses the
    ''' same XML namespace as marcaED, so the nested element's type matches there.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoED
        Inherits SELTETOR.CdvGrupoWS.baseOrgCdvED
        
        ''' <summary>
        ''' String key with no Specified flag. It is omitted on write only when it is Nothing.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Backs codTipoVeiculo. Its 0 default is indistinguishable from a real 0 unless
        ''' codTipoVeiculoFieldSpecified is checked.
        ''' </summary>
        Private codTipoVeiculoField As Long
        
        Private codTipoVeiculoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtAbreviaturaField As String
        
        Private txtDescricaoField As String
        
        ''' <summary>
        ''' Order 0 makes codCredenciado the first element of this class. The numbering runs 0 to 4
        ''' with no gaps across the five serialized properties.
        ''' </summary>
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
        ''' To send a code, a caller must set both this property and codTipoVeiculoSpecified = True.
        ''' Setting the value alone writes nothing for it.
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
        ''' When reading, check this flag before trusting codTipoVeiculo. A False flag with
        ''' codTipoVeiculo = 0 means the element was absent.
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
        
        ''' <summary>
        ''' Order 3 places txtAbreviatura between tpSituacao and txtDescricao. Changing an Order
        ''' value changes the element sequence the other side must accept.
        ''' </summary>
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
        ''' Last element of tipoVeiculoED. Adding a new serialized property after it needs Order 5
        ''' or higher to keep this sequence intact.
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
    ''' Same pattern as marcaED with one optional Long identifier. Nothing outside this class in
    ''' this file holds a modeloGenericoED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloGenericoED
        Inherits SELTETOR.CdvGrupoWS.baseOrgCdvED
        
        ''' <summary>
        ''' Nothing here is left out of the XML on write. An empty string is written as an empty
        ''' element.
        ''' </summary>
        Private nomeModeloGenericoField As String
        
        ''' <summary>
        ''' Starts at 0. It is written only when the paired flag below is True.
        ''' </summary>
        Private nroIntModeloGenericoField As Long
        
        Private nroIntModeloGenericoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' First element of modeloGenericoED, written before nroIntModeloGenerico and tpSituacao.
        ''' </summary>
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
        ''' Assigning a value does not set nroIntModeloGenericoSpecified. Callers building a request
        ''' must set both, in either order.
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
        ''' When reading, the serializer sets this to True only if nroIntModeloGenerico was present
        ''' in the XML.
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
        ''' Order 2 is the last element of modeloGenericoED. Like the other tpSituacao members in
        ''' this file, it carries no Specified flag because it is a string.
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
    
    ''' <summary>
    ''' XmlType assigns this class a different XML namespace from the other five classes here.
    ''' Producing or accepting it under the shared namespace would make its type name not match on
    ''' the other side.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class modeloAnoED
        Inherits SELTETOR.CdvGrupoWS.baseOrgCdvED
        
        ''' <summary>
        ''' Backs ano. The value 0 is the default, so anoFieldSpecified, not the number itself,
        ''' shows whether a year was given.
        ''' </summary>
        Private anoField As Long
        
        ''' <summary>
        ''' Backs anoSpecified and starts as False, so a new modeloAnoED writes no ano element.
        ''' </summary>
        Private anoFieldSpecified As Boolean
        
        Private codCredenciadoField As String
        
        Private indAvaliacaoField As String
        
        ''' <summary>
        ''' Holds a modeloED reference that is written as a nested element. A Nothing value is
        ''' omitted.
        ''' </summary>
        Private modeloField As modeloED
        
        Private nroIntModeloAnoField As Long
        
        Private nroIntModeloAnoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' Unlike the other classes, the optional Long comes first here at Order 0. A document that
        ''' starts with codCredenciado simply leaves ano and anoSpecified at 0 and False.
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
        ''' Set anoSpecified = True together with ano when sending. For example, ano = 2 with the
        ''' flag False sends nothing for ano.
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
        
        ''' <summary>
        ''' Order 1. It follows ano when ano is present and comes first otherwise.
        ''' </summary>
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
        ''' indAvaliacao is a string and carries no Specified flag; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indAvaliacao() As String
            Get
                Return Me.indAvaliacaoField
            End Get
            Set
                Me.indAvaliacaoField = value
                Me.RaisePropertyChanged("indAvaliacao")
            End Set
        End Property
        
        ''' <summary>
        ''' The modeloED type is declared elsewhere in this namespace. Its own Order values decide
        ''' the layout inside the modelo element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property modelo() As modeloED
            Get
                Return Me.modeloField
            End Get
            Set
                ' Stores the reference as given. Changing the nested modeloED afterwards raises no
                ' notification on this modeloAnoED.
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
        ''' <summary>
        ''' Second optional Long in this class, at Order 4. It is written only when
        ''' nroIntModeloAnoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntModeloAno() As Long
            Get
                Return Me.nroIntModeloAnoField
            End Get
            Set
                Me.nroIntModeloAnoField = value
                Me.RaisePropertyChanged("nroIntModeloAno")
            End Set
        End Property
        
        ''' <summary>
        ''' When reading, this flag is True only if nroIntModeloAno appeared. Check it before
        ''' treating nroIntModeloAno = 0 as a real identifier.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloAnoSpecified() As Boolean
            Get
                Return Me.nroIntModeloAnoFieldSpecified
            End Get
            Set
                Me.nroIntModeloAnoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloAnoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 is the final element. The sequence is ano, codCredenciado, indAvaliacao, modelo,
        ''' nroIntModeloAno, tpSituacao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
    ''' notaFiscalED is the largest class here, with 21 serialized properties numbered Order 0 to
    ''' 20. It has four optional value members, each with a Specified flag, and it nests a pessoaED
    ''' under pessoa.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class notaFiscalED
        Inherits SELTETOR.CdvGrupoWS.baseOrgCdvED
        
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' A DateTime cannot be Nothing, so its default value would be written as a real timestamp.
        ''' dthEmissaoFieldSpecified guards against that.
        ''' </summary>
        Private dthEmissaoField As System.DateTime
        
        ''' <summary>
        ''' Starts as False, so dthEmissao is left out until a caller sets dthEmissaoSpecified.
        ''' </summary>
        Private dthEmissaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs dthNotaFinalizada and follows the same guarded pattern as dthEmissaoField.
        ''' </summary>
        Private dthNotaFinalizadaField As System.DateTime
        
        Private dthNotaFinalizadaFieldSpecified As Boolean
        
        Private indDigitacaoFinalizadaField As String
        
        Private nomePessoaField As String
        
        Private nroCfopField As String
        
        Private nroChaveAcessoNFeField As String
        
        Private nroCnpjcpfField As String
        
        Private nroInscEstadualField As String
        
        ''' <summary>
        ''' Backs nroIntNotaFiscal. The value 0 is ambiguous unless nroIntNotaFiscalFieldSpecified
        ''' is checked.
        ''' </summary>
        Private nroIntNotaFiscalField As Long
        
        Private nroIntNotaFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Numeric invoice number. nroNumeroInformadoCdvField below is a separate string member,
        ''' and the two are not linked in code.
        ''' </summary>
        Private nroNumeroField As Long
        
        Private nroNumeroFieldSpecified As Boolean
        
        Private nroNumeroInformadoCdvField As String
        
        Private nroProtocoloNFeField As String
        
        Private nroSerieField As String
        
        Private nroTelefoneField As String
        
        ''' <summary>
        ''' Nested pessoaED reference. It is serialized in full as a child element at Order 15.
        ''' </summary>
        Private pessoaField As pessoaED
        
        Private tpNotaFiscalField As String
        
        Private tpOperacaoField As String
        
        Private tpSituacaoField As String
        
        Private txtEmailField As String
        
        Private txtObsField As String
        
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
        ''' XmlSerializer writes this as an xs:dateTime. The DateTime Kind decides whether an
        ''' offset, a "Z" or no zone is appended, so the Kind set by the caller affects what the
        ''' receiver sees.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthEmissao() As System.DateTime
            Get
                Return Me.dthEmissaoField
            End Get
            Set
                ' Setting the date does not set dthEmissaoSpecified. Forgetting the flag silently
                ' drops the emission date from the XML.
                Me.dthEmissaoField = value
                Me.RaisePropertyChanged("dthEmissao")
            End Set
        End Property
        
        ''' <summary>
        ''' On read, a True value means dthEmissao came from the XML. A False value means dthEmissao
        ''' is still the DateTime default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEmissaoSpecified() As Boolean
            Get
                Return Me.dthEmissaoFieldSpecified
            End Get
            Set
                Me.dthEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("dthEmissaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Optional timestamp at Order 2. It is emitted only when dthNotaFinalizadaSpecified is
        ''' True, on the same rule as dthEmissao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthNotaFinalizada() As System.DateTime
            Get
                Return Me.dthNotaFinalizadaField
            End Get
            Set
                Me.dthNotaFinalizadaField = value
                Me.RaisePropertyChanged("dthNotaFinalizada")
            End Set
        End Property
        
        ''' <summary>
        ''' Callers that clear a finalized timestamp must set this back to False. Resetting
        ''' dthNotaFinalizada alone would still write the default DateTime.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthNotaFinalizadaSpecified() As Boolean
            Get
                Return Me.dthNotaFinalizadaFieldSpecified
            End Get
            Set
                Me.dthNotaFinalizadaFieldSpecified = value
                Me.RaisePropertyChanged("dthNotaFinalizadaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String indicator with no value range enforced here. Nothing omits the element, and any
        ''' text is passed through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indDigitacaoFinalizada() As String
            Get
                Return Me.indDigitacaoFinalizadaField
            End Get
            Set
                Me.indDigitacaoFinalizadaField = value
                Me.RaisePropertyChanged("indDigitacaoFinalizada")
            End Set
        End Property
        
        ''' <summary>
        ''' nomePessoa here is independent of pessoa.nomePessoa. Setting one does not update the
        ''' other, so both may need filling.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomePessoa() As String
            Get
                Return Me.nomePessoaField
            End Get
            Set
                Me.nomePessoaField = value
                Me.RaisePropertyChanged("nomePessoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroCfop() As String
            Get
                Return Me.nroCfopField
            End Get
            Set
                Me.nroCfopField = value
                Me.RaisePropertyChanged("nroCfop")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and written as an opaque string. No length or format check is made in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroChaveAcessoNFe() As String
            Get
                Return Me.nroChaveAcessoNFeField
            End Get
            Set
                Me.nroChaveAcessoNFeField = value
                Me.RaisePropertyChanged("nroChaveAcessoNFe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroCnpjcpf() As String
            Get
                Return Me.nroCnpjcpfField
            End Get
            Set
                Me.nroCnpjcpfField = value
                Me.RaisePropertyChanged("nroCnpjcpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroInscEstadual() As String
            Get
                Return Me.nroInscEstadualField
            End Get
            Set
                Me.nroInscEstadualField = value
                Me.RaisePropertyChanged("nroInscEstadual")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9. Written only with nroIntNotaFiscalSpecified = True; for example, setting 1001
        ''' alone produces no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntNotaFiscal() As Long
            Get
                Return Me.nroIntNotaFiscalField
            End Get
            Set
                Me.nroIntNotaFiscalField = value
                Me.RaisePropertyChanged("nroIntNotaFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' When reading, this flag is True only if nroIntNotaFiscal was present. Check it before
        ''' using the identifier.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNotaFiscalSpecified() As Boolean
            Get
                Return Me.nroIntNotaFiscalFieldSpecified
            End Get
            Set
                Me.nroIntNotaFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNotaFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10, a Long guarded by nroNumeroSpecified. pessoaED has a property with the same
        ''' name declared As String, so the two cannot be copied across without converting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroNumero() As Long
            Get
                Return Me.nroNumeroField
            End Get
            Set
                Me.nroNumeroField = value
                Me.RaisePropertyChanged("nroNumero")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for nroNumero to be written. After a read, a False value means nroNumero =
        ''' 0 is only the default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroNumeroSpecified() As Boolean
            Get
                Return Me.nroNumeroFieldSpecified
            End Get
            Set
                Me.nroNumeroFieldSpecified = value
                Me.RaisePropertyChanged("nroNumeroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String companion to nroNumero at Order 11. Nothing here keeps its text in step with the
        ''' numeric nroNumero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroNumeroInformadoCdv() As String
            Get
                Return Me.nroNumeroInformadoCdvField
            End Get
            Set
                Me.nroNumeroInformadoCdvField = value
                Me.RaisePropertyChanged("nroNumeroInformadoCdv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProtocoloNFe() As String
            Get
                Return Me.nroProtocoloNFeField
            End Get
            Set
                Me.nroProtocoloNFeField = value
                Me.RaisePropertyChanged("nroProtocoloNFe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroSerie() As String
            Get
                Return Me.nroSerieField
            End Get
            Set
                Me.nroSerieField = value
                Me.RaisePropertyChanged("nroSerie")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroTelefone() As String
            Get
                Return Me.nroTelefoneField
            End Get
            Set
                Me.nroTelefoneField = value
                Me.RaisePropertyChanged("nroTelefone")
            End Set
        End Property
        
        ''' <summary>
        ''' Child element at Order 15 containing every pessoaED property in that class's own order.
        ''' A Nothing reference omits the whole element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property pessoa() As pessoaED
            Get
                Return Me.pessoaField
            End Get
            Set
                ' Only the reference is kept. Edits made through the pessoaED afterwards raise
                ' notifications on that object, not on this invoice.
                Me.pessoaField = value
                Me.RaisePropertyChanged("pessoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpNotaFiscal() As String
            Get
                Return Me.tpNotaFiscalField
            End Get
            Set
                Me.tpNotaFiscalField = value
                Me.RaisePropertyChanged("tpNotaFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tpOperacao() As String
            Get
                Return Me.tpOperacaoField
            End Get
            Set
                Me.tpOperacaoField = value
                Me.RaisePropertyChanged("tpOperacao")
            End Set
        End Property
        
        ''' <summary>
        ''' tpSituacao sits at Order 18 here, while it sits at Order 20 in pessoaED. The position is
        ''' per class, not shared.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property txtEmail() As String
            Get
                Return Me.txtEmailField
            End Get
            Set
                Me.txtEmailField = value
                Me.RaisePropertyChanged("txtEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of notaFiscalED at Order 20. A new property should take Order 21 or higher
        ''' so the existing sequence stays the same.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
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
    ''' pessoaED is written standalone or nested in notaFiscalED.pessoa. It shares the XML namespace
    ''' of notaFiscalED, which the nested element's type requires.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class pessoaED
        Inherits SELTETOR.CdvGrupoWS.baseOrgCdvED
        
        Private codCredenciadoField As String
        
        Private codCredenciadoCadastroField As String
        
        ''' <summary>
        ''' Backs codMunicipio. Its 0 default is only meaningful together with
        ''' codMunicipioFieldSpecified.
        ''' </summary>
        Private codMunicipioField As Long
        
        Private codMunicipioFieldSpecified As Boolean
        
        Private indClienteField As String
        
        Private indFornecedorField As String
        
        Private indNegociadorField As String
        
        Private nomeBairroField As String
        
        Private nomeFantasiaField As String
        
        Private nomeLogradouroField As String
        
        Private nomePessoaField As String
        
        Private nroCelularField As String
        
        Private nroCepField As String
        
        Private nroCnpjcpfField As String
        
        Private nroInscEstadualField As String
        
        ''' <summary>
        ''' Backs nroIntPessoa. Like the other identifiers in this file, it is paired with a
        ''' Specified flag on the next field.
        ''' </summary>
        Private nroIntPessoaField As Long
        
        Private nroIntPessoaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a String, unlike notaFiscalED.nroNumero, which is a Long. Text such as a
        ''' suffix after the digits survives here.
        ''' </summary>
        Private nroNumeroField As String
        
        Private nroRgField As String
        
        Private nroTelefoneField As String
        
        Private tpIntegradoField As String
        
        Private tpPessoaField As String
        
        Private tpSituacaoField As String
        
        Private txtComplementoField As String
        
        Private txtEmailField As String
        
        Private txtUfField As String
        
        ''' <summary>
        ''' Order 0 of 24 serialized properties numbered 0 to 23. The Specified flags are XmlIgnore
        ''' and take no position.
        ''' </summary>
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
        Public Property codCredenciadoCadastro() As String
            Get
                Return Me.codCredenciadoCadastroField
            End Get
            Set
                Me.codCredenciadoCadastroField = value
                Me.RaisePropertyChanged("codCredenciadoCadastro")
            End Set
        End Property
        
        ''' <summary>
        ''' Optional Long at Order 2. Set codMunicipioSpecified = True as well, or the value is not
        ''' sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codMunicipio() As Long
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        ''' <summary>
        ''' When reading, the serializer sets this to True only if codMunicipio appeared. A False
        ''' value with codMunicipio = 0 means absent.
        ''' </summary>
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
        ''' The three ind* strings at Orders 3 to 5 are independent. This class does not check them
        ''' against each other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indCliente() As String
            Get
                Return Me.indClienteField
            End Get
            Set
                Me.indClienteField = value
                Me.RaisePropertyChanged("indCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indFornecedor() As String
            Get
                Return Me.indFornecedorField
            End Get
            Set
                Me.indFornecedorField = value
                Me.RaisePropertyChanged("indFornecedor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indNegociador() As String
            Get
                Return Me.indNegociadorField
            End Get
            Set
                Me.indNegociadorField = value
                Me.RaisePropertyChanged("indNegociador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nomeBairro() As String
            Get
                Return Me.nomeBairroField
            End Get
            Set
                Me.nomeBairroField = value
                Me.RaisePropertyChanged("nomeBairro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeFantasia() As String
            Get
                Return Me.nomeFantasiaField
            End Get
            Set
                Me.nomeFantasiaField = value
                Me.RaisePropertyChanged("nomeFantasia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nomeLogradouro() As String
            Get
                Return Me.nomeLogradouroField
            End Get
            Set
                Me.nomeLogradouroField = value
                Me.RaisePropertyChanged("nomeLogradouro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nomePessoa() As String
            Get
                Return Me.nomePessoaField
            End Get
            Set
                Me.nomePessoaField = value
                Me.RaisePropertyChanged("nomePessoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroCelular() As String
            Get
                Return Me.nroCelularField
            End Get
            Set
                Me.nroCelularField = value
                Me.RaisePropertyChanged("nroCelular")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroCep() As String
            Get
                Return Me.nroCepField
            End Get
            Set
                Me.nroCepField = value
                Me.RaisePropertyChanged("nroCep")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroCnpjcpf() As String
            Get
                Return Me.nroCnpjcpfField
            End Get
            Set
                Me.nroCnpjcpfField = value
                Me.RaisePropertyChanged("nroCnpjcpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroInscEstadual() As String
            Get
                Return Me.nroInscEstadualField
            End Get
            Set
                Me.nroInscEstadualField = value
                Me.RaisePropertyChanged("nroInscEstadual")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14. Written only when nroIntPessoaSpecified is True; for example, nroIntPessoa = 7
        ''' with the flag False produces no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntPessoa() As Long
            Get
                Return Me.nroIntPessoaField
            End Get
            Set
                Me.nroIntPessoaField = value
                Me.RaisePropertyChanged("nroIntPessoa")
            End Set
        End Property
        
        ''' <summary>
        ''' Reset this to False when clearing nroIntPessoa. Setting the value back to 0 alone would
        ''' still write a 0 element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPessoaSpecified() As Boolean
            Get
                Return Me.nroIntPessoaFieldSpecified
            End Get
            Set
                Me.nroIntPessoaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPessoaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 15. It has no Specified flag because Nothing already means absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroNumero() As String
            Get
                Return Me.nroNumeroField
            End Get
            Set
                Me.nroNumeroField = value
                Me.RaisePropertyChanged("nroNumero")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroRg() As String
            Get
                Return Me.nroRgField
            End Get
            Set
                Me.nroRgField = value
                Me.RaisePropertyChanged("nroRg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroTelefone() As String
            Get
                Return Me.nroTelefoneField
            End Get
            Set
                Me.nroTelefoneField = value
                Me.RaisePropertyChanged("nroTelefone")
            End Set
        End Property
        
        ''' <summary>
        ''' tpIntegrado and tpPessoa at Orders 18 and 19 are plain strings. Any allowed values are
        ''' not enforced in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property tpIntegrado() As String
            Get
                Return Me.tpIntegradoField
            End Get
            Set
                Me.tpIntegradoField = value
                Me.RaisePropertyChanged("tpIntegrado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property tpPessoa() As String
            Get
                Return Me.tpPessoaField
            End Get
            Set
                Me.tpPessoaField = value
                Me.RaisePropertyChanged("tpPessoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property txtComplemento() As String
            Get
                Return Me.txtComplementoField
            End Get
            Set
                Me.txtComplementoField = value
                Me.RaisePropertyChanged("txtComplemento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property txtEmail() As String
            Get
                Return Me.txtEmailField
            End Get
            Set
                Me.txtEmailField = value
                Me.RaisePropertyChanged("txtEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' Final element of pessoaED at Order 23. Like every setter in this file, it stores the
        ''' value and then raises the notification with the matching name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property txtUf() As String
            Get
                Return Me.txtUfField
            End Get
            Set
                Me.txtUfField = value
                Me.RaisePropertyChanged("txtUf")
            End Set
        End Property
    End Class
    
End Namespace
