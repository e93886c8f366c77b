' Defines the data objects that XmlSerializer converts to and from XML for a SOAP profissional web
' service. A profissionalED record nests an enderecoED, a foneED and a sessionED. enderecoED
' inherits procergsED, so every address also carries procergsED's ctr* members, paging flag, list,
' request number, operation code and session. Every property setter stores its value and then
' raises PropertyChanged with the property's name. Value-type elements other than indMaxLinhas and
' operacao are paired with an XmlIgnore'd xxxSpecified flag, and a caller must set that flag to
' True along with the value or the element is left out of the XML.
Option Strict On
Option Explicit On


Namespace Servidor.Webservices.SoldarenProfissionalWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.procergs.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(profisPesqED))>  _
    Partial Public Class profissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' profissionalED is one professional's record. Its XmlInclude(profisPesqED) registers that
        ''' type with the serializer, so it can appear where a profissionalED is declared and is
        ''' tagged with xsi:type. Elements are written in the Order numbers of the properties (0 to
        ''' 23), not in field order. Once any member has an Order, XmlSerializer requires every
        ''' serialized member of the class to have one, so any new property needs an Order as well.
        ''' A string field left as Nothing, such as this one, produces no element.
        ''' </summary>
        Private codEmpresaField As String
        
        ''' <summary>
        ''' The value half of the codIndiv pair. It is serialized only when codIndivFieldSpecified
        ''' is True.
        ''' </summary>
        Private codIndivField As Integer
        
        ''' <summary>
        ''' While False, XmlSerializer writes no codIndiv element, whatever number the field holds.
        ''' When an incoming message contains codIndiv, the serializer sets the flag to True. A
        ''' default 0 can only be told apart from an absent value through this flag.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer here, while enderecoED.codMunic is Long. Under Option Strict, copying the
        ''' address value into this field needs an explicit CInt, which throws OverflowException
        ''' above 2147483647.
        ''' </summary>
        Private codMunicField As Integer
        
        Private codMunicFieldSpecified As Boolean
        
        ''' <summary>
        ''' A 64-bit code. It is sent only when codOperScaFieldSpecified is True.
        ''' </summary>
        Private codOperScaField As Long
        
        Private codOperScaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as a Long, so leading zeros cannot be kept: setting cpf to 1234 serializes as 1234,
        ''' not as a zero-padded digit string.
        ''' </summary>
        Private cpfField As Long
        
        Private cpfFieldSpecified As Boolean
        
        Private creaField As String
        
        ''' <summary>
        ''' A nested session object. When it is Nothing, the dadosSessao element is omitted, because
        ''' IsNullable is not set on its attribute.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private docIdentField As String
        
        Private emailField As String
        
        ''' <summary>
        ''' The nested address. When present, it is written as a child element that also holds the
        ''' procergsED members enderecoED inherits.
        ''' </summary>
        Private enderecoField As enderecoED
        
        ''' <summary>
        ''' The nested phone record. It is omitted from the XML when Nothing.
        ''' </summary>
        Private foneField As foneED
        
        ''' <summary>
        ''' A Short element with a flag. Incoming XML outside -32768..32767 cannot be read into it,
        ''' and deserialization fails with an exception.
        ''' </summary>
        Private funcaoField As Short
        
        Private funcaoFieldSpecified As Boolean
        
        Private instrucaoField As Short
        
        Private instrucaoFieldSpecified As Boolean
        
        Private nomeField As String
        
        Private nomeMunicField As String
        
        Private orgaoDocIdentField As String
        
        ''' <summary>
        ''' Has its own Specified flag like the other integers, so rowNum 0 with the flag False
        ''' sends nothing.
        ''' </summary>
        Private rowNumField As Integer
        
        Private rowNumFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three samd* integers use the same value-plus-flag pattern. Each flag is independent,
        ''' so any subset of the three can be sent.
        ''' </summary>
        Private samdEncerramentoField As Integer
        
        Private samdEncerramentoFieldSpecified As Boolean
        
        Private samdFimSuspField As Integer
        
        Private samdFimSuspFieldSpecified As Boolean
        
        Private samdIniSuspField As Integer
        
        Private samdIniSuspFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short with a flag, like funcao and instrucao. Leaving situacaoFieldSpecified False
        ''' sends no situacao element even after situacao is assigned.
        ''' </summary>
        Private situacaoField As Short
        
        Private situacaoFieldSpecified As Boolean
        
        Private tpProfisField As Short
        
        Private tpProfisFieldSpecified As Boolean
        
        ''' <summary>
        ''' A plain string with no flag. Nothing here keeps it in step with tpProfisField.
        ''' </summary>
        Private tpProfisDescField As String
        
        Private ufDocIdentField As String
        
        ''' <summary>
        ''' Order 0 makes codEmpresa the first child element of a profissionalED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEmpresa() As String
            Get
                Return Me.codEmpresaField
            End Get
            Set
                Me.codEmpresaField = value
                ' The assignment happens before the event, so a handler that reads codEmpresa sees
                ' the new value.
                Me.RaisePropertyChanged("codEmpresa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
                ' Setting codIndiv does not touch codIndivSpecified. A caller who sets codIndiv to
                ' 42 but leaves the flag False sends no codIndiv element.
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the Specified
        ''' suffix matching codIndiv and uses it to decide whether to emit or report that element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                ' The flag raises its own notification under the name codIndivSpecified. Setting
                ' both the value and the flag therefore fires two PropertyChanged events.
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codMunic() As Integer
            Get
                Return Me.codMunicField
            End Get
            Set
                Me.codMunicField = value
                ' XmlSerializer also goes through these setters while deserializing, so reading a
                ' codMunic element stores it here and raises this event.
                Me.RaisePropertyChanged("codMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicSpecified() As Boolean
            Get
                Return Me.codMunicFieldSpecified
            End Get
            Set
                Me.codMunicFieldSpecified = value
                Me.RaisePropertyChanged("codMunicSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long element at Order 3. It is paired with codOperScaSpecified below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codOperSca() As Long
            Get
                Return Me.codOperScaField
            End Get
            Set
                Me.codOperScaField = value
                Me.RaisePropertyChanged("codOperSca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperScaSpecified() As Boolean
            Get
                Return Me.codOperScaFieldSpecified
            End Get
            Set
                Me.codOperScaFieldSpecified = value
                ' This must be True for the codOperSca value to reach the XML. Deserialization
                ' sets it to True when the element is present.
                Me.RaisePropertyChanged("codOperScaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a plain integer element at Order 4, and only when cpfSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A string element with no flag: Nothing omits it, while an empty string writes an empty
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property crea() As String
            Get
                Return Me.creaField
            End Get
            Set
                Me.creaField = value
                Me.RaisePropertyChanged("crea")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 places the session between crea and docIdent. It is a separate reference from
        ''' foneED.dadosSessao, and nothing here copies one into the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property docIdent() As String
            Get
                Return Me.docIdentField
            End Get
            Set
                Me.docIdentField = value
                Me.RaisePropertyChanged("docIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        ''' <summary>
        ''' Note that enderecoED also has a string property named endereco, so
        ''' profissional.endereco.endereco reaches the address text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property endereco() As enderecoED
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        ''' <summary>
        ''' The phone record is written at Order 10. Its own members are written inside it in
        ''' foneED's order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property fone() As foneED
            Get
                Return Me.foneField
            End Get
            Set
                Me.foneField = value
                Me.RaisePropertyChanged("fone")
            End Set
        End Property
        
        ''' <summary>
        ''' A Short value element. funcaoSpecified below controls whether it is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property funcao() As Short
            Get
                Return Me.funcaoField
            End Get
            Set
                Me.funcaoField = value
                Me.RaisePropertyChanged("funcao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property funcaoSpecified() As Boolean
            Get
                Return Me.funcaoFieldSpecified
            End Get
            Set
                Me.funcaoFieldSpecified = value
                Me.RaisePropertyChanged("funcaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Short at Order 12, with the same flag rule as funcao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property instrucao() As Short
            Get
                Return Me.instrucaoField
            End Get
            Set
                Me.instrucaoField = value
                Me.RaisePropertyChanged("instrucao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property instrucaoSpecified() As Boolean
            Get
                Return Me.instrucaoFieldSpecified
            End Get
            Set
                Me.instrucaoFieldSpecified = value
                Me.RaisePropertyChanged("instrucaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string at Order 13. Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nomeMunic() As String
            Get
                Return Me.nomeMunicField
            End Get
            Set
                Me.nomeMunicField = value
                Me.RaisePropertyChanged("nomeMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property orgaoDocIdent() As String
            Get
                Return Me.orgaoDocIdentField
            End Get
            Set
                Me.orgaoDocIdentField = value
                Me.RaisePropertyChanged("orgaoDocIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer at Order 16. rowNumSpecified decides whether it appears.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property rowNum() As Integer
            Get
                Return Me.rowNumField
            End Get
            Set
                Me.rowNumField = value
                Me.RaisePropertyChanged("rowNum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rowNumSpecified() As Boolean
            Get
                Return Me.rowNumFieldSpecified
            End Get
            Set
                Me.rowNumFieldSpecified = value
                Me.RaisePropertyChanged("rowNumSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The first of the three samd* integers, at Orders 17 to 19. Each is written only when its
        ''' own flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property samdEncerramento() As Integer
            Get
                Return Me.samdEncerramentoField
            End Get
            Set
                Me.samdEncerramentoField = value
                Me.RaisePropertyChanged("samdEncerramento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdEncerramentoSpecified() As Boolean
            Get
                Return Me.samdEncerramentoFieldSpecified
            End Get
            Set
                Me.samdEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("samdEncerramentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property samdFimSusp() As Integer
            Get
                Return Me.samdFimSuspField
            End Get
            Set
                Me.samdFimSuspField = value
                Me.RaisePropertyChanged("samdFimSusp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdFimSuspSpecified() As Boolean
            Get
                Return Me.samdFimSuspFieldSpecified
            End Get
            Set
                Me.samdFimSuspFieldSpecified = value
                Me.RaisePropertyChanged("samdFimSuspSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 19, the last of the samd* group, although it is declared after samdFimSusp.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property samdIniSusp() As Integer
            Get
                Return Me.samdIniSuspField
            End Get
            Set
                Me.samdIniSuspField = value
                Me.RaisePropertyChanged("samdIniSusp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdIniSuspSpecified() As Boolean
            Get
                Return Me.samdIniSuspFieldSpecified
            End Get
            Set
                Me.samdIniSuspFieldSpecified = value
                Me.RaisePropertyChanged("samdIniSuspSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Short at Order 20, gated by situacaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property situacao() As Short
            Get
                Return Me.situacaoField
            End Get
            Set
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Changing tpProfis does not update tpProfisDesc. Each must be set on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property tpProfis() As Short
            Get
                Return Me.tpProfisField
            End Get
            Set
                Me.tpProfisField = value
                Me.RaisePropertyChanged("tpProfis")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpProfisSpecified() As Boolean
            Get
                Return Me.tpProfisFieldSpecified
            End Get
            Set
                Me.tpProfisFieldSpecified = value
                Me.RaisePropertyChanged("tpProfisSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property tpProfisDesc() As String
            Get
                Return Me.tpProfisDescField
            End Get
            Set
                Me.tpProfisDescField = value
                Me.RaisePropertyChanged("tpProfisDesc")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 23 makes ufDocIdent the last child element of profissionalED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property ufDocIdent() As String
            Get
                Return Me.ufDocIdentField
            End Get
            Set
                Me.ufDocIdentField = value
                Me.RaisePropertyChanged("ufDocIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent does nothing when no handler is attached, so the setters
        ''' need no null check and work with no subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own properties through
        ''' this same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on every call. There is no comparison with
            ' the old value, so assigning the same nome twice fires two events.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.procergs.com/")>  _
    Partial Public Class enderecoED
        Inherits procergsED
        
        ''' <summary>
        ''' enderecoED is an address. Inheriting procergsED gives it that class's members in the
        ''' XML, as well as its PropertyChanged event and RaisePropertyChanged method, which these
        ''' setters call. Its Order numbers start again at 0 because they rank only the members
        ''' declared in this class. String members such as bairro are omitted when Nothing.
        ''' </summary>
        Private bairroField As String
        
        ''' <summary>
        ''' Kept as text, so leading zeros in the value are preserved exactly as set.
        ''' </summary>
        Private cepField As String
        
        ''' <summary>
        ''' A Long value, written only when codLogradFieldSpecified is True.
        ''' </summary>
        Private codLogradField As Long
        
        Private codLogradFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long here, while profissionalED.codMunic is an Integer. Moving a value between them
        ''' needs an explicit conversion under Option Strict.
        ''' </summary>
        Private codMunicField As Long
        
        Private codMunicFieldSpecified As Boolean
        
        Private complementoField As String
        
        ''' <summary>
        ''' A free-text string, distinct from profissionalED.endereco, which is a whole enderecoED.
        ''' </summary>
        Private enderecoField As String
        
        Private logradouroField As String
        
        Private municipioField As String
        
        Private nroField As String
        
        Private tpLogradField As String
        
        Private ufField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set
                Me.bairroField = value
                ' This calls the Protected RaisePropertyChanged inherited from procergsED, so
                ' handlers on an enderecoED's PropertyChanged receive names such as bairro
                ' alongside the base-class names.
                Me.RaisePropertyChanged("bairro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cep() As String
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2. It is sent only together with codLogradSpecified = True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codLograd() As Long
            Get
                Return Me.codLogradField
            End Get
            Set
                Me.codLogradField = value
                Me.RaisePropertyChanged("codLograd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codLogradSpecified() As Boolean
            Get
                Return Me.codLogradFieldSpecified
            End Get
            Set
                Me.codLogradFieldSpecified = value
                ' Deserialization sets this to True when a codLograd element arrives, even if its
                ' value is 0.
                Me.RaisePropertyChanged("codLogradSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning 5000000000 here is valid for a Long. The same number would overflow CInt if
        ''' copied into profissionalED.codMunic.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codMunic() As Long
            Get
                Return Me.codMunicField
            End Get
            Set
                Me.codMunicField = value
                Me.RaisePropertyChanged("codMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicSpecified() As Boolean
            Get
                Return Me.codMunicFieldSpecified
            End Get
            Set
                Me.codMunicFieldSpecified = value
                Me.RaisePropertyChanged("codMunicSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set
                Me.complementoField = value
                Me.RaisePropertyChanged("complemento")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a string under the same name as profissionalED's enderecoED property. Code must be
        ''' clear about which object it is on.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property logradouro() As String
            Get
                Return Me.logradouroField
            End Get
            Set
                Me.logradouroField = value
                Me.RaisePropertyChanged("logradouro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                Me.municipioField = value
                Me.RaisePropertyChanged("municipio")
            End Set
        End Property
        
        ''' <summary>
        ''' A string, so values that are not purely numeric fit.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nro() As String
            Get
                Return Me.nroField
            End Get
            Set
                Me.nroField = value
                Me.RaisePropertyChanged("nro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpLograd() As String
            Get
                Return Me.tpLogradField
            End Get
            Set
                Me.tpLogradField = value
                Me.RaisePropertyChanged("tpLograd")
            End Set
        End Property
        
        ''' <summary>
        ''' The last address element at Order 10. A plain string with no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(enderecoED)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.procergs.com/")>  _
    Partial Public Class procergsED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ctrDthAltField As Date
        
        Private ctrDthAltFieldSpecified As Boolean
        
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        Private ctrNroIpAltField As String
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' An Integer, written only when ctrOpeAltFieldSpecified is True.
        ''' </summary>
        Private ctrOpeAltField As Integer
        
        Private ctrOpeAltFieldSpecified As Boolean
        
        Private ctrOpeIncField As Integer
        
        Private ctrOpeIncFieldSpecified As Boolean
        
        Private ctrUsuAtuField As Integer
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Integer
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified flag, so it is always written: false when never assigned.
        ''' </summary>
        Private indMaxLinhasField As Boolean
        
        ''' <summary>
        ''' Items are typed Object. Each one is written with an xsi:type naming its runtime type, so
        ''' that type must be known to the serializer, or serialization throws.
        ''' </summary>
        Private listaField() As Object
        
        ''' <summary>
        ''' A Long with a flag. A request number of 0 is sent only if nroRequisicaoSpecified is
        ''' True.
        ''' </summary>
        Private nroRequisicaoField As Long
        
        Private nroRequisicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A UShort with no flag, so it is always written, as 0 when never assigned. It holds 0 to
        ''' 65535, and incoming values outside that range fail to deserialize.
        ''' </summary>
        Private operacaoField As UShort
        
        Private sessionEDField As sessionED
        
        ''' <summary>
        ''' Order 0 puts ctrDthAlt first among procergsED's own members. It appears only when
        ''' ctrDthAltSpecified is True.
        ''' </summary>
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
                ' Setting this to True with ctrDthAlt still at Date.MinValue sends that minimum
                ' date rather than leaving the element out.
                Me.RaisePropertyChanged("ctrDthAltSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Date, with the same flag rule as ctrDthAlt.
        ''' </summary>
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
        
        ''' <summary>
        ''' A Date at Order 2. ctrDthIncSpecified gates it.
        ''' </summary>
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
        
        ''' <summary>
        ''' The three ctrNroIp* strings have no flags. Nothing omits each one, and an empty string
        ''' writes an empty element.
        ''' </summary>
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
        
        ''' <summary>
        ''' An Integer at Order 6, gated by ctrOpeAltSpecified.
        ''' </summary>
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
        
        ''' <summary>
        ''' An Integer at Order 7, gated by ctrOpeIncSpecified.
        ''' </summary>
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
        
        ''' <summary>
        ''' An Integer at Order 8, gated by ctrUsuAtuSpecified.
        ''' </summary>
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
        
        ''' <summary>
        ''' An Integer at Order 9, gated by ctrUsuIncSpecified.
        ''' </summary>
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
        
        ''' <summary>
        ''' Always serialized at Order 10, because there is no companion flag.
        ''' </summary>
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
        ''' XmlElement rather than XmlArray writes each item as its own repeated lista element with
        ''' no wrapper. IsNullable makes a Nothing item emit xsi:nil instead of being dropped. For
        ''' example, {Nothing, anEndereco} produces two lista elements, the first one nil. A Nothing
        ''' array produces none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property lista() As Object()
            Get
                Return Me.listaField
            End Get
            Set
                ' Only replacing the array raises PropertyChanged. Changing an item inside the
                ' existing array raises nothing.
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long at Order 12. nroRequisicaoSpecified decides whether it is sent.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 13. Because no flag exists, the value is always present in the XML.
        ''' </summary>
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
        ''' The property has the same name as its type, sessionED. It is reached as obj.sessionED
        ''' and is written at Order 14.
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
        ''' This is also the event that every enderecoED instance exposes, since enderecoED declares
        ''' none of its own.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so enderecoED's setters can call it for their own property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender passed is Me, so for an enderecoED the sender is that address object.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.soldaren.procergs.com/")>  _
    Partial Public Class foneED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' foneED is a phone record that stands apart from procergsED: a session reference plus
        ''' dddCel/nroCel and dddFone/nroFone string pairs. It keeps its own PropertyChanged. All
        ''' members are reference types without flags, so each one is omitted from the XML only when
        ''' it is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Stored as a string, so leading zeros survive serialization unchanged.
        ''' </summary>
        Private dddCelField As String
        
        Private dddFoneField As String
        
        Private nroCelField As String
        
        Private nroFoneField As String
        
        ''' <summary>
        ''' Order 0 writes the session reference before the four phone strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        ''' dddCel and nroCel are independent. Setting one never fills or validates the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dddCel() As String
            Get
                Return Me.dddCelField
            End Get
            Set
                Me.dddCelField = value
                Me.RaisePropertyChanged("dddCel")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2, the counterpart of dddCel for nroFone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dddFone() As String
            Get
                Return Me.dddFoneField
            End Get
            Set
                Me.dddFoneField = value
                Me.RaisePropertyChanged("dddFone")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroCel() As String
            Get
                Return Me.nroCelField
            End Get
            Set
                Me.nroCelField = value
                Me.RaisePropertyChanged("nroCel")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 makes nroFone the last element of foneED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroFone() As String
            Get
                Return Me.nroFoneField
            End Get
            Set
                Me.nroFoneField = value
                Me.RaisePropertyChanged("nroFone")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately from profissionalED's event, so a handler must subscribe to each
        ''' object it watches.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised after every assignment, including assignments of the same value, with this
            ' record as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
