Option Strict Off
Option Explicit On

Namespace CdvPessoaWS
    ''' <summary>
    ''' Adds no members of its own. It sits between baseOrgED and pessoaED so that XmlSerializer,
    ''' through the XmlInclude attribute, accepts a pessoaED wherever a baseOrgCdvED is declared. It
    ''' writes that object with an xsi:type marker and reads it back as pessoaED. Its XML type is in
    ''' a different namespace from baseOrgED's, so changing either namespace changes the type names
    ''' on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cdv.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pessoaED))>  _
    Public Class baseOrgCdvED
        Inherits baseOrgED
    End Class
    ''' <summary>
    ''' Root of the chain baseOrgED, baseOrgCdvED, pessoaED; the XmlInclude here registers the
    ''' middle class so the serializer can follow the chain down to pessoaED. Every setter in the
    ''' chain stores the value first and then calls RaisePropertyChanged. Listeners therefore hear
    ''' about each assignment, even one that repeats the current value, because no comparison is
    ''' made.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(baseOrgCdvED)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pessoa.cdv.teltalix.com/")>  _
    Public Class baseOrgED
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Backs the ctrDthAtu element. Being a Long it can never be Nothing, so whether it is
        ''' written is decided by the companion flag below rather than by the value.
        ''' </summary>
        Private ctrDthAtuField As Long
        ''' <summary>
        ''' Starts as False, so a new object leaves ctrDthAtu out of the XML until this is set,
        ''' whatever value ctrDthAtu holds.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        Private controlePropriedadesField As controlePropriedadesOrgVer
        Private dadosSessaoField As sessionED
        ''' <summary>
        ''' The Order values 0 to 2 fix the element sequence within this type. XmlSerializer writes
        ''' base-class elements before those of a derived class, so pessoaED restarts its own
        ''' numbering at 0 and its elements follow these three. Once one serialized member has an
        ''' Order, every serialized member in the type must have one.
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
        ''' <summary>
        ''' XmlSerializer pairs this with ctrDthAtu through the Specified suffix. When it is False
        ''' the element is not written, and on reading it becomes True only if the element was
        ''' present. XmlIgnore keeps the flag out of the XML. Example: ctrDthAtu = 7 with this left
        ''' False sends no ctrDthAtu element at all.
        ''' </summary>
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
        ''' <summary>
        ''' A reference-type element needs no Specified flag. When it is Nothing, the serializer
        ''' leaves the element out rather than writing an empty one.
        ''' </summary>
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
        ''' <summary>
        ''' Nested session object. Like controlePropriedades, it is dropped from the output when
        ''' Nothing and stays Nothing after reading XML that lacks it.
        ''' </summary>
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
        ''' Every setter in this class and in pessoaED raises this event through
        ''' RaisePropertyChanged, so a subscriber sees every property assignment on the object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' Protected so that the pessoaED setters can raise the base event, which VB does not let a
        ''' derived class raise directly. The name passed is a string literal, so renaming a
        ''' property without changing its literal makes listeners receive the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters need no check for
            ' subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>
    ''' The record that the pessoa operations send and receive. It adds 24 serialized elements,
    ''' Order 0 to 23, after the three inherited from baseOrgED, plus two XmlIgnore'd Specified
    ''' flags. The Inherits clause reaches the base through the root namespace SELTETOR, which
    ''' encloses the CdvPessoaWS namespace declared in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class pessoaED
        Inherits SELTETOR.CdvPessoaWS.baseOrgCdvED
        ''' <summary>
        ''' Most backing fields are strings: each is omitted from the XML while Nothing and written,
        ''' possibly empty, once any string is assigned.
        ''' </summary>
        Private codCredenciadoField As String
        Private codCredenciadoCadastroField As String
        ''' <summary>
        ''' A Long, like nroIntPessoaField, so it goes on the wire only while
        ''' codMunicipioFieldSpecified is True.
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
        ''' Second Long field in this class; it follows the same value-plus-flag pattern as
        ''' codMunicipioField and the inherited ctrDthAtuField.
        ''' </summary>
        Private nroIntPessoaField As Long
        Private nroIntPessoaFieldSpecified As Boolean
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
        ''' These elements are written in Order 0 to 23 after the three inherited ones. A new
        ''' serialized property needs its own Order value, because the serializer uses these numbers
        ''' to sequence the elements.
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
        ''' Assigning a value here is not enough on its own. Unless codMunicipioSpecified is also
        ''' set True, the service receives no codMunicipio element.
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
        ''' Same Specified pairing as ctrDthAtuSpecified, keyed to codMunicipio. After
        ''' deserialization, True means the reply carried the element. False with codMunicipio = 0
        ''' means it was absent, not that it was zero.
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
        ''' The ind* values are plain strings; nothing in this class checks or limits what they
        ''' contain.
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
        ''' <summary>
        ''' Kept as a String, so any leading zeros or punctuation the caller includes are sent
        ''' exactly as given.
        ''' </summary>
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
        ''' Omitted from the XML unless nroIntPessoaSpecified is True. On reading, 0 with the flag
        ''' False means no element came back.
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
        ''' XmlIgnore'd flag matched to nroIntPessoa by name; the caller must set it True alongside
        ''' the value for the element to be sent.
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
        ''' The tp* fields are free strings like the ind* ones, with no validation here.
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
        ''' Order 23, the last element in pessoaED's sequence. A new property appended after it
        ''' would take Order 24.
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
