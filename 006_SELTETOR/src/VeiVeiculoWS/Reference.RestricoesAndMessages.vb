' Defines the XML data types and the wrapped request and reply messages for the service operations
' consultaVeiculo, listaPessoasPosseVeiculo, consultaTotalVeiculosPorProprietario,
' pesquisaRestricoes, consultaAnoPorMarca and existeAnoPorMarca. restricoesED inherits the
' audit-style fields of procergsED, and pesquisaRestricoes holds a single restricoesArq3ED
' argument. Each Request and Response1 class wraps exactly one argument or one result for one
' operation. When sending, XmlSerializer writes each object's elements in Order sequence,
' inherited members first, and the XmlIgnore'd ...Specified flags decide whether each value-typed
' element appears at all. Data-class setters store the value and then raise PropertyChanged, while
' the message classes use plain public fields and raise no events.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace VeiVeiculoWS
    
    ''' <summary>
    ''' restricoesED adds fourteen elements, with Order 0 to 13, after everything inherited from
    ''' procergsED, because XmlSerializer writes base-class members before derived ones. The
    ''' XmlInclude lets a restricoesArq3ED instance be written where restricoesED is declared,
    ''' tagged with xsi:type, and lets it be recognised again when read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(restricoesArq3ED))>  _
    Public Class restricoesED
        Inherits procergsED
        
        ''' <summary>
        ''' A Short cannot tell "not set" apart from its default 0, so presence on the wire is
        ''' tracked separately by the companion flag below.
        ''' </summary>
        Private codigoField As Short
        
        ''' <summary>
        ''' This flag is False on a new object, so codigo is not sent until it is set to True. When
        ''' reading, XmlSerializer sets it to True only if the incoming XML contained a codigo
        ''' element.
        ''' </summary>
        Private codigoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as a Long, so values above Integer's 2,147,483,647 fit. Because it is numeric,
        ''' leading zeros are lost: an incoming 000123 is read as 123 and written back as 123.
        ''' </summary>
        Private cpfCnpjField As Long
        
        Private cpfCnpjFieldSpecified As Boolean
        
        ''' <summary>
        ''' String elements have no Specified flag. A Nothing value leaves the element out of the
        ''' XML entirely, while an empty string writes an empty element.
        ''' </summary>
        Private denominacaoField As String
        
        Private descricaoField As String
        
        Private nomeField As String
        
        Private numeroField As Long
        
        Private numeroFieldSpecified As Boolean
        
        Private observacoesField As String
        
        Private pointerField As Integer
        
        Private pointerFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like pointer before it and regInicial, tipoPessoa, tipoRegistro and totalReg after it,
        ''' qtdeReg is paired with its own flag. Assigning only the value sends nothing.
        ''' </summary>
        Private qtdeRegField As Integer
        
        Private qtdeRegFieldSpecified As Boolean
        
        Private regInicialField As Integer
        
        Private regInicialFieldSpecified As Boolean
        
        Private textoComplementarField As String
        
        Private tipoPessoaField As Short
        
        Private tipoPessoaFieldSpecified As Boolean
        
        Private tipoRegistroField As Short
        
        Private tipoRegistroFieldSpecified As Boolean
        
        Private totalRegField As Integer
        
        Private totalRegFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes the element's position inside restricoesED's sequence, and each Order value
        ''' must stay unique within the class. Unqualified means the child element is written
        ''' without the service namespace, even though the type itself belongs to it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codigo() As Short
            Get
                Return Me.codigoField
            End Get
            Set
                ' The value is stored before the notification is raised, so handlers that read
                ' codigo see the new value. The event fires even when the value has not changed.
                Me.codigoField = value
                Me.RaisePropertyChanged("codigo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to codigo purely
        ''' through the name pattern codigo plus "Specified", so renaming either one breaks the
        ''' link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoSpecified() As Boolean
            Get
                Return Me.codigoFieldSpecified
            End Get
            Set
                ' Setting codigo never touches this flag, so the caller must set both. For
                ' example, obj.codigo = 7 on its own produces no element; adding
                ' obj.codigoSpecified = True makes it write <codigo>7</codigo>.
                Me.codigoFieldSpecified = value
                Me.RaisePropertyChanged("codigoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cpfCnpj() As Long
            Get
                Return Me.cpfCnpjField
            End Get
            Set
                Me.cpfCnpjField = value
                Me.RaisePropertyChanged("cpfCnpj")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCnpjSpecified() As Boolean
            Get
                Return Me.cpfCnpjFieldSpecified
            End Get
            Set
                ' Reading XML that omits cpfCnpj leaves this flag False and cpfCnpj at 0. Check
                ' the flag before treating 0 as a real value.
                Me.cpfCnpjFieldSpecified = value
                Me.RaisePropertyChanged("cpfCnpjSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property denominacao() As String
            Get
                Return Me.denominacaoField
            End Get
            Set
                Me.denominacaoField = value
                Me.RaisePropertyChanged("denominacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        ''' <summary>
        ''' numero is a Long with its own presence flag, so it follows the same rules as cpfCnpj: it
        ''' is sent only when numeroSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property numero() As Long
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
                Me.RaisePropertyChanged("numero")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property observacoes() As String
            Get
                Return Me.observacoesField
            End Get
            Set
                Me.observacoesField = value
                Me.RaisePropertyChanged("observacoes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property pointer() As Integer
            Get
                Return Me.pointerField
            End Get
            Set
                Me.pointerField = value
                Me.RaisePropertyChanged("pointer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pointerSpecified() As Boolean
            Get
                Return Me.pointerFieldSpecified
            End Get
            Set
                Me.pointerFieldSpecified = value
                Me.RaisePropertyChanged("pointerSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property qtdeReg() As Integer
            Get
                Return Me.qtdeRegField
            End Get
            Set
                Me.qtdeRegField = value
                Me.RaisePropertyChanged("qtdeReg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdeRegSpecified() As Boolean
            Get
                Return Me.qtdeRegFieldSpecified
            End Get
            Set
                Me.qtdeRegFieldSpecified = value
                Me.RaisePropertyChanged("qtdeRegSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property regInicial() As Integer
            Get
                Return Me.regInicialField
            End Get
            Set
                Me.regInicialField = value
                Me.RaisePropertyChanged("regInicial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property regInicialSpecified() As Boolean
            Get
                Return Me.regInicialFieldSpecified
            End Get
            Set
                Me.regInicialFieldSpecified = value
                Me.RaisePropertyChanged("regInicialSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property textoComplementar() As String
            Get
                Return Me.textoComplementarField
            End Get
            Set
                Me.textoComplementarField = value
                Me.RaisePropertyChanged("textoComplementar")
            End Set
        End Property
        
        ''' <summary>
        ''' A Short accepts -32768 to 32767. An incoming tipoPessoa outside that range makes
        ''' deserialization fail instead of clamping the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property tipoPessoa() As Short
            Get
                Return Me.tipoPessoaField
            End Get
            Set
                Me.tipoPessoaField = value
                Me.RaisePropertyChanged("tipoPessoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoPessoaSpecified() As Boolean
            Get
                Return Me.tipoPessoaFieldSpecified
            End Get
            Set
                Me.tipoPessoaFieldSpecified = value
                Me.RaisePropertyChanged("tipoPessoaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tipoRegistro() As Short
            Get
                Return Me.tipoRegistroField
            End Get
            Set
                Me.tipoRegistroField = value
                Me.RaisePropertyChanged("tipoRegistro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoRegistroSpecified() As Boolean
            Get
                Return Me.tipoRegistroFieldSpecified
            End Get
            Set
                Me.tipoRegistroFieldSpecified = value
                Me.RaisePropertyChanged("tipoRegistroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' totalReg holds the last Order, 13. Any element added to this class needs a new, unused
        ''' Order value so the sequence stays unambiguous.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property totalReg() As Integer
            Get
                Return Me.totalRegField
            End Get
            Set
                Me.totalRegField = value
                Me.RaisePropertyChanged("totalReg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRegSpecified() As Boolean
            Get
                Return Me.totalRegFieldSpecified
            End Get
            Set
                Me.totalRegFieldSpecified = value
                Me.RaisePropertyChanged("totalRegSpecified")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' procergsED is the common base. Its XmlInclude entries let a property declared as procergsED
    ''' carry a restricoesED or restricoesArq3ED. It owns the PropertyChanged event and the
    ''' protected RaisePropertyChanged that derived setters call, so notifications from inherited
    ''' and derived properties all come from this one event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(restricoesED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(restricoesArq3ED))>  _
    Public Class procergsED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Date defaults to DateTime.MinValue. As with the numeric fields, it is sent only when
        ''' its Specified flag is True, and it is written as an xs:dateTime value.
        ''' </summary>
        Private ctrDthAltField As Date
        
        Private ctrDthAltFieldSpecified As Boolean
        
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three ctrNroIp strings have no flags. They are omitted when Nothing and written,
        ''' even if empty, otherwise.
        ''' </summary>
        Private ctrNroIpAltField As String
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOpeAltField As Integer
        
        Private ctrOpeAltFieldSpecified As Boolean
        
        Private ctrOpeIncField As Integer
        
        Private ctrOpeIncFieldSpecified As Boolean
        
        Private ctrUsuAtuField As Integer
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Integer
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' indMaxLinhas has no Specified flag, so it is always written, as false on a new object. A
        ''' receiver therefore cannot tell an explicit False from an unset value.
        ''' </summary>
        Private indMaxLinhasField As Boolean
        
        ''' <summary>
        ''' Backing store for lista. Its items are typed only as Object, so each item's concrete
        ''' type travels with it in the XML.
        ''' </summary>
        Private listaField() As Object
        
        Private nroRequisicaoField As Long
        
        Private nroRequisicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' operacao also lacks a flag and is always written, as 0 by default. It is a UShort, so
        ''' only 0 to 65535 deserialize; a negative incoming value fails.
        ''' </summary>
        Private operacaoField As UShort
        
        ''' <summary>
        ''' The field's type shares its name with the sessionED property below. Visual Basic
        ''' resolves each use from context.
        ''' </summary>
        Private sessionEDField As sessionED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAlt() As Date
            Get
                Return Me.ctrDthAltField
            End Get
            Set
                Me.ctrDthAltField = value
                Me.RaisePropertyChanged("ctrDthAlt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAltSpecified() As Boolean
            Get
                Return Me.ctrDthAltFieldSpecified
            End Get
            Set
                Me.ctrDthAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAltSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthAtu() As Date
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpAlt() As String
            Get
                Return Me.ctrNroIpAltField
            End Get
            Set
                Me.ctrNroIpAltField = value
                Me.RaisePropertyChanged("ctrNroIpAlt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrOpeAlt() As Integer
            Get
                Return Me.ctrOpeAltField
            End Get
            Set
                Me.ctrOpeAltField = value
                Me.RaisePropertyChanged("ctrOpeAlt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeAltSpecified() As Boolean
            Get
                Return Me.ctrOpeAltFieldSpecified
            End Get
            Set
                Me.ctrOpeAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeAltSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrOpeInc() As Integer
            Get
                Return Me.ctrOpeIncField
            End Get
            Set
                Me.ctrOpeIncField = value
                Me.RaisePropertyChanged("ctrOpeInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeIncSpecified() As Boolean
            Get
                Return Me.ctrOpeIncFieldSpecified
            End Get
            Set
                Me.ctrOpeIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeIncSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrUsuAtu() As Integer
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property ctrUsuInc() As Integer
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indMaxLinhas() As Boolean
            Get
                Return Me.indMaxLinhasField
            End Get
            Set
                Me.indMaxLinhasField = value
                Me.RaisePropertyChanged("indMaxLinhas")
            End Set
        End Property
        
        ''' <summary>
        ''' Using XmlElement on an array, rather than XmlArray, writes each item as a sibling lista
        ''' element directly inside the parent, with no wrapper element. IsNullable True writes
        ''' Nothing items as xsi:nil elements. Each item carries xsi:type, so only types the
        ''' serializer knows about can appear in the array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=11)>  _
        Public Property lista() As Object()
            Get
                Return Me.listaField
            End Get
            Set
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroRequisicao() As Long
            Get
                Return Me.nroRequisicaoField
            End Get
            Set
                Me.nroRequisicaoField = value
                Me.RaisePropertyChanged("nroRequisicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequisicaoSpecified() As Boolean
            Get
                Return Me.nroRequisicaoFieldSpecified
            End Get
            Set
                Me.nroRequisicaoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequisicaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property operacao() As UShort
            Get
                Return Me.operacaoField
            End Get
            Set
                Me.operacaoField = value
                Me.RaisePropertyChanged("operacao")
            End Set
        End Property
        
        ''' <summary>
        ''' sessionED is the last base element, at Order 14, so it is written just before
        ''' restricoesED's codigo element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property sessionED() As sessionED
            Get
                Return Me.sessionEDField
            End Get
            Set
                Me.sessionEDField = value
                Me.RaisePropertyChanged("sessionED")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the single event that every setter in procergsED and restricoesED reports
        ''' through, naming the property that changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Declared Protected so derived classes such as restricoesED can raise the base event,
        ''' which they cannot raise directly. Me is passed as the sender, so handlers receive the
        ''' derived object. If no handler is attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' pesquisaRestricoes is a serializable type whose single arg0 element has the same layout as
    ''' the body of pesquisaRestricoesRequest. Unlike that message class, it raises change
    ''' notification. It does not inherit procergsED, so it declares its own event and raiser.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/")>  _
    Public Class pesquisaRestricoes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As restricoesArq3ED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As restricoesArq3ED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing arg0 raises the event for this object only. Changes made later inside
                ' the restricoesArq3ED instance are not reported through pesquisaRestricoes.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This duplicates procergsED's raiser because the class has no base that supplies one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the consultaVeiculo call. IsWrapped True places the body inside a
    ''' consultaVeiculo element in the service namespace, with arg0 as its only child. Plain public
    ''' fields are used, so nothing here raises events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaVeiculo", WrapperNamespace:="http://veiculo.vei.soldaren.procergs.com/", IsWrapped:=True)>  _
    Public Class consultaVeiculoRequest
        
        ''' <summary>
        ''' The only body member, at Order 0. Unqualified writes &lt;arg0&gt; without a namespace
        ''' prefix inside the qualified wrapper, which is the layout the wrapper's namespace setting
        ''' depends on.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoPesqArq3ED
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty message and then fill
        ''' arg0, or lets callers assign it later.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As veiculoPesqArq3ED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for consultaVeiculo. It reads a consultaVeiculoResponse element whose single
    ''' child, return, becomes a veiculoArq3ED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaVeiculoResponse", WrapperNamespace:="http://veiculo.vei.soldaren.procergs.com/", IsWrapped:=True)>  _
    Public Class consultaVeiculoResponse1
        
        ''' <summary>
        ''' The brackets are needed because Return is a Visual Basic keyword. The XML element is
        ''' still named return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As veiculoArq3ED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' listaPessoasPosseVeiculo takes the same veiculoPesqArq3ED argument as consultaVeiculo. Only
    ''' the wrapper element name differs, and that is what routes the message to the right
    ''' operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPessoasPosseVeiculo", WrapperNamespace:="http://veiculo.vei.soldaren.procergs.com/", IsWrapped:=True)>  _
    Public Class listaPessoasPosseVeiculoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoPesqArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As veiculoPesqArq3ED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply also carries a veiculoArq3ED, so its shape matches consultaVeiculoResponse1 apart
    ''' from the wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPessoasPosseVeiculoResponse", WrapperNamespace:="http://veiculo.vei.soldaren.procergs.com/", IsWrapped:=True)>  _
    Public Class listaPessoasPosseVeiculoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As veiculoArq3ED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same argument layout as the other veiculoPesqArq3ED requests, wrapped as
    ''' consultaTotalVeiculosPorProprietario.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaTotalVeiculosPorProprietario", WrapperNamespace:="http://veiculo.vei.soldaren.procergs.com/", IsWrapped:=True)>  _
    Public Class consultaTotalVeiculosPorProprietarioRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoPesqArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As veiculoPesqArq3ED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The result is again a single veiculoArq3ED inside the
    ''' consultaTotalVeiculosPorProprietarioResponse wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaTotalVeiculosPorProprietarioResponse", WrapperNamespace:="http://veiculo.vei.soldaren.procergs.com/", IsWrapped:=True)>  _
    Public Class consultaTotalVeiculosPorProprietarioResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As veiculoArq3ED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This wrapper element is named pesquisaRestricoes, like the class above, but the message
    ''' holds its own arg0 field rather than referencing that class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaRestricoes", WrapperNamespace:="http://veiculo.vei.soldaren.procergs.com/", IsWrapped:=True)>  _
    Public Class pesquisaRestricoesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As restricoesArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As restricoesArq3ED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply returns the same restricoesArq3ED type that was sent, inside a
    ''' pesquisaRestricoesResponse element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaRestricoesResponse", WrapperNamespace:="http://veiculo.vei.soldaren.procergs.com/", IsWrapped:=True)>  _
    Public Class pesquisaRestricoesResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As restricoesArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As restricoesArq3ED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps a veiculoPesqArq3ED argument for consultaAnoPorMarca.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAnoPorMarca", WrapperNamespace:="http://veiculo.vei.soldaren.procergs.com/", IsWrapped:=True)>  _
    Public Class consultaAnoPorMarcaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoPesqArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As veiculoPesqArq3ED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the other veiculo replies, the result here is a veiculoPesqArq3ED, the same type as
    ''' the request's argument, not a veiculoArq3ED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAnoPorMarcaResponse", WrapperNamespace:="http://veiculo.vei.soldaren.procergs.com/", IsWrapped:=True)>  _
    Public Class consultaAnoPorMarcaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As veiculoPesqArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As veiculoPesqArq3ED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Takes the same argument type as consultaAnoPorMarca, but its reply is a yes/no value rather
    ''' than a record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="existeAnoPorMarca", WrapperNamespace:="http://veiculo.vei.soldaren.procergs.com/", IsWrapped:=True)>  _
    Public Class existeAnoPorMarcaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As veiculoPesqArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As veiculoPesqArq3ED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="existeAnoPorMarcaResponse", WrapperNamespace:="http://veiculo.vei.soldaren.procergs.com/", IsWrapped:=True)>  _
    Public Class existeAnoPorMarcaResponse1
        
        ''' <summary>
        ''' A Boolean field starts as False on a new instance, so an instance built with the
        ''' parameterless constructor reports False until return is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://veiculo.vei.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor lets a caller build a reply with the result already set, for example
        ''' New existeAnoPorMarcaResponse1(True).
        ''' </summary>
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
