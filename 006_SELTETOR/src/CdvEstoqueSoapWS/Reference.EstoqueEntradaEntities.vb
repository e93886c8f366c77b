' Declares XML-serializable data classes for the CdvEstoqueSoapWS service: pecaED, tipoVeiculoED,
' credenciadoPatioED, estoqueEntradaED and modeloED, each derived from appED. Every value lives in
' a private backing field, and each public setter stores the value and then calls the inherited
' RaisePropertyChanged with the property's name. XmlSerializer maps each property to an
' unqualified child element named after it, in the sequence set by its Order, so property names
' and Order numbers together form the wire contract. Each numeric or Date property has an
' XmlIgnore'd ...Specified flag that decides whether it is sent. estoqueEntradaED links the
' others, nesting modeloED and further estoqueEntradaED instances.
Namespace CdvEstoqueSoapWS

    ''' <summary>
    ''' Every class in this namespace carries the same attributes. Serializable lets runtime
    ''' serialization copy the backing fields, Specified flags included. DebuggerStepThrough makes
    ''' the debugger step over the accessors. DesignerCategory("code") keeps the designer from
    ''' opening the class as a component. XmlType places the type in the service's XML namespace,
    ''' while its child elements, marked Unqualified, carry no namespace of their own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class pecaED
        Inherits SELTETOR.CdvEstoqueSoapWS.appED

        ''' <summary>
        ''' String backing fields start as Nothing. A property that is still Nothing at
        ''' serialization produces no element, because none of these string elements is marked
        ''' nullable. An empty string, by contrast, is written as an empty element, so the receiver
        ''' can tell the two cases apart.
        ''' </summary>
        Private indAptaReposicaoField As String

        Private indConjuntoField As String

        Private indDiversaField As String

        Private nomeCompletoField As String

        Private nomeReduzidoField As String

        ''' <summary>
        ''' Starts at 0, which is also a legal Long value. Only nroIntPecaFieldSpecified can tell an
        ''' unset number apart from an explicit zero.
        ''' </summary>
        Private nroIntPecaField As Long

        Private nroIntPecaFieldSpecified As Boolean

        Private nroIntPecaOrigemField As Long

        Private nroIntPecaOrigemFieldSpecified As Boolean

        Private tpSituacaoField As String

        Private txtObsField As String

        ''' <summary>
        ''' Order values are counted per class, starting from 0. Once any member carries an Order,
        ''' XmlSerializer requires one on every element member. A property added to this class
        ''' therefore needs its own number (9 is the next free one), or constructing the serializer
        ''' for the type throws.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property indAptaReposicao() As String
            Get
                Return Me.indAptaReposicaoField
            End Get
            Set
                Me.indAptaReposicaoField = value
                ' Called after the assignment, so anything it triggers that reads indAptaReposicao
                ' sees the new value. The name is a string literal, so renaming the property also
                ' means editing this string; every setter in the namespace follows the same
                ' pattern.
                Me.RaisePropertyChanged("indAptaReposicao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indConjunto() As String
            Get
                Return Me.indConjuntoField
            End Get
            Set
                Me.indConjuntoField = value
                Me.RaisePropertyChanged("indConjunto")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indDiversa() As String
            Get
                Return Me.indDiversaField
            End Get
            Set
                Me.indDiversaField = value
                Me.RaisePropertyChanged("indDiversa")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeCompleto() As String
            Get
                Return Me.nomeCompletoField
            End Get
            Set
                Me.nomeCompletoField = value
                Me.RaisePropertyChanged("nomeCompleto")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntPeca() As Long
            Get
                Return Me.nroIntPecaField
            End Get
            Set
                Me.nroIntPecaField = value
                Me.RaisePropertyChanged("nroIntPeca")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer checks this flag when writing: while it is False the nroIntPeca element is
        ''' left out entirely, even if nroIntPeca holds a non-zero value. When reading, the
        ''' serializer sets the flag to True if the element was present. Setting nroIntPeca alone is
        ''' therefore not enough to send it. XmlIgnore keeps the flag itself off the wire.
        ''' </summary>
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

        ''' <summary>
        ''' Follows the same pattern as nroIntPeca. For example, setting nroIntPecaOrigem = 42 and
        ''' leaving nroIntPecaOrigemSpecified False sends no nroIntPecaOrigem element, so the
        ''' receiver sees the value as absent rather than as 42.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntPecaOrigem() As Long
            Get
                Return Me.nroIntPecaOrigemField
            End Get
            Set
                Me.nroIntPecaOrigemField = value
                Me.RaisePropertyChanged("nroIntPecaOrigem")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPecaOrigemSpecified() As Boolean
            Get
                Return Me.nroIntPecaOrigemFieldSpecified
            End Get
            Set
                Me.nroIntPecaOrigemFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPecaOrigemSpecified")
            End Set
        End Property

        ''' <summary>
        ''' tpSituacao appears in every class of this namespace, each time with its own Order (here
        ''' 7). Each class serializes its own copy independently of the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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
    ''' Referenced by modeloED through its tipoVeiculoED property. The one-line ": Inherits appED"
    ''' form with the short base name declares the same base class as the qualified Inherits lines
    ''' of the other classes, because the class sits in the same namespace as appED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoED : Inherits appED

        Private codCredenciadoField As String

        ''' <summary>
        ''' System.Int64 is the same type as Long, so this field is serialized as xs:long like the
        ''' other Long members. Its default of 0 is ambiguous without codTipoVeiculoFieldSpecified.
        ''' </summary>
        Private codTipoVeiculoField As System.Int64

        Private codTipoVeiculoFieldSpecified As Boolean

        Private tpSituacaoField As String

        Private txtAbreviaturaField As String

        Private txtDescricaoField As String

        ''' <summary>
        ''' Order numbering restarts for each class, so codCredenciado is 0 here as well. Any
        ''' elements contributed by the base appED are written before the elements of this class.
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
        Public Property codTipoVeiculo() As System.Int64
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property

        ''' <summary>
        ''' On an object read from a response, this is True only if the response contained
        ''' codTipoVeiculo. A False flag together with codTipoVeiculo = 0 means the code was
        ''' missing, not that it was zero.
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
    ''' Groups five Long values (codLogradouro, codMunicipio, nroCep, nroIntCredenciadoPatio,
    ''' nroPatio), each gated by its own Specified flag, with String members that are simply omitted
    ''' when Nothing. Its Order values run from 0 to 14 without gaps.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class credenciadoPatioED
        Inherits SELTETOR.CdvEstoqueSoapWS.appED

        Private codCredenciadoField As String

        Private codLogradouroField As Long

        Private codLogradouroFieldSpecified As Boolean

        Private codMunicipioField As Long

        Private codMunicipioFieldSpecified As Boolean

        Private nomeMunicipioField As String

        ''' <summary>
        ''' Held as a Long, so a leading zero in a textual form does not survive. For example,
        ''' parsing "01234567" into this property gives 1234567, and that is the value serialized.
        ''' It is sent only while nroCepFieldSpecified is True.
        ''' </summary>
        Private nroCepField As Long

        Private nroCepFieldSpecified As Boolean

        Private nroIntCredenciadoPatioField As Long

        Private nroIntCredenciadoPatioFieldSpecified As Boolean

        ''' <summary>
        ''' Held as a String, unlike the Long members of this class whose names begin the same way.
        ''' Its text is sent exactly as given, it has no Specified flag, and Nothing leaves the
        ''' element out.
        ''' </summary>
        Private nroNumeroField As String

        Private nroPatioField As Long

        Private nroPatioFieldSpecified As Boolean

        Private tpPatioField As String

        Private tpSituacaoField As String

        Private txtBairroField As String

        Private txtComplementoField As String

        Private txtDescricaoPatioField As String

        Private txtLogradouroField As String

        Private txtUfField As String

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
        Public Property codLogradouro() As Long
            Get
                Return Me.codLogradouroField
            End Get
            Set
                Me.codLogradouroField = value
                Me.RaisePropertyChanged("codLogradouro")
            End Set
        End Property

        ''' <summary>
        ''' Each Specified flag belongs to the property declared just above it. To send
        ''' codLogradouro = 15, set codLogradouro = 15 and codLogradouroSpecified = True, in either
        ''' order, before serializing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codLogradouroSpecified() As Boolean
            Get
                Return Me.codLogradouroFieldSpecified
            End Get
            Set
                Me.codLogradouroFieldSpecified = value
                Me.RaisePropertyChanged("codLogradouroSpecified")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroCep() As Long
            Get
                Return Me.nroCepField
            End Get
            Set
                Me.nroCepField = value
                Me.RaisePropertyChanged("nroCep")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCepSpecified() As Boolean
            Get
                Return Me.nroCepFieldSpecified
            End Get
            Set
                Me.nroCepFieldSpecified = value
                Me.RaisePropertyChanged("nroCepSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntCredenciadoPatio() As Long
            Get
                Return Me.nroIntCredenciadoPatioField
            End Get
            Set
                Me.nroIntCredenciadoPatioField = value
                Me.RaisePropertyChanged("nroIntCredenciadoPatio")
            End Set
        End Property

        ''' <summary>
        ''' Code that reads nroIntCredenciadoPatio from a received object should check this flag
        ''' first. When the element is absent, the number keeps its default of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCredenciadoPatioSpecified() As Boolean
            Get
                Return Me.nroIntCredenciadoPatioFieldSpecified
            End Get
            Set
                Me.nroIntCredenciadoPatioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCredenciadoPatioSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroNumero() As String
            Get
                Return Me.nroNumeroField
            End Get
            Set
                Me.nroNumeroField = value
                Me.RaisePropertyChanged("nroNumero")
            End Set
        End Property

        ''' <summary>
        ''' Shares the Long-plus-flag pattern. Order 7 places it between the String nroNumero and
        ''' tpPatio, so the Long and String members of this class are interleaved in the XML rather
        ''' than grouped by type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroPatio() As Long
            Get
                Return Me.nroPatioField
            End Get
            Set
                Me.nroPatioField = value
                Me.RaisePropertyChanged("nroPatio")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroPatioSpecified() As Boolean
            Get
                Return Me.nroPatioFieldSpecified
            End Get
            Set
                Me.nroPatioFieldSpecified = value
                Me.RaisePropertyChanged("nroPatioSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tpPatio() As String
            Get
                Return Me.tpPatioField
            End Get
            Set
                Me.tpPatioField = value
                Me.RaisePropertyChanged("tpPatio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property txtBairro() As String
            Get
                Return Me.txtBairroField
            End Get
            Set
                Me.txtBairroField = value
                Me.RaisePropertyChanged("txtBairro")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtComplemento() As String
            Get
                Return Me.txtComplementoField
            End Get
            Set
                Me.txtComplementoField = value
                Me.RaisePropertyChanged("txtComplemento")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property txtDescricaoPatio() As String
            Get
                Return Me.txtDescricaoPatioField
            End Get
            Set
                Me.txtDescricaoPatioField = value
                Me.RaisePropertyChanged("txtDescricaoPatio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property txtLogradouro() As String
            Get
                Return Me.txtLogradouroField
            End Get
            Set
                Me.txtLogradouroField = value
                Me.RaisePropertyChanged("txtLogradouro")
            End Set
        End Property

        ''' <summary>
        ''' Order 14 is the last element of this class. A new property must take 15 or later to
        ''' leave the existing element sequence unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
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

    ''' <summary>
    ''' Refers to componenteED, modeloED, modeloAnoED, notaFiscalED and veiculoED instances, and to
    ''' other estoqueEntradaED instances through estoqueEntradaOrigem and listaFilhos, which makes
    ''' the structure recursive. XmlSerializer follows references without tracking object identity.
    ''' A graph passed to it must not contain a cycle, such as a child whose estoqueEntradaOrigem
    ''' points back to its parent, and an instance reached twice is written twice.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueEntradaED
        Inherits SELTETOR.CdvEstoqueSoapWS.appED

        Private codCredenciadoField As String

        Private codSitPecaEstoqueField As Long

        Private codSitPecaEstoqueFieldSpecified As Boolean

        ''' <summary>
        ''' Object references have no Specified flag. Nothing leaves the element out, and any
        ''' non-Nothing instance is written in full as a nested element at its Order.
        ''' </summary>
        Private componenteField As componenteED

        Private dthInclusaoField As Date

        Private dthInclusaoFieldSpecified As Boolean

        ''' <summary>
        ''' Holds another estoqueEntradaED, so one entry can carry a chain of origins. Each link is
        ''' serialized as one more level of nesting inside the previous one.
        ''' </summary>
        Private estoqueEntradaOrigemField As estoqueEntradaED

        Private indAcopladaField As String

        Private indAtualizaPaiField As String

        Private indEstrangeiroField As String

        Private indNotaFiscalInativadaField As String

        Private indPendenteValidacaoCalmetecField As String

        ''' <summary>
        ''' An array of the same type as this class. Each element can have its own listaFilhos, so
        ''' the array forms a tree whose depth is limited only by the data.
        ''' </summary>
        Private listaFilhosField() As estoqueEntradaED

        Private modeloField As modeloED

        Private modeloAnoField As modeloAnoED

        Private notaFiscalEntradaField As notaFiscalED

        Private nroGrupoComponenteField As Long

        Private nroGrupoComponenteFieldSpecified As Boolean

        Private nroIntEstoqueEntradaField As Long

        Private nroIntEstoqueEntradaFieldSpecified As Boolean

        Private qtdInformadaField As Long

        Private qtdInformadaFieldSpecified As Boolean

        Private qtdSaidaField As Long

        Private qtdSaidaFieldSpecified As Boolean

        Private tpSituacaoField As String

        Private tpTelaCadastroField As Integer

        Private tpTelaCadastroFieldSpecified As Boolean

        Private txtObsField As String

        Private veiculoField As veiculoED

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
        Public Property codSitPecaEstoque() As Long
            Get
                Return Me.codSitPecaEstoqueField
            End Get
            Set
                Me.codSitPecaEstoqueField = value
                Me.RaisePropertyChanged("codSitPecaEstoque")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSitPecaEstoqueSpecified() As Boolean
            Get
                Return Me.codSitPecaEstoqueFieldSpecified
            End Get
            Set
                Me.codSitPecaEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("codSitPecaEstoqueSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' Written as an xs:dateTime, and only while dthInclusaoSpecified is True. Without the
        ''' flag, the default Date value could not be distinguished from a real timestamp.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthInclusao() As Date
            Get
                Return Me.dthInclusaoField
            End Get
            Set
                Me.dthInclusaoField = value
                Me.RaisePropertyChanged("dthInclusao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInclusaoSpecified() As Boolean
            Get
                Return Me.dthInclusaoFieldSpecified
            End Get
            Set
                Me.dthInclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 4 places the whole nested origin entry, including its own children, between
        ''' dthInclusao and indAcoplada in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property estoqueEntradaOrigem() As estoqueEntradaED
            Get
                Return Me.estoqueEntradaOrigemField
            End Get
            Set
                Me.estoqueEntradaOrigemField = value
                Me.RaisePropertyChanged("estoqueEntradaOrigem")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAcoplada() As String
            Get
                Return Me.indAcopladaField
            End Get
            Set
                Me.indAcopladaField = value
                Me.RaisePropertyChanged("indAcoplada")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indAtualizaPai() As String
            Get
                Return Me.indAtualizaPaiField
            End Get
            Set
                Me.indAtualizaPaiField = value
                Me.RaisePropertyChanged("indAtualizaPai")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indEstrangeiro() As String
            Get
                Return Me.indEstrangeiroField
            End Get
            Set
                Me.indEstrangeiroField = value
                Me.RaisePropertyChanged("indEstrangeiro")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indNotaFiscalInativada() As String
            Get
                Return Me.indNotaFiscalInativadaField
            End Get
            Set
                Me.indNotaFiscalInativadaField = value
                Me.RaisePropertyChanged("indNotaFiscalInativada")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indPendenteValidacaoCalmetec() As String
            Get
                Return Me.indPendenteValidacaoCalmetecField
            End Get
            Set
                Me.indPendenteValidacaoCalmetecField = value
                Me.RaisePropertyChanged("indPendenteValidacaoCalmetec")
            End Set
        End Property

        ''' <summary>
        ''' Written as repeated sibling elements named listaFilhos, with no wrapping element around
        ''' them. IsNullable lets a Nothing entry inside the array be sent as an element marked
        ''' xsi:nil, so that entry keeps its position. An array that is itself Nothing writes no
        ''' listaFilhos elements at all. For example, an array holding three entries produces three
        ''' consecutive listaFilhos elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=10)>  _
        Public Property listaFilhos() As estoqueEntradaED()
            Get
                Return Me.listaFilhosField
            End Get
            Set
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property modelo() As modeloED
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property modeloAno() As modeloAnoED
            Get
                Return Me.modeloAnoField
            End Get
            Set
                Me.modeloAnoField = value
                Me.RaisePropertyChanged("modeloAno")
            End Set
        End Property

        ''' <summary>
        ''' The element is named notaFiscalEntrada after the property, even though its type is
        ''' notaFiscalED. Its content follows notaFiscalED's own element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property notaFiscalEntrada() As notaFiscalED
            Get
                Return Me.notaFiscalEntradaField
            End Get
            Set
                Me.notaFiscalEntradaField = value
                Me.RaisePropertyChanged("notaFiscalEntrada")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroGrupoComponente() As Long
            Get
                Return Me.nroGrupoComponenteField
            End Get
            Set
                Me.nroGrupoComponenteField = value
                Me.RaisePropertyChanged("nroGrupoComponente")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroGrupoComponenteSpecified() As Boolean
            Get
                Return Me.nroGrupoComponenteFieldSpecified
            End Get
            Set
                Me.nroGrupoComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroGrupoComponenteSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sent only while nroIntEstoqueEntradaSpecified is True. An entry built without setting
        ''' that flag reaches the service with no value for this member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntEstoqueEntrada() As Long
            Get
                Return Me.nroIntEstoqueEntradaField
            End Get
            Set
                Me.nroIntEstoqueEntradaField = value
                Me.RaisePropertyChanged("nroIntEstoqueEntrada")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueEntradaSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueEntradaFieldSpecified
            End Get
            Set
                Me.nroIntEstoqueEntradaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueEntradaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' qtdInformada and qtdSaida are independent Longs, each gated by its own Specified flag.
        ''' This class stores both values exactly as given and does not relate one to the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property qtdSaida() As Long
            Get
                Return Me.qtdSaidaField
            End Get
            Set
                Me.qtdSaidaField = value
                Me.RaisePropertyChanged("qtdSaida")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdSaidaSpecified() As Boolean
            Get
                Return Me.qtdSaidaFieldSpecified
            End Get
            Set
                Me.qtdSaidaFieldSpecified = value
                Me.RaisePropertyChanged("qtdSaidaSpecified")
            End Set
        End Property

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

        ''' <summary>
        ''' An Integer, so it is serialized as xs:int. A received value outside the Integer range
        ''' makes deserialization fail rather than being truncated. It is sent only while
        ''' tpTelaCadastroSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property tpTelaCadastro() As Integer
            Get
                Return Me.tpTelaCadastroField
            End Get
            Set
                Me.tpTelaCadastroField = value
                Me.RaisePropertyChanged("tpTelaCadastro")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpTelaCadastroSpecified() As Boolean
            Get
                Return Me.tpTelaCadastroFieldSpecified
            End Get
            Set
                Me.tpTelaCadastroFieldSpecified = value
                Me.RaisePropertyChanged("tpTelaCadastroSpecified")
            End Set
        End Property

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

        ''' <summary>
        ''' Order 21 is the last element of this class. A new member must take 22 or later, or the
        ''' order of the existing elements changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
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
    ''' Nested in estoqueEntradaED through its modelo property. The properties marcaED,
    ''' modeloGenericoED and tipoVeiculoED have the same names as their types, and element names
    ''' come from property names, so the XML elements carry those same names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloED
        Inherits SELTETOR.CdvEstoqueSoapWS.appED

        ''' <summary>
        ''' The Boolean members comecaCom and inclusao have no Specified flag, so they are always
        ''' written, as false when never set. A receiver cannot tell an unset flag from an explicit
        ''' False.
        ''' </summary>
        Private comecaComField As Boolean

        Private inclusaoField As Boolean

        Private marcaEDField As marcaED

        Private modeloGenericoEDField As modeloGenericoED

        Private nomeModeloField As String

        Private nroIntModeloField As Long

        Private nroIntModeloFieldSpecified As Boolean

        Private tipoVeiculoEDField As tipoVeiculoED

        ''' <summary>
        ''' A Short, serialized as xs:short, so it can hold only values from -32768 to 32767. It is
        ''' sent only while tpParametroPesquisaFieldSpecified is True.
        ''' </summary>
        Private tpParametroPesquisaField As Short

        Private tpParametroPesquisaFieldSpecified As Boolean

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property inclusao() As Boolean
            Get
                Return Me.inclusaoField
            End Get
            Set
                Me.inclusaoField = value
                Me.RaisePropertyChanged("inclusao")
            End Set
        End Property

        ''' <summary>
        ''' Inside this class, marcaED names both this property and its type. In the As clause it
        ''' resolves to the type, and the element is named after the property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property marcaED() As marcaED
            Get
                Return Me.marcaEDField
            End Get
            Set
                Me.marcaEDField = value
                Me.RaisePropertyChanged("marcaED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property modeloGenericoED() As modeloGenericoED
            Get
                Return Me.modeloGenericoEDField
            End Get
            Set
                Me.modeloGenericoEDField = value
                Me.RaisePropertyChanged("modeloGenericoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' Same naming as marcaED. Renaming this property would rename the element on the wire,
        ''' even though the tipoVeiculoED type itself stays the same.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tpParametroPesquisa() As Short
            Get
                Return Me.tpParametroPesquisaField
            End Get
            Set
                Me.tpParametroPesquisaField = value
                Me.RaisePropertyChanged("tpParametroPesquisa")
            End Set
        End Property

        ''' <summary>
        ''' Unlike comecaCom and inclusao, this numeric member can be left out of the XML. Setting
        ''' tpParametroPesquisa alone still sends nothing until this flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpParametroPesquisaSpecified() As Boolean
            Get
                Return Me.tpParametroPesquisaFieldSpecified
            End Get
            Set
                Me.tpParametroPesquisaFieldSpecified = value
                Me.RaisePropertyChanged("tpParametroPesquisaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 8 is the last element of modeloED. Any property added to modeloED needs 9 or
        ''' later.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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
