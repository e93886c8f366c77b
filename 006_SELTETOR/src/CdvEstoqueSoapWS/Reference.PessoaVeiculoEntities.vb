' Defines three data classes that XmlSerializer turns into and out of SOAP XML: a person record
' and a vehicle record, both built on appED, and a note search filter built on notaFiscalED. Every
' property wraps a private backing field, and its setter stores the value and then calls the
' inherited RaisePropertyChanged with the property's own name. Long and Date members each come
' with a Boolean ...Specified property. XmlSerializer reads that flag to decide whether to write
' the element, and sets it when the element is read. Assigning a value never changes its flag, so
' callers must set both. Order values fix each class's element sequence, which starts again at
' zero in every class and comes after the elements the base class writes.
Namespace CdvEstoqueSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class pessoaED
        Inherits SELTETOR.CdvEstoqueSoapWS.appED
        
        ''' <summary>
        ''' String members carry no Specified partner: XmlSerializer leaves out the element for a
        ''' Nothing string, and an absent element leaves the field Nothing, so the reference itself
        ''' records presence.
        ''' </summary>
        Private codAtividadeGepField As String
        
        Private codCredenciadoField As String
        
        Private codCredenciadoCadastroField As String
        
        ''' <summary>
        ''' A Long cannot be Nothing, so the flag declared below is the only record of whether
        ''' codMunicipio was present. A value of 0 with the flag False means absent, while 0 with
        ''' the flag True is an explicit zero sent on the wire.
        ''' </summary>
        Private codMunicipioField As Long
        
        Private codMunicipioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each Date field starts as Date.MinValue. That default reaches the XML only if the
        ''' matching Specified flag is True, so an unset date is normally just left out.
        ''' </summary>
        Private dthExigeCertidaoField As Date
        
        Private dthExigeCertidaoFieldSpecified As Boolean
        
        Private dthExigePlacaField As Date
        
        Private dthExigePlacaFieldSpecified As Boolean
        
        ''' <summary>
        ''' dthIntegracao and dthLimiteLegado follow the same Date-plus-flag rule. The four Date
        ''' members are independent, so any subset of them may be sent.
        ''' </summary>
        Private dthIntegracaoField As Date
        
        Private dthIntegracaoFieldSpecified As Boolean
        
        Private dthLimiteLegadoField As Date
        
        Private dthLimiteLegadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ind and tp members are plain strings. This class checks none of the text stored in
        ''' them, so whatever the caller assigns is serialized as is.
        ''' </summary>
        Private indBloqueadoPortalField As String
        
        Private indClienteField As String
        
        Private indCredenciadoField As String
        
        Private indExigeRTField As String
        
        Private indFornecedorField As String
        
        Private indNegociadorField As String
        
        ''' <summary>
        ''' Address parts are separate strings with no cross-checks here. For example, nomeMunicipio
        ''' may be filled while codMunicipioSpecified is False, and nothing in this class keeps the
        ''' two in step.
        ''' </summary>
        Private nomeBairroField As String
        
        Private nomeFantasiaField As String
        
        Private nomeLogradouroField As String
        
        Private nomeMunicipioField As String
        
        Private nomePessoaField As String
        
        Private nroCelularField As String
        
        Private nroCepField As String
        
        ''' <summary>
        ''' Number-like members such as nroCnpjcpf, nroCep, nroTelefone and nroRg are kept as
        ''' String, so leading zeros and punctuation pass through unchanged rather than being lost
        ''' to a numeric conversion.
        ''' </summary>
        Private nroCnpjcpfField As String
        
        Private nroInscEstadualField As String
        
        ''' <summary>
        ''' This is the same Long-plus-flag pattern as codMunicipio. A reader must check
        ''' nroIntPessoaSpecified before relying on nroIntPessoa, because a missing element leaves
        ''' 0.
        ''' </summary>
        Private nroIntPessoaField As Long
        
        Private nroIntPessoaFieldSpecified As Boolean
        
        Private nroNumeroField As String
        
        Private nroRgField As String
        
        Private nroTelefoneField As String
        
        ''' <summary>
        ''' The two NSU counters for NFCe and NFe each have their own flag, so one can be sent while
        ''' the other is left out.
        ''' </summary>
        Private nroUltimoNsuNFCeField As Long
        
        Private nroUltimoNsuNFCeFieldSpecified As Boolean
        
        Private nroUltimoNsuNFeField As Long
        
        Private nroUltimoNsuNFeFieldSpecified As Boolean
        
        Private tpIntegradoField As String
        
        Private tpPessoaField As String
        
        Private tpSituacaoField As String
        
        Private txtComplementoField As String
        
        Private txtEmailField As String
        
        Private txtUfField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codAtividadeGep() As String
            Get
                ' Returns the stored reference without copying or substituting a default, so an
                ' element that never arrived reads back as Nothing.
                Return Me.codAtividadeGepField
            End Get
            Set
                ' The field is assigned before the notification, so a handler that reads
                ' codAtividadeGep sees the new value. There is no equality check, so assigning the
                ' same value again still raises the notification.
                Me.codAtividadeGepField = value
                ' The compiler does not tie this string literal to the property, so renaming the
                ' property needs a matching edit here.
                Me.RaisePropertyChanged("codAtividadeGep")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCredenciado() As String
            Get
                ' Order 1 places codCredenciado right after codAtividadeGep within the pessoaED
                ' part of the message, which follows every element written for appED.
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codCredenciadoCadastro() As String
            Get
                Return Me.codCredenciadoCadastroField
            End Get
            Set
                ' Setting codCredenciadoCadastro does not touch codCredenciado. The two are
                ' separate elements and nothing here keeps them related.
                Me.codCredenciadoCadastroField = value
                Me.RaisePropertyChanged("codCredenciadoCadastro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codMunicipio() As Long
            Get
                ' When no codMunicipio element was read, this returns 0, whatever value it held
                ' before deserialization filled the object.
                Return Me.codMunicipioField
            End Get
            Set
                ' Assigning a value leaves codMunicipioSpecified as it was. For example, assigning
                ' 42 while the flag is still False produces no codMunicipio element when
                ' serialized.
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                ' XmlSerializer calls this while writing, and False suppresses the codMunicipio
                ' element completely. XmlIgnore keeps the flag from becoming an element of its
                ' own, while the serializer still finds it by its Specified suffix.
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this to True when it reads a codMunicipio element; otherwise
                ' it keeps its False default from construction.
                Me.codMunicipioFieldSpecified = value
                ' The flag raises its own notification separately from the value, so setting both
                ' value and flag raises two notifications.
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthExigeCertidao() As Date
            Get
                ' When dthExigeCertidaoSpecified is False, this still returns a Date:
                ' Date.MinValue from construction or the last value assigned. It has no absent
                ' marker.
                Return Me.dthExigeCertidaoField
            End Get
            Set
                ' The caller must also set dthExigeCertidaoSpecified to True, or this date is
                ' dropped at the next serialization.
                Me.dthExigeCertidaoField = value
                Me.RaisePropertyChanged("dthExigeCertidao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthExigeCertidaoSpecified() As Boolean
            Get
                Return Me.dthExigeCertidaoFieldSpecified
            End Get
            Set
                ' The flag is only read when serializing, so the flag and the value may be set in
                ' either order.
                Me.dthExigeCertidaoFieldSpecified = value
                Me.RaisePropertyChanged("dthExigeCertidaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthExigePlaca() As Date
            Get
                Return Me.dthExigePlacaField
            End Get
            Set
                ' For example, assigning dthExigePlaca and then setting dthExigePlacaSpecified to
                ' True writes the element. Setting the flag first and the date second gives the
                ' same XML.
                Me.dthExigePlacaField = value
                Me.RaisePropertyChanged("dthExigePlaca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthExigePlacaSpecified() As Boolean
            Get
                Return Me.dthExigePlacaFieldSpecified
            End Get
            Set
                ' Clearing this flag later removes the element from output even though
                ' dthExigePlaca keeps its value. This is the way to withdraw a date without
                ' resetting it.
                Me.dthExigePlacaFieldSpecified = value
                Me.RaisePropertyChanged("dthExigePlacaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthIntegracao() As Date
            Get
                Return Me.dthIntegracaoField
            End Get
            Set
                ' Order 6 puts dthIntegracao after the two exige dates and before dthLimiteLegado.
                ' The sequence must match what the receiving side expects.
                Me.dthIntegracaoField = value
                Me.RaisePropertyChanged("dthIntegracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthIntegracaoSpecified() As Boolean
            Get
                Return Me.dthIntegracaoFieldSpecified
            End Get
            Set
                ' Like every flag here, this also raises a notification named with the Specified
                ' suffix, so listeners can react to presence changes apart from value changes.
                Me.dthIntegracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthIntegracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthLimiteLegado() As Date
            Get
                Return Me.dthLimiteLegadoField
            End Get
            Set
                ' dthLimiteLegado is the last of the Date pairs in pessoaED. After it, members up
                ' to nroIntPessoa are strings and need no flag.
                Me.dthLimiteLegadoField = value
                Me.RaisePropertyChanged("dthLimiteLegado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLimiteLegadoSpecified() As Boolean
            Get
                Return Me.dthLimiteLegadoFieldSpecified
            End Get
            Set
                Me.dthLimiteLegadoFieldSpecified = value
                Me.RaisePropertyChanged("dthLimiteLegadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indBloqueadoPortal() As String
            Get
                Return Me.indBloqueadoPortalField
            End Get
            Set
                ' A Nothing indBloqueadoPortal leaves the element out, but a zero-length string
                ' still writes an empty element, so the two are not equivalent on the wire.
                Me.indBloqueadoPortalField = value
                Me.RaisePropertyChanged("indBloqueadoPortal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indCliente() As String
            Get
                Return Me.indClienteField
            End Get
            Set
                ' Through indNegociador, the ind members each hold their own element at Orders 9
                ' to 13. Any new element must take an Order value, because once any member uses
                ' Order, XmlSerializer requires it on every element member of the class.
                Me.indClienteField = value
                Me.RaisePropertyChanged("indCliente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indCredenciado() As String
            Get
                Return Me.indCredenciadoField
            End Get
            Set
                Me.indCredenciadoField = value
                Me.RaisePropertyChanged("indCredenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indExigeRT() As String
            Get
                Return Me.indExigeRTField
            End Get
            Set
                ' indExigeRT is stored as given, with no case folding or trimming.
                Me.indExigeRTField = value
                Me.RaisePropertyChanged("indExigeRT")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indFornecedor() As String
            Get
                Return Me.indFornecedorField
            End Get
            Set
                Me.indFornecedorField = value
                Me.RaisePropertyChanged("indFornecedor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indNegociador() As String
            Get
                Return Me.indNegociadorField
            End Get
            Set
                Me.indNegociadorField = value
                Me.RaisePropertyChanged("indNegociador")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nomeBairro() As String
            Get
                Return Me.nomeBairroField
            End Get
            Set
                ' The address strings from nomeBairro through nomeMunicipio are written as
                ' consecutive elements at Orders 14 to 17.
                Me.nomeBairroField = value
                Me.RaisePropertyChanged("nomeBairro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nomeFantasia() As String
            Get
                Return Me.nomeFantasiaField
            End Get
            Set
                Me.nomeFantasiaField = value
                Me.RaisePropertyChanged("nomeFantasia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nomeLogradouro() As String
            Get
                Return Me.nomeLogradouroField
            End Get
            Set
                Me.nomeLogradouroField = value
                Me.RaisePropertyChanged("nomeLogradouro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nomePessoa() As String
            Get
                Return Me.nomePessoaField
            End Get
            Set
                ' nomePessoa and nomeFantasia are independent strings, and neither falls back to
                ' the other when one is Nothing.
                Me.nomePessoaField = value
                Me.RaisePropertyChanged("nomePessoa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroCelular() As String
            Get
                Return Me.nroCelularField
            End Get
            Set
                Me.nroCelularField = value
                Me.RaisePropertyChanged("nroCelular")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroCep() As String
            Get
                Return Me.nroCepField
            End Get
            Set
                Me.nroCepField = value
                Me.RaisePropertyChanged("nroCep")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroCnpjcpf() As String
            Get
                Return Me.nroCnpjcpfField
            End Get
            Set
                ' The setter accepts any text. Whether nroCnpjcpf is empty, padded or punctuated
                ' is up to the caller, because this class does no formatting.
                Me.nroCnpjcpfField = value
                Me.RaisePropertyChanged("nroCnpjcpf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroInscEstadual() As String
            Get
                Return Me.nroInscEstadualField
            End Get
            Set
                Me.nroInscEstadualField = value
                Me.RaisePropertyChanged("nroInscEstadual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nroIntPessoa() As Long
            Get
                Return Me.nroIntPessoaField
            End Get
            Set
                ' Assigning nroIntPessoa does not mark it present. Without nroIntPessoaSpecified
                ' set to True, the receiver never sees the number.
                Me.nroIntPessoaField = value
                Me.RaisePropertyChanged("nroIntPessoa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPessoaSpecified() As Boolean
            Get
                Return Me.nroIntPessoaFieldSpecified
            End Get
            Set
                ' After deserialization, this tells a consumer whether the zero or other value in
                ' nroIntPessoa came from the XML.
                Me.nroIntPessoaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPessoaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property nroNumero() As String
            Get
                Return Me.nroNumeroField
            End Get
            Set
                Me.nroNumeroField = value
                Me.RaisePropertyChanged("nroNumero")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nroRg() As String
            Get
                Return Me.nroRgField
            End Get
            Set
                Me.nroRgField = value
                Me.RaisePropertyChanged("nroRg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property nroTelefone() As String
            Get
                Return Me.nroTelefoneField
            End Get
            Set
                Me.nroTelefoneField = value
                Me.RaisePropertyChanged("nroTelefone")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroUltimoNsuNFCe() As Long
            Get
                Return Me.nroUltimoNsuNFCeField
            End Get
            Set
                ' Each NSU counter is a 64-bit Long, so values beyond the Integer range are kept
                ' whole.
                Me.nroUltimoNsuNFCeField = value
                Me.RaisePropertyChanged("nroUltimoNsuNFCe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroUltimoNsuNFCeSpecified() As Boolean
            Get
                Return Me.nroUltimoNsuNFCeFieldSpecified
            End Get
            Set
                ' With nroUltimoNsuNFCeSpecified False and nroUltimoNsuNFeSpecified True, only the
                ' nroUltimoNsuNFe element is written.
                Me.nroUltimoNsuNFCeFieldSpecified = value
                Me.RaisePropertyChanged("nroUltimoNsuNFCeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property nroUltimoNsuNFe() As Long
            Get
                Return Me.nroUltimoNsuNFeField
            End Get
            Set
                Me.nroUltimoNsuNFeField = value
                Me.RaisePropertyChanged("nroUltimoNsuNFe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroUltimoNsuNFeSpecified() As Boolean
            Get
                Return Me.nroUltimoNsuNFeFieldSpecified
            End Get
            Set
                Me.nroUltimoNsuNFeFieldSpecified = value
                Me.RaisePropertyChanged("nroUltimoNsuNFeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property tpIntegrado() As String
            Get
                Return Me.tpIntegradoField
            End Get
            Set
                ' From tpIntegrado on, the last members of pessoaED are strings in fixed Order
                ' positions 29 to 34.
                Me.tpIntegradoField = value
                Me.RaisePropertyChanged("tpIntegrado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property tpPessoa() As String
            Get
                Return Me.tpPessoaField
            End Get
            Set
                Me.tpPessoaField = value
                Me.RaisePropertyChanged("tpPessoa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property txtComplemento() As String
            Get
                Return Me.txtComplementoField
            End Get
            Set
                Me.txtComplementoField = value
                Me.RaisePropertyChanged("txtComplemento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property txtEmail() As String
            Get
                Return Me.txtEmailField
            End Get
            Set
                Me.txtEmailField = value
                Me.RaisePropertyChanged("txtEmail")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property txtUf() As String
            Get
                Return Me.txtUfField
            End Get
            Set
                ' txtUf is the final element of pessoaED at Order 34, so a new member appended
                ' here would take Order 35.
                Me.txtUfField = value
                Me.RaisePropertyChanged("txtUf")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class notaFiscalPesqED
        Inherits SELTETOR.CdvEstoqueSoapWS.notaFiscalED
        
        ''' <summary>
        ''' notaFiscalPesqED uses a different XML namespace string from pessoaED and veiculoED. Its
        ''' type is therefore qualified differently in the XML even though all three share this VB
        ''' namespace. Its own elements follow those written for notaFiscalED.
        ''' </summary>
        Private avaliadorField As String
        
        Private codCredenciadoFinalField As String
        
        ''' <summary>
        ''' The Digitacao and Emissao dates come in Ini/Fim pairs, and each half has its own flag,
        ''' so a search can send just one bound. For example, with dtEmissaoIniSpecified True and
        ''' dtEmissaoFimSpecified False, only dtEmissaoIni is written.
        ''' </summary>
        Private dtDigitacaoFimField As Date
        
        Private dtDigitacaoFimFieldSpecified As Boolean
        
        Private dtDigitacaoIniField As Date
        
        Private dtDigitacaoIniFieldSpecified As Boolean
        
        Private dtEmissaoFimField As Date
        
        Private dtEmissaoFimFieldSpecified As Boolean
        
        Private dtEmissaoIniField As Date
        
        Private dtEmissaoIniFieldSpecified As Boolean
        
        ''' <summary>
        ''' The indicator and origem members are strings and are sent only when not Nothing, so an
        ''' unset filter criterion is simply omitted.
        ''' </summary>
        Private indSemPecasCadastradasField As String
        
        Private origemEstrangeiroField As String
        
        Private origemNfField As String
        
        Private origemSucataField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property avaliador() As String
            Get
                Return Me.avaliadorField
            End Get
            Set
                ' Setting avaliador raises the notification through the RaisePropertyChanged
                ' inherited via notaFiscalED, the same way the appED-based classes do.
                Me.avaliadorField = value
                Me.RaisePropertyChanged("avaliador")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCredenciadoFinal() As String
            Get
                Return Me.codCredenciadoFinalField
            End Get
            Set
                ' Order 1 here counts within notaFiscalPesqED alone. It does not clash with Order
                ' values used by notaFiscalED or by the other classes in this namespace.
                Me.codCredenciadoFinalField = value
                Me.RaisePropertyChanged("codCredenciadoFinal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dtDigitacaoFim() As Date
            Get
                Return Me.dtDigitacaoFimField
            End Get
            Set
                ' Assigning dtDigitacaoFim leaves dtDigitacaoFimSpecified unchanged, so an upper
                ' bound is not sent until the flag is set.
                Me.dtDigitacaoFimField = value
                Me.RaisePropertyChanged("dtDigitacaoFim")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtDigitacaoFimSpecified() As Boolean
            Get
                Return Me.dtDigitacaoFimFieldSpecified
            End Get
            Set
                ' Setting only this flag writes dtDigitacaoFim with whatever date is stored,
                ' Date.MinValue if none was assigned.
                Me.dtDigitacaoFimFieldSpecified = value
                Me.RaisePropertyChanged("dtDigitacaoFimSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dtDigitacaoIni() As Date
            Get
                Return Me.dtDigitacaoIniField
            End Get
            Set
                ' This class does not check that dtDigitacaoIni falls before dtDigitacaoFim. A
                ' reversed range is serialized exactly as given.
                Me.dtDigitacaoIniField = value
                Me.RaisePropertyChanged("dtDigitacaoIni")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtDigitacaoIniSpecified() As Boolean
            Get
                Return Me.dtDigitacaoIniFieldSpecified
            End Get
            Set
                ' The Ini and Fim flags are independent, so turning one on never turns on the
                ' other.
                Me.dtDigitacaoIniFieldSpecified = value
                Me.RaisePropertyChanged("dtDigitacaoIniSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtEmissaoFim() As Date
            Get
                Return Me.dtEmissaoFimField
            End Get
            Set
                ' The emission range works like the Digitacao range, with dtEmissaoFim written at
                ' Order 4 ahead of dtEmissaoIni at Order 5, following the Order values rather than
                ' a start-then-end sequence.
                Me.dtEmissaoFimField = value
                Me.RaisePropertyChanged("dtEmissaoFim")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEmissaoFimSpecified() As Boolean
            Get
                Return Me.dtEmissaoFimFieldSpecified
            End Get
            Set
                Me.dtEmissaoFimFieldSpecified = value
                Me.RaisePropertyChanged("dtEmissaoFimSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dtEmissaoIni() As Date
            Get
                Return Me.dtEmissaoIniField
            End Get
            Set
                ' As with every Date here, dtEmissaoIni keeps its value when its flag is cleared,
                ' so re-enabling the flag sends the old date again.
                Me.dtEmissaoIniField = value
                Me.RaisePropertyChanged("dtEmissaoIni")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEmissaoIniSpecified() As Boolean
            Get
                Return Me.dtEmissaoIniFieldSpecified
            End Get
            Set
                ' After a read, False here means the search XML carried no dtEmissaoIni element.
                Me.dtEmissaoIniFieldSpecified = value
                Me.RaisePropertyChanged("dtEmissaoIniSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indSemPecasCadastradas() As String
            Get
                Return Me.indSemPecasCadastradasField
            End Get
            Set
                ' indSemPecasCadastradas is stored as raw text at Order 6, before the three origem
                ' strings.
                Me.indSemPecasCadastradasField = value
                Me.RaisePropertyChanged("indSemPecasCadastradas")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property origemEstrangeiro() As String
            Get
                Return Me.origemEstrangeiroField
            End Get
            Set
                ' origemEstrangeiro, origemNf and origemSucata are separate elements at Orders 7
                ' to 9. Sending one does not affect the others.
                Me.origemEstrangeiroField = value
                Me.RaisePropertyChanged("origemEstrangeiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property origemNf() As String
            Get
                Return Me.origemNfField
            End Get
            Set
                Me.origemNfField = value
                Me.RaisePropertyChanged("origemNf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property origemSucata() As String
            Get
                Return Me.origemSucataField
            End Get
            Set
                ' origemSucata closes the notaFiscalPesqED sequence at Order 9.
                Me.origemSucataField = value
                Me.RaisePropertyChanged("origemSucata")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class veiculoED
        Inherits SELTETOR.CdvEstoqueSoapWS.appED
        
        ''' <summary>
        ''' The year members anoFabricacao and anoModelo are separate Long pairs. Sending one year
        ''' does not imply the other, and each needs its own flag.
        ''' </summary>
        Private anoFabricacaoField As Long
        
        Private anoFabricacaoFieldSpecified As Boolean
        
        Private anoModeloField As Long
        
        Private anoModeloFieldSpecified As Boolean
        
        ''' <summary>
        ''' codSituacao and codSituacaoVeiculo are two distinct Long elements, each with its own
        ''' flag. Neither is copied into the other.
        ''' </summary>
        Private codSituacaoField As Long
        
        Private codSituacaoFieldSpecified As Boolean
        
        Private codSituacaoVeiculoField As Long
        
        Private codSituacaoVeiculoFieldSpecified As Boolean
        
        Private indAutorizadoCalmetecField As String
        
        Private indRestricaoMotorField As String
        
        ''' <summary>
        ''' Each entry of this array becomes its own listaMarcas element, with no wrapper element.
        ''' Because IsNullable is set, a Nothing entry is written as a nil element. A Nothing array
        ''' writes no listaMarcas elements at all. For example, the array 1, Nothing, 3 yields three
        ''' listaMarcas elements with the middle one nil.
        ''' </summary>
        Private listaMarcasField() As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' modelo holds a nested modeloED written as a child element. Since IsNullable is not set
        ''' on it, a Nothing modelo is simply left out.
        ''' </summary>
        Private modeloField As modeloED
        
        ''' <summary>
        ''' nroIntVeiculo is another Long whose presence depends only on nroIntVeiculoSpecified.
        ''' </summary>
        Private nroIntVeiculoField As Long
        
        Private nroIntVeiculoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The txt members are strings and are written only when not Nothing. There is no length or
        ''' format check on them here.
        ''' </summary>
        Private txtCertidaoBaixaField As String
        
        Private txtCertidaoBaixaEmitidaField As String
        
        Private txtChassiField As String
        
        Private txtCorField As String
        
        Private txtObsField As String
        
        Private txtPlacaField As String
        
        Private txtRenavamField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoFabricacao() As Long
            Get
                Return Me.anoFabricacaoField
            End Get
            Set
                ' For example, assigning anoFabricacao a value and setting anoFabricacaoSpecified
                ' True, while anoModeloSpecified stays False, writes only the anoFabricacao
                ' element.
                Me.anoFabricacaoField = value
                Me.RaisePropertyChanged("anoFabricacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoSpecified() As Boolean
            Get
                Return Me.anoFabricacaoFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this to True when it reads an anoFabricacao element.
                Me.anoFabricacaoFieldSpecified = value
                Me.RaisePropertyChanged("anoFabricacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloSpecified() As Boolean
            Get
                Return Me.anoModeloFieldSpecified
            End Get
            Set
                ' Clearing anoModeloSpecified keeps anoModelo's stored year but stops it from
                ' being sent.
                Me.anoModeloFieldSpecified = value
                Me.RaisePropertyChanged("anoModeloSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codSituacao() As Long
            Get
                Return Me.codSituacaoField
            End Get
            Set
                ' Assigning codSituacao leaves both codSituacaoSpecified and codSituacaoVeiculo
                ' unchanged.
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
                Me.codSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codSituacaoVeiculo() As Long
            Get
                Return Me.codSituacaoVeiculoField
            End Get
            Set
                Me.codSituacaoVeiculoField = value
                Me.RaisePropertyChanged("codSituacaoVeiculo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoVeiculoSpecified() As Boolean
            Get
                Return Me.codSituacaoVeiculoFieldSpecified
            End Get
            Set
                ' This flag governs codSituacaoVeiculo alone. codSituacaoSpecified has no effect
                ' on it.
                Me.codSituacaoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoVeiculoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indAutorizadoCalmetec() As String
            Get
                Return Me.indAutorizadoCalmetecField
            End Get
            Set
                ' indAutorizadoCalmetec and indRestricaoMotor are stored as raw strings at Orders
                ' 4 and 5.
                Me.indAutorizadoCalmetecField = value
                Me.RaisePropertyChanged("indAutorizadoCalmetec")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indRestricaoMotor() As String
            Get
                Return Me.indRestricaoMotorField
            End Get
            Set
                Me.indRestricaoMotorField = value
                Me.RaisePropertyChanged("indRestricaoMotor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaMarcas", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
        Public Property listaMarcas() As System.Nullable(Of Integer)()
            Get
                ' Returns the array reference itself, so a caller that changes an entry inside it
                ' changes this object's data without raising any notification.
                Return Me.listaMarcasField
            End Get
            Set
                ' Only replacing the whole array raises the listaMarcas notification. Editing
                ' entries in place does not.
                Me.listaMarcasField = value
                Me.RaisePropertyChanged("listaMarcas")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property modelo() As modeloED
            Get
                ' Returns the nested object by reference, so changes to modelo's own properties do
                ' not raise a modelo notification here.
                Return Me.modeloField
            End Get
            Set
                ' Assigning a different modeloED, or Nothing, raises the notification. The earlier
                ' instance is simply dropped from this vehicle.
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntVeiculo() As Long
            Get
                Return Me.nroIntVeiculoField
            End Get
            Set
                ' Like the other Long members, assigning nroIntVeiculo does not make it present.
                ' nroIntVeiculoSpecified must also be True.
                Me.nroIntVeiculoField = value
                Me.RaisePropertyChanged("nroIntVeiculo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVeiculoSpecified() As Boolean
            Get
                Return Me.nroIntVeiculoFieldSpecified
            End Get
            Set
                ' After a read, True here means the vehicle XML carried nroIntVeiculo, so a stored
                ' 0 is a real value rather than a missing one.
                Me.nroIntVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVeiculoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property txtCertidaoBaixa() As String
            Get
                Return Me.txtCertidaoBaixaField
            End Get
            Set
                ' txtCertidaoBaixa and txtCertidaoBaixaEmitida are separate elements at Orders 9
                ' and 10. Setting one does not fill the other.
                Me.txtCertidaoBaixaField = value
                Me.RaisePropertyChanged("txtCertidaoBaixa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property txtCertidaoBaixaEmitida() As String
            Get
                Return Me.txtCertidaoBaixaEmitidaField
            End Get
            Set
                Me.txtCertidaoBaixaEmitidaField = value
                Me.RaisePropertyChanged("txtCertidaoBaixaEmitida")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtChassi() As String
            Get
                Return Me.txtChassiField
            End Get
            Set
                ' Text such as txtChassi and txtPlaca is stored exactly as assigned, with no case
                ' change or trimming.
                Me.txtChassiField = value
                Me.RaisePropertyChanged("txtChassi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property txtCor() As String
            Get
                Return Me.txtCorField
            End Get
            Set
                Me.txtCorField = value
                Me.RaisePropertyChanged("txtCor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                ' txtObs is free text at Order 13 and has no length limit in this class.
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property txtPlaca() As String
            Get
                Return Me.txtPlacaField
            End Get
            Set
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property txtRenavam() As String
            Get
                Return Me.txtRenavamField
            End Get
            Set
                ' txtRenavam is the last veiculoED element at Order 15, so a new member appended
                ' after it would take Order 16.
                Me.txtRenavamField = value
                Me.RaisePropertyChanged("txtRenavam")
            End Set
        End Property
    End Class
    
End Namespace
