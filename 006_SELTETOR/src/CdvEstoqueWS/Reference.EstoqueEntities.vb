' Defines serializable data classes for XML exchange: estoqueED, componenteED and pecaED carry the
' record data, baseOrgCdvED sits above them, and baseOrgED sits at the root. baseOrgED implements
' INotifyPropertyChanged and exposes RaisePropertyChanged, which each property setter calls after
' storing its value. Each value-typed member is paired with an XmlIgnore'd ...Specified flag that
' decides whether its element is written and records whether it was read. The XmlInclude lists let
' XmlSerializer write a derived instance where a base type is declared, and rebuild that derived
' class when reading.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvEstoqueWS

    ''' <summary>
    ''' Adds no members of its own; its role is the common base type that the XmlInclude list hangs
    ''' from. When XmlSerializer meets a derived instance in a member declared as baseOrgCdvED, it
    ''' writes an xsi:type attribute naming that type. When reading, it creates the class that
    ''' attribute names. A derived type left out of the list makes serialization throw
    ''' InvalidOperationException reporting an unexpected type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueReservaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueReduzED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueHierarquicoReduzED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueEntradaReduzED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueHistoricoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoquePesqED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(veiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloGenericoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloAnoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueEntradaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pessoaED))>  _
    Public Class baseOrgCdvED
        Inherits baseOrgED
    End Class

    ''' <summary>
    ''' Holds one estoque record and links it to component, model, vehicle, entry and invoice
    ''' objects. It also links to other estoqueED instances through estoqueOrigem and listaFilhos.
    ''' XmlSerializer writes each referenced object as a nested copy rather than a shared reference.
    ''' An object reached twice is therefore written twice, and a graph that loops back on itself,
    ''' say through estoqueOrigem, makes serialization throw. The XmlInclude for estoquePesqED lets
    ''' that subclass travel in any estoqueED-typed member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoquePesqED))>  _
    Public Class estoqueED
        Inherits baseOrgCdvED

        ''' <summary>
        ''' String members carry no Specified flag: a Nothing value leaves the element out entirely,
        ''' while an empty string is still written, as an empty element.
        ''' </summary>
        Private codCredenciadoField As String

        ''' <summary>
        ''' Being a Long, this can never be Nothing, so its zero default cannot be told apart from a
        ''' real zero; the next field supplies that distinction.
        ''' </summary>
        Private codSitPecaEstoqueField As Long

        ''' <summary>
        ''' XmlSerializer pairs this with codSitPecaEstoque by the name pattern. False suppresses
        ''' the element on writing; reading sets it to True when the element is present.
        ''' </summary>
        Private codSitPecaEstoqueFieldSpecified As Boolean

        Private componenteEDField As componenteED

        ''' <summary>
        ''' Defaults to Date.MinValue when unset and is written as an xs:dateTime value, but only
        ''' while dtEntradaFieldSpecified is True.
        ''' </summary>
        Private dtEntradaField As Date

        Private dtEntradaFieldSpecified As Boolean

        Private estoqueEntradaField As estoqueEntradaED

        ''' <summary>
        ''' Points at another estoqueED of the same type, so a chain of origins is serialized as
        ''' nested elements, one level per link.
        ''' </summary>
        Private estoqueOrigemField As estoqueED

        Private indAcopladoField As String

        Private indDesmontadoField As String

        Private indEstoqueInicialField As String

        Private indImpressaoEtiquetaField As String

        Private indMontadoField As String

        Private indNotaFiscalInativadaField As String

        ''' <summary>
        ''' False is both the default and a legal value; only isRetornaFieldSpecified shows whether
        ''' it was actually sent or received.
        ''' </summary>
        Private isRetornaField As Boolean

        Private isRetornaFieldSpecified As Boolean

        ''' <summary>
        ''' An array tied to XmlElement rather than XmlArray is written flat: one
        ''' listaEstoqueReservaED element per item, placed directly inside the parent, with no
        ''' wrapper element.
        ''' </summary>
        Private listaEstoqueReservaEDField() As estoqueReservaED

        ''' <summary>
        ''' Child records of the same type, so the XML nests to whatever depth the tree has; each
        ''' child goes through the same estoqueED mapping, including its own listaFilhos.
        ''' </summary>
        Private listaFilhosField() As estoqueED

        Private modeloAnoField As modeloAnoED

        Private modeloEDField As modeloED

        Private notaFiscalEntradaEDField As notaFiscalED

        Private notaFiscalSaidaEDField As notaFiscalED

        Private nroIntEstoqueField As Long

        Private nroIntEstoqueFieldSpecified As Boolean

        Private nroSequencialCdvField As Long

        Private nroSequencialCdvFieldSpecified As Boolean

        Private tpSituacaoField As String

        ''' <summary>
        ''' Integer rather than Long, so it maps to xs:int; values beyond Integer range cannot be
        ''' read into it.
        ''' </summary>
        Private tpTelaCadastroField As Integer

        Private tpTelaCadastroFieldSpecified As Boolean

        Private txtMensagemBaixaField As String

        Private txtMensagemBaixaReduzidaField As String

        Private txtMensagemDesmonteField As String

        Private txtObsField As String

        Private veiculoEDField As veiculoED

        ''' <summary>
        ''' Order fixes this member's place in the element sequence, from 0 up within estoqueED.
        ''' Once one public member of a class carries Order, XmlSerializer requires it on all of
        ''' them. A new member therefore needs its own Order value. Form Unqualified writes the
        ''' child element without a namespace prefix, even though the class type has one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                ' The notification fires after the field is stored, so a handler reading
                ' codCredenciado sees the new value. There is no equality check, so assigning the
                ' same value again still raises the event.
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
                ' The literal must match the property name for listeners that filter by name.
                ' Renaming the property without updating this string leaves them listening for a
                ' name that is never raised.
                Me.RaisePropertyChanged("codSitPecaEstoque")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it only because its
        ''' name is the member name plus "Specified", so renaming either side breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSitPecaEstoqueSpecified() As Boolean
            Get
                Return Me.codSitPecaEstoqueFieldSpecified
            End Get
            Set
                ' Setting codSitPecaEstoque does not touch this flag; the two are independent.
                ' Example: codSitPecaEstoque = 5 alone writes nothing for it, while also setting
                ' codSitPecaEstoqueSpecified = True writes
                ' <codSitPecaEstoque>5</codSitPecaEstoque>.
                Me.codSitPecaEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("codSitPecaEstoqueSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property componenteED() As componenteED
            Get
                Return Me.componenteEDField
            End Get
            Set
                Me.componenteEDField = value
                Me.RaisePropertyChanged("componenteED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dtEntrada() As Date
            Get
                Return Me.dtEntradaField
            End Get
            Set
                ' Assigning a date here does not by itself put it into the XML; dtEntradaSpecified
                ' must also be True, or the element is dropped.
                Me.dtEntradaField = value
                Me.RaisePropertyChanged("dtEntrada")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEntradaSpecified() As Boolean
            Get
                Return Me.dtEntradaFieldSpecified
            End Get
            Set
                Me.dtEntradaFieldSpecified = value
                Me.RaisePropertyChanged("dtEntradaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property estoqueEntrada() As estoqueEntradaED
            Get
                Return Me.estoqueEntradaField
            End Get
            Set
                Me.estoqueEntradaField = value
                Me.RaisePropertyChanged("estoqueEntrada")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property estoqueOrigem() As estoqueED
            Get
                Return Me.estoqueOrigemField
            End Get
            Set
                ' Self-typed reference: a loop through estoqueOrigem back to this instance makes
                ' XmlSerializer throw a circular-reference error while writing.
                Me.estoqueOrigemField = value
                Me.RaisePropertyChanged("estoqueOrigem")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indAcoplado() As String
            Get
                Return Me.indAcopladoField
            End Get
            Set
                Me.indAcopladoField = value
                Me.RaisePropertyChanged("indAcoplado")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indDesmontado() As String
            Get
                Return Me.indDesmontadoField
            End Get
            Set
                Me.indDesmontadoField = value
                Me.RaisePropertyChanged("indDesmontado")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indEstoqueInicial() As String
            Get
                Return Me.indEstoqueInicialField
            End Get
            Set
                Me.indEstoqueInicialField = value
                Me.RaisePropertyChanged("indEstoqueInicial")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indImpressaoEtiqueta() As String
            Get
                Return Me.indImpressaoEtiquetaField
            End Get
            Set
                Me.indImpressaoEtiquetaField = value
                Me.RaisePropertyChanged("indImpressaoEtiqueta")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indMontado() As String
            Get
                Return Me.indMontadoField
            End Get
            Set
                Me.indMontadoField = value
                Me.RaisePropertyChanged("indMontado")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indNotaFiscalInativada() As String
            Get
                Return Me.indNotaFiscalInativadaField
            End Get
            Set
                Me.indNotaFiscalInativadaField = value
                Me.RaisePropertyChanged("indNotaFiscalInativada")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property isRetorna() As Boolean
            Get
                Return Me.isRetornaField
            End Get
            Set
                ' Example: sending False needs isRetornaSpecified = True. Without it no element is
                ' written, and the reader leaves both the value and the flag at False.
                Me.isRetornaField = value
                Me.RaisePropertyChanged("isRetorna")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isRetornaSpecified() As Boolean
            Get
                Return Me.isRetornaFieldSpecified
            End Get
            Set
                Me.isRetornaFieldSpecified = value
                Me.RaisePropertyChanged("isRetornaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The explicit element name keeps each item's tag as listaEstoqueReservaED. IsNullable
        ''' True means a Nothing entry inside the array is written as an element with xsi:nil="true"
        ''' instead of being skipped, so positions are kept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaEstoqueReservaED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=13)>  _
        Public Property listaEstoqueReservaED() As estoqueReservaED()
            Get
                Return Me.listaEstoqueReservaEDField
            End Get
            Set
                Me.listaEstoqueReservaEDField = value
                Me.RaisePropertyChanged("listaEstoqueReservaED")
            End Set
        End Property

        ''' <summary>
        ''' Example: an array of three children yields three sibling listaFilhos elements, each
        ''' holding a full estoqueED with its own nested lists.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=14)>  _
        Public Property listaFilhos() As estoqueED()
            Get
                Return Me.listaFilhosField
            End Get
            Set
                ' The whole array is replaced, so changes made to the array's items afterwards
                ' raise no notification; only a new assignment here does.
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property modeloAno() As modeloAnoED
            Get
                Return Me.modeloAnoField
            End Get
            Set
                Me.modeloAnoField = value
                Me.RaisePropertyChanged("modeloAno")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property modeloED() As modeloED
            Get
                Return Me.modeloEDField
            End Get
            Set
                Me.modeloEDField = value
                Me.RaisePropertyChanged("modeloED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property notaFiscalEntradaED() As notaFiscalED
            Get
                Return Me.notaFiscalEntradaEDField
            End Get
            Set
                Me.notaFiscalEntradaEDField = value
                Me.RaisePropertyChanged("notaFiscalEntradaED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property notaFiscalSaidaED() As notaFiscalED
            Get
                Return Me.notaFiscalSaidaEDField
            End Get
            Set
                Me.notaFiscalSaidaEDField = value
                Me.RaisePropertyChanged("notaFiscalSaidaED")
            End Set
        End Property

        ''' <summary>
        ''' Example: reading XML that contains &lt;nroIntEstoque&gt;42&lt;/nroIntEstoque&gt; sets
        ''' this to 42 and nroIntEstoqueSpecified to True. XML without the element leaves it at 0
        ''' with the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroIntEstoque() As Long
            Get
                Return Me.nroIntEstoqueField
            End Get
            Set
                Me.nroIntEstoqueField = value
                Me.RaisePropertyChanged("nroIntEstoque")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueFieldSpecified
            End Get
            Set
                Me.nroIntEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same value-plus-flag rule as nroIntEstoque: a non-zero number set here is still omitted
        ''' from the output until nroSequencialCdvSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroSequencialCdv() As Long
            Get
                Return Me.nroSequencialCdvField
            End Get
            Set
                Me.nroSequencialCdvField = value
                Me.RaisePropertyChanged("nroSequencialCdv")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialCdvSpecified() As Boolean
            Get
                Return Me.nroSequencialCdvFieldSpecified
            End Get
            Set
                Me.nroSequencialCdvFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialCdvSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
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
        ''' The Order sequence skips nothing from 0 to 27 in this class; inserting a member in the
        ''' middle means renumbering the following ones or giving it a value that places it
        ''' correctly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property txtMensagemBaixa() As String
            Get
                Return Me.txtMensagemBaixaField
            End Get
            Set
                Me.txtMensagemBaixaField = value
                Me.RaisePropertyChanged("txtMensagemBaixa")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property txtMensagemBaixaReduzida() As String
            Get
                Return Me.txtMensagemBaixaReduzidaField
            End Get
            Set
                Me.txtMensagemBaixaReduzidaField = value
                Me.RaisePropertyChanged("txtMensagemBaixaReduzida")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property txtMensagemDesmonte() As String
            Get
                Return Me.txtMensagemDesmonteField
            End Get
            Set
                Me.txtMensagemDesmonteField = value
                Me.RaisePropertyChanged("txtMensagemDesmonte")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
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
        ''' The property shares its name and type with veiculoED, as componenteED and modeloED do
        ''' above. Inside this class, the bare name refers to the property, so code here that needs
        ''' the type must qualify it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property veiculoED() As veiculoED
            Get
                Return Me.veiculoEDField
            End Get
            Set
                Me.veiculoEDField = value
                Me.RaisePropertyChanged("veiculoED")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes one component with its part, vehicle type, ordering and grouping numbers. It links
    ''' to other components through componenteED1, listaFilhos and listaComponenteExcludentes, all
    ''' typed componenteED. As with estoqueED, the linked objects are nested copies, so the
    ''' reachable graph has to be free of cycles for serialization to succeed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class componenteED
        Inherits baseOrgCdvED

        ''' <summary>
        ''' Holds a single linked component; the property exposing it is named with a trailing 1,
        ''' but the XML element keeps the plain name.
        ''' </summary>
        Private componenteED1Field As componenteED

        Private indComponentePrincipalField As String

        Private indDesmonteObrigatorioField As String

        Private indDiscriminaComponenteField As String

        Private indExcludenteField As String

        Private indMonitoriaField As String

        ''' <summary>
        ''' Components listed here are written in full as nested componenteED elements;
        ''' listaIdExcludente below carries identifiers alone.
        ''' </summary>
        Private listaComponenteExcludentesField() As componenteED

        Private listaFilhosField() As componenteED

        ''' <summary>
        ''' Nullable entries let a nil item in the XML come back as an element without a value.
        ''' Readers of this array must test HasValue before using an item.
        ''' </summary>
        Private listaIdExcludenteField() As Global.System.Nullable(Of Long)

        Private nomeComponenteField As String

        Private nomeReduzidoField As String

        ''' <summary>
        ''' Long value with a Specified partner, like the other numeric members of this class: zero
        ''' with the flag False means the number was not sent.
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
        ''' The attribute maps componenteED1 to the element name componenteED, so the property name
        ''' and the XML tag differ. Code that reads the XML directly must look for componenteED.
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
        ''' Items are flat repeated listaComponenteExcludentes elements; a Nothing entry becomes an
        ''' xsi:nil element because IsNullable is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaComponenteExcludentes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
        Public Property listaComponenteExcludentes() As componenteED()
            Get
                Return Me.listaComponenteExcludentesField
            End Get
            Set
                Me.listaComponenteExcludentesField = value
                Me.RaisePropertyChanged("listaComponenteExcludentes")
            End Set
        End Property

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
        ''' Example: the items 7, Nothing, 9 are written as three listaIdExcludente elements, the
        ''' middle one empty with xsi:nil="true"; reading them yields a three-entry array whose
        ''' middle entry has no value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaIdExcludente", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property listaIdExcludente() As Global.System.Nullable(Of Long)()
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
        ''' Example: setting nroIntComponente = 10 without nroIntComponenteSpecified = True writes
        ''' no nroIntComponente element, so that component leaves with no number.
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
        ''' Zero is a valid value only when paired with qtdMaxPermitidaSpecified = True; otherwise
        ''' the element is omitted and zero just means the value was not sent.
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

        ''' <summary>
        ''' A string, so Nothing omits the element while an empty string is sent as an empty
        ''' element.
        ''' </summary>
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
    ''' Flat record for a part, with names, an indicator, a situation code and notes. It is reached
    ''' from componenteED through its pecaED property, and nroIntPeca is its only value-typed
    ''' member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class pecaED
        Inherits baseOrgCdvED

        Private indDiversaField As String

        Private nomeCompletoField As String

        Private nomeReduzidoField As String

        ''' <summary>
        ''' nroIntPeca is the single member of this class that needs a Specified flag; the remaining
        ''' members are strings and drop out on their own when Nothing.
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
        ''' Example: nroIntPeca = 3 with nroIntPecaSpecified = True writes
        ''' &lt;nroIntPeca&gt;3&lt;/nroIntPeca&gt;; with the flag left False the part is sent with
        ''' no number.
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
    ''' Root of the hierarchy, mapped to a different XML namespace from the derived classes. That
    ''' namespace shows up in xsi:type names, while child elements stay unqualified. Its XmlInclude
    ''' list repeats the derived types, plus baseOrgCdvED, so that baseOrgED-typed members can carry
    ''' any of them. It owns the PropertyChanged event that the derived setters raise through
    ''' RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(baseOrgCdvED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueReservaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueReduzED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueHierarquicoReduzED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueEntradaReduzED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueHistoricoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoquePesqED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(veiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloGenericoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloAnoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueEntradaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pessoaED))>  _
    Public Class baseOrgED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Long counterpart with a Specified flag, written first in every derived object because
        ''' base members precede derived ones in XmlSerializer output.
        ''' </summary>
        Private ctrDthAtuField As Long

        Private ctrDthAtuFieldSpecified As Boolean

        Private controlePropriedadesField As controlePropriedadesOrgVer

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Order restarts at 0 in each class. For a derived object, XmlSerializer writes these base
        ''' elements first, then the derived class's elements, in their own Order sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Long
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrgVer
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' A field-like event: with no handlers attached, RaiseEvent does nothing, so setters can
        ''' run freely during XML reading, when no one is listening yet.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so only the classes in this hierarchy can raise the event. The name is passed
        ''' through unchecked, so a misspelled literal in a setter raises a name matching no
        ''' property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is the object whose property changed, and a new PropertyChangedEventArgs
            ' is built for each call, even for unchanged values.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
