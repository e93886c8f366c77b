' Declares the data shapes that XmlSerializer reads and writes for the CdvEstoqueWS namespace.
' notaFiscalED nests a pessoaED, and veiculoED nests a modeloED plus a repeated listaMarcas value.
' Three message types carry one arg0 element (an estoqueEntradaED or a notaFiscalED) or no content
' at all. Every property is a private field behind a public accessor whose setter stores the value
' and then raises a property-changed notification naming that property. XmlSerializer writes
' elements in ascending Order within each class and leaves out strings and objects that are
' Nothing. Long and Date values are written only when their matching Specified flag is True, so
' callers must set the value and the flag together.
Option Strict On
Option Explicit On


Namespace CdvEstoqueWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class notaFiscalED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' The private fields hold all of the object's state. XmlSerializer never touches them
        ''' directly and goes through the public properties below instead. Deserializing a
        ''' notaFiscalED therefore runs each setter and raises one notification for each element it
        ''' reads.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' A Date that was never assigned stays at Date.MinValue, which is still a valid
        ''' xs:dateTime. The paired dthEmissaoFieldSpecified flag alone decides whether the element
        ''' appears in the output.
        ''' </summary>
        Private dthEmissaoField As Date
        
        ''' <summary>
        ''' This flag starts False. While it is False the serializer skips dthEmissao even if a date
        ''' was assigned. When the serializer reads XML that contains the element, it sets this flag
        ''' to True.
        ''' </summary>
        Private dthEmissaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This date has its own flag in the next field. Setting dthEmissao and its flag leaves
        ''' dthNotaFinalizada absent from the output unless this pair is set too.
        ''' </summary>
        Private dthNotaFinalizadaField As Date
        
        ''' <summary>
        ''' A True flag with an unassigned date writes Date.MinValue; it does not omit the element.
        ''' </summary>
        Private dthNotaFinalizadaFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members have no flag. Nothing leaves the element out, while an empty string
        ''' writes an empty element, so the two reach the receiver differently.
        ''' </summary>
        Private indDigitacaoFinalizadaField As String
        
        ''' <summary>
        ''' This field is separate from pessoaField.nomePessoa. No code in this class copies between
        ''' them, so the two values can differ.
        ''' </summary>
        Private nomePessoaField As String
        
        Private nroCfopField As String
        
        Private nroChaveAcessoNFeField As String
        
        ''' <summary>
        ''' nroCnpjcpf, nroInscEstadual, nroTelefone and txtEmail also exist on pessoaED under the
        ''' same names, and each object keeps its own copy.
        ''' </summary>
        Private nroCnpjcpfField As String
        
        Private nroInscEstadualField As String
        
        ''' <summary>
        ''' A Long defaults to 0. For example, a caller that sets nroIntNotaFiscal = 57 but leaves
        ''' nroIntNotaFiscalSpecified False sends no nroIntNotaFiscal element at all, and the
        ''' receiver sees only its own default.
        ''' </summary>
        Private nroIntNotaFiscalField As Long
        
        ''' <summary>
        ''' The property that exposes this flag carries XmlIgnore, which keeps the flag itself out
        ''' of the XML while the serializer still consults it.
        ''' </summary>
        Private nroIntNotaFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field is typed Long, while pessoaED declares nroNumero as String. With Option
        ''' Strict On, assigning one to the other without an explicit conversion is a compile error.
        ''' </summary>
        Private nroNumeroField As Long
        
        Private nroNumeroFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroNumeroInformadoCdv is a String that sits beside the Long nroNumero. The class keeps
        ''' both values without relating them.
        ''' </summary>
        Private nroNumeroInformadoCdvField As String
        
        Private nroProtocoloNFeField As String
        
        Private nroSerieField As String
        
        Private nroTelefoneField As String
        
        ''' <summary>
        ''' Holds a reference to a nested pessoaED. Nothing omits the pessoa element; any other
        ''' value is written as a child element containing pessoaED's own elements in their Order.
        ''' </summary>
        Private pessoaField As pessoaED
        
        Private tpNotaFiscalField As String
        
        Private tpOperacaoField As String
        
        Private tpSituacaoField As String
        
        Private txtEmailField As String
        
        ''' <summary>
        ''' txtObs carries Order 20, so it is the last element of notaFiscalED. Any elements
        ''' contributed by baseOrgCdvED come before all of these, because XmlSerializer writes
        ''' base-class members first.
        ''' </summary>
        Private txtObsField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                ' The getter returns the stored value as is and applies no default. A string that
                ' was never set reads back as Nothing.
                Return Me.codCredenciadoField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads
                ' codCredenciado inside the notification already sees the new value.
                Me.codCredenciadoField = value
                ' This is raised on every assignment, including one that writes the same value
                ' again, because the setter does not compare the old and new values.
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthEmissao() As Date
            Get
                ' Returns the raw Date even when dthEmissaoSpecified is False. A reader must check
                ' the flag to tell an absent date from a real one.
                Return Me.dthEmissaoField
            End Get
            Set
                ' Assigning a date leaves dthEmissaoSpecified unchanged. The caller sets that flag
                ' separately for the date to be serialized.
                Me.dthEmissaoField = value
                Me.RaisePropertyChanged("dthEmissao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEmissaoSpecified() As Boolean
            Get
                Return Me.dthEmissaoFieldSpecified
            End Get
            Set
                ' Changing the flag also raises a notification, named dthEmissaoSpecified.
                ' Listeners can therefore react to the date becoming present or absent without
                ' watching the date itself.
                Me.dthEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("dthEmissaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthNotaFinalizada() As Date
            Get
                ' Like dthEmissao, this returns DateTime.MinValue when nothing was assigned and no
                ' XML supplied the element.
                Return Me.dthNotaFinalizadaField
            End Get
            Set
                ' Follow the same pattern as dthEmissao: set dthNotaFinalizada, then set
                ' dthNotaFinalizadaSpecified = True, or the date stays out of the XML.
                Me.dthNotaFinalizadaField = value
                Me.RaisePropertyChanged("dthNotaFinalizada")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthNotaFinalizadaSpecified() As Boolean
            Get
                Return Me.dthNotaFinalizadaFieldSpecified
            End Get
            Set
                ' A caller that sets both the date and the flag produces two notifications, one
                ' per setter, in the order the assignments are made.
                Me.dthNotaFinalizadaFieldSpecified = value
                Me.RaisePropertyChanged("dthNotaFinalizadaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indDigitacaoFinalizada() As String
            Get
                ' No value is checked here, so any text, an empty string or Nothing is accepted
                ' and passed to the serializer.
                Return Me.indDigitacaoFinalizadaField
            End Get
            Set
                Me.indDigitacaoFinalizadaField = value
                Me.RaisePropertyChanged("indDigitacaoFinalizada")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroCfop() As String
            Get
                ' Kept as a String, so its text is written exactly as stored, with only XML
                ' special characters escaped by the serializer.
                Return Me.nroCfopField
            End Get
            Set
                Me.nroCfopField = value
                Me.RaisePropertyChanged("nroCfop")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroChaveAcessoNFe() As String
            Get
                ' No length or format check is made on this value before serialization.
                Return Me.nroChaveAcessoNFeField
            End Get
            Set
                Me.nroChaveAcessoNFeField = value
                Me.RaisePropertyChanged("nroChaveAcessoNFe")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntNotaFiscal() As Long
            Get
                ' Reads 0 until it is assigned or filled from XML. A 0 read with the flag False
                ' means the element was absent, not that its value was zero.
                Return Me.nroIntNotaFiscalField
            End Get
            Set
                ' Assigning nroIntNotaFiscal leaves nroIntNotaFiscalSpecified untouched.
                Me.nroIntNotaFiscalField = value
                Me.RaisePropertyChanged("nroIntNotaFiscal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNotaFiscalSpecified() As Boolean
            Get
                ' The serializer reads this getter before writing nroIntNotaFiscal and writes the
                ' element only when it returns True.
                Return Me.nroIntNotaFiscalFieldSpecified
            End Get
            Set
                Me.nroIntNotaFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNotaFiscalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroNumero() As Long
            Get
                Return Me.nroNumeroField
            End Get
            Set
                ' Assigning 0 here with nroNumeroSpecified True writes an element with the text 0.
                ' Leaving the flag False writes nothing.
                Me.nroNumeroField = value
                Me.RaisePropertyChanged("nroNumero")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroNumeroSpecified() As Boolean
            Get
                Return Me.nroNumeroFieldSpecified
            End Get
            Set
                ' The flag and the number are independent fields. Clearing the flag keeps the
                ' stored number, which reappears in the output if the flag is set True again.
                Me.nroNumeroFieldSpecified = value
                Me.RaisePropertyChanged("nroNumeroSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProtocoloNFe() As String
            Get
                ' nroProtocoloNFe is a plain String, with no relation enforced to
                ' nroChaveAcessoNFe.
                Return Me.nroProtocoloNFeField
            End Get
            Set
                Me.nroProtocoloNFeField = value
                Me.RaisePropertyChanged("nroProtocoloNFe")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property pessoa() As pessoaED
            Get
                ' Returns the same pessoaED instance that was stored. Edits made through it raise
                ' pessoaED's own notifications on that object, not a pessoa notification on this
                ' one.
                Return Me.pessoaField
            End Get
            Set
                ' Replacing the whole pessoaED raises the pessoa notification here. The previous
                ' instance is simply no longer referenced by this object.
                Me.pessoaField = value
                Me.RaisePropertyChanged("pessoa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpNotaFiscal() As String
            Get
                ' tpNotaFiscal, tpOperacao and tpSituacao are free strings, and no set of allowed
                ' codes is enforced in this class.
                Return Me.tpNotaFiscalField
            End Get
            Set
                Me.tpNotaFiscalField = value
                Me.RaisePropertyChanged("tpNotaFiscal")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property txtEmail() As String
            Get
                Return Me.txtEmailField
            End Get
            Set
                ' An address format is not validated here. Whatever string is stored is what the
                ' serializer writes.
                Me.txtEmailField = value
                Me.RaisePropertyChanged("txtEmail")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                ' Last setter of notaFiscalED. Like the others, it raises its notification after
                ' storing the value, so listeners never see the old text.
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pessoaED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' These fields use the same names as several fields of notaFiscalED but are separate
        ''' storage on a separate object.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' codCredenciadoCadastro is a different element from codCredenciado, written right after
        ''' it at Order 1.
        ''' </summary>
        Private codCredenciadoCadastroField As String
        
        ''' <summary>
        ''' A Long that defaults to 0. It is written only while codMunicipioFieldSpecified is True.
        ''' </summary>
        Private codMunicipioField As Long
        
        ''' <summary>
        ''' Starts False. It becomes True when incoming XML contains codMunicipio, or when a caller
        ''' sets it.
        ''' </summary>
        Private codMunicipioFieldSpecified As Boolean
        
        ''' <summary>
        ''' indCliente, indFornecedor and indNegociador are independent strings. Nothing here stops
        ''' more than one of them from being set at once.
        ''' </summary>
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
        ''' Paired with nroIntPessoaFieldSpecified in the same way as the Long fields of
        ''' notaFiscalED.
        ''' </summary>
        Private nroIntPessoaField As Long
        
        Private nroIntPessoaFieldSpecified As Boolean
        
        ''' <summary>
        ''' A String here, unlike the Long nroNumero of notaFiscalED, so text such as letters or
        ''' separators is kept as given.
        ''' </summary>
        Private nroNumeroField As String
        
        Private nroRgField As String
        
        Private nroTelefoneField As String
        
        Private tpIntegradoField As String
        
        Private tpPessoaField As String
        
        Private tpSituacaoField As String
        
        Private txtComplementoField As String
        
        Private txtEmailField As String
        
        ''' <summary>
        ''' txtUf carries Order 23 and is the last element pessoaED writes.
        ''' </summary>
        Private txtUfField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                ' The setter stores the value and then notifies, in the same order as the matching
                ' setter in notaFiscalED.
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codMunicipio() As Long
            Get
                Return Me.codMunicipioField
            End Get
            Set
                ' Setting codMunicipio does not set codMunicipioSpecified. The number stays out of
                ' the XML until the flag is True.
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                ' The flag's own notification lets a bound view show or hide the municipality
                ' value as it becomes present or absent.
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nomePessoa() As String
            Get
                Return Me.nomePessoaField
            End Get
            Set
                ' Changing this value has no effect on any notaFiscalED.nomePessoa that refers to
                ' the same person.
                Me.nomePessoaField = value
                Me.RaisePropertyChanged("nomePessoa")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntPessoa() As Long
            Get
                Return Me.nroIntPessoaField
            End Get
            Set
                ' Assigning nroIntPessoa leaves its flag as it was. Set nroIntPessoaSpecified to
                ' True to send the value.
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
                Me.nroIntPessoaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPessoaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroNumero() As String
            Get
                Return Me.nroNumeroField
            End Get
            Set
                ' This setter accepts any string, including Nothing, which removes the element
                ' from the next serialization.
                Me.nroNumeroField = value
                Me.RaisePropertyChanged("nroNumero")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' tpSituacao is a free string here, as it is in notaFiscalED, and no allowed
                ' values are enforced.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property txtUf() As String
            Get
                Return Me.txtUfField
            End Get
            Set
                ' As the final setter of pessoaED, its notification is the last one raised when
                ' the serializer fills this object from XML, since elements arrive in Order.
                Me.txtUfField = value
                Me.RaisePropertyChanged("txtUf")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class veiculoED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' Each Long in veiculoED has a matching Specified flag right after it, and the value is
        ''' sent only when that flag is True.
        ''' </summary>
        Private anoFabricacaoField As Long
        
        ''' <summary>
        ''' Starts False, so a new veiculoED writes no anoFabricacao element until this flag is set.
        ''' </summary>
        Private anoFabricacaoFieldSpecified As Boolean
        
        Private anoModeloField As Long
        
        Private anoModeloFieldSpecified As Boolean
        
        ''' <summary>
        ''' For example, codSituacao = 3 with codSituacaoFieldSpecified True writes
        ''' &lt;codSituacao&gt;3&lt;/codSituacao&gt;. With the flag False, the element is omitted.
        ''' </summary>
        Private codSituacaoField As Long
        
        Private codSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' codSituacaoVeiculo is a separate Long with its own flag. Sending codSituacao does not
        ''' send this value.
        ''' </summary>
        Private codSituacaoVeiculoField As Long
        
        Private codSituacaoVeiculoFieldSpecified As Boolean
        
        Private indAutorizadoCalmetecField As String
        
        ''' <summary>
        ''' Serialized with no wrapper element, as one listaMarcas element per array item. A Nothing
        ''' array writes no elements. IsNullable means a Nothing item is written as an element
        ''' marked xsi:nil. For example, {1, Nothing, 4} produces three listaMarcas elements, and
        ''' the second is nil.
        ''' </summary>
        Private listaMarcasField() As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' A nested modeloED. Nothing omits the modelo element.
        ''' </summary>
        Private modeloField As modeloED
        
        ''' <summary>
        ''' The last Long and flag pair of veiculoED, following the same rule as the others.
        ''' </summary>
        Private nroIntVeiculoField As Long
        
        Private nroIntVeiculoFieldSpecified As Boolean
        
        Private txtChassiField As String
        
        Private txtCorField As String
        
        Private txtObsField As String
        
        Private txtPlacaField As String
        
        Private txtRenavamField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoFabricacao() As Long
            Get
                ' Returns 0 until a value is assigned or read from XML.
                Return Me.anoFabricacaoField
            End Get
            Set
                ' Setting anoFabricacao leaves anoFabricacaoSpecified as it was.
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
                ' The flag's own notification fires even though the flag is never written to XML.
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
                Me.indAutorizadoCalmetecField = value
                Me.RaisePropertyChanged("indAutorizadoCalmetec")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaMarcas", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property listaMarcas() As System.Nullable(Of Integer)()
            Get
                ' Returns the array itself. Replacing an item in place changes this object's data
                ' without raising any notification; only assigning a new array raises listaMarcas.
                Return Me.listaMarcasField
            End Get
            Set
                ' Accepts Nothing or an empty array. Both serialize to zero listaMarcas elements,
                ' so a receiver cannot tell them apart.
                Me.listaMarcasField = value
                Me.RaisePropertyChanged("listaMarcas")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property modelo() As modeloED
            Get
                ' Returns the stored modeloED instance. Edits to its members notify on that
                ' object, not here.
                Return Me.modeloField
            End Get
            Set
                ' Replacing the modelo raises the modelo notification on this vehicle.
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntVeiculo() As Long
            Get
                Return Me.nroIntVeiculoField
            End Get
            Set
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
                ' The notification for the flag is separate from the notification for
                ' nroIntVeiculo.
                Me.nroIntVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVeiculoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property txtChassi() As String
            Get
                Return Me.txtChassiField
            End Get
            Set
                Me.txtChassiField = value
                Me.RaisePropertyChanged("txtChassi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtPlaca() As String
            Get
                ' txtPlaca is stored and written as given, with no normalization of case or
                ' spacing.
                Return Me.txtPlacaField
            End Get
            Set
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property txtRenavam() As String
            Get
                Return Me.txtRenavamField
            End Get
            Set
                ' txtRenavam is the last element of veiculoED at Order 12.
                Me.txtRenavamField = value
                ' Like every setter in these classes, this one notifies unconditionally after
                ' storing the value.
                Me.RaisePropertyChanged("txtRenavam")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class alteraEstoqueEntrada
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' arg0 is the message's only content. This class inherits Object directly and implements
        ''' INotifyPropertyChanged itself, rather than through baseOrgCdvED.
        ''' </summary>
        Private arg0Field As estoqueEntradaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED
            Get
                ' Returns the stored estoqueEntradaED. Nothing here means the body has no arg0
                ' element when serialized.
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored first, then RaisePropertyChanged below is called with the
                ' name arg0.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' For this Event declaration the language creates a hidden PropertyChangedEvent field that
        ''' holds the combined handler delegate, and RaisePropertyChanged reads that field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This method is Protected, so derived classes can raise the event without access to its
        ''' hidden field.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local means that a handler removed on another thread
            ' between the test and the call cannot leave Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Nothing here means no handler is subscribed, and the notification is skipped.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, in subscription order. An
                ' exception from one stops the remaining handlers and propagates out of the
                ' setter.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listaEstoquePorNota
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This message body holds a notaFiscalED as its only arg0 element, in the other XML
        ''' namespace declared on these message classes.
        ''' </summary>
        Private arg0Field As notaFiscalED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As notaFiscalED
            Get
                ' Returns the stored notaFiscalED reference, with any nested pessoa it carries.
                Return Me.arg0Field
            End Get
            Set
                ' Storing a new notaFiscalED replaces the whole argument and raises arg0 once.
                ' Edits inside the invoice notify on that object only.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is backed by its own hidden field, separate from the one in
        ''' alteraEstoqueEntrada.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Takes a local copy of the delegate for the same reason as in alteraEstoqueEntrada.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Sends Me as the sender and the property name in new event arguments, so a
                ' handler can tell which property changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class validaInserviveisResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' validaInserviveisResponse declares no data members and serializes as an empty element.
        ''' No setter here raises this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the hidden event field once into a local before testing it.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Runs only when at least one handler is attached. The class body itself never
                ' calls this method.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
