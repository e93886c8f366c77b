' Holds the data and message types for calling a remote subgroup service over WCF with XML
' serialization. Each service operation has a Request class whose public members become the body
' of a wrapped SOAP message, and a matching Response class that carries the reply. A reply is
' either nothing, a subgrupoED, an array of them, or a Long. sessionED and tipoVeiculoED are
' property-bag types: each setter stores its value and then raises PropertyChanged, and the
' XmlElement Order numbers fix the element sequence on the wire. A value-type property that has an
' XmlIgnore'd ...Specified partner is written only when that flag is True, so callers must set
' both.
Namespace CdvSubgrupoWS
    
    ''' <summary>
    ''' Serializable property bag whose 21 serialized properties are written as unqualified child
    ''' elements in Order 0 through 20. The four ...Specified properties are excluded from that
    ''' count and are never written themselves. Reordering or renumbering the Order values changes
    ''' the element sequence the other side must accept. Once Order is used on one serialized
    ''' member, XmlSerializer requires it on all of them, so a new property needs the next number,
    ''' 21.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Backing array for SOE_Acoes. It is typed as Object, so items are written with their
        ''' runtime type rather than a fixed schema type.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Companion flag for sOE_CodRetornoField. XmlSerializer emits the SOE_CodRetorno element
        ''' only when this is True, and sets it to True when the element is present on read.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' Long with no Specified partner, so it is always serialized. An unset value goes out as 0
        ''' rather than being omitted.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_PrazoSisField As Date
        
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        Private sOE_VerificaAutorizacaoField As Boolean
        
        ''' <summary>
        ''' Every property below follows the same pattern: assign the backing field, then raise
        ''' PropertyChanged with the property's own name. There is no equality check, so assigning
        ''' the same value still raises the event. Deserialization also goes through these setters
        ''' and raises one event per element read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
                ' The string passed must match the property name exactly, or bound listeners will
                ' not recognize the change. Renaming the property requires renaming this literal
                ' too.
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit element name with no XmlArray wrapper makes each array entry its own
        ''' repeated SOE_Acoes element directly inside sessionED. IsNullable:=true writes a Nothing
        ''' entry as an xsi:nil element instead of dropping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                ' Integer with no Specified partner, so it is always written, even when it is 0.
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                ' Setting a value here is not enough to send it. SOE_CodRetornoSpecified must also
                ' be True, or the element is left out of the XML. For example, SOE_CodRetorno = 5
                ' with the flag still False serializes with no SOE_CodRetorno element.
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer reads it only by its name
        ''' pattern, PropertyName plus Specified, so renaming either property breaks the link. It
        ''' still raises PropertyChanged like the data properties do.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' Same unwrapped, nil-allowing array layout as SOE_Acoes: each entry becomes a repeated
        ''' SOE_Lista element at position 7 in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                ' When this is False, SOE_NrDiasPrazoOpe is skipped on write whatever its value.
                ' After reading, a False flag means the element was absent and the Integer holds
                ' its default of 0.
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an xs:dateTime value. Until it is assigned, it holds Date.MinValue, which
        ''' is sent only if SOE_PrazoSisSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                ' Lets a reader tell an absent date from a real one, because Date cannot be
                ' Nothing. A False value means SOE_PrazoSis still holds Date.MinValue, or whatever
                ' was last assigned, rather than received data.
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        ''' <summary>
        ''' Gate for SOE_Usuario. For example, SOE_Usuario = 42 with this flag False sends no
        ''' SOE_Usuario element, while SOE_Usuario = 0 with the flag True sends an element
        ''' containing 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean with no Specified partner, so it is always written. False is sent explicitly
        ''' rather than omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter in this class and, through RaisePropertyChanged, by derived
        ''' classes that call it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so subclasses can raise the event with their own property names. Callers pass
        ''' the property name as a string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raising an event with no attached handlers does nothing in VB, so setters work even
            ' when nobody is listening.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Property bag that adds five elements after the members it inherits from baseOrgCdvED. Its
    ''' Order numbers restart at 0 within this type. It uses a different XML type namespace from
    ''' sessionED, so the two cannot be swapped in a message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoED
        Inherits baseOrgCdvED
        
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Long key paired with codTipoVeiculoFieldSpecified, unlike the string properties, which
        ''' are written whenever they are not Nothing.
        ''' </summary>
        Private codTipoVeiculoField As Long
        
        Private codTipoVeiculoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtAbreviaturaField As String
        
        Private txtDescricaoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                ' This class declares no RaisePropertyChanged of its own, so the call resolves to
                ' an accessible member inherited from baseOrgCdvED.
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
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
        ''' codTipoVeiculo is sent only when this is True. Leaving it False lets a request carry the
        ''' other fields while omitting the key entirely, rather than sending 0.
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
    ''' Request for the alteraSubgrupo operation. IsWrapped:=true puts all body members inside one
    ''' alteraSubgrupo element in the wrapper namespace, so the wrapper name must match the
    ''' operation the service expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraSubgrupo", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraSubgrupoRequest
        
        ''' <summary>
        ''' The element name comes from the field name, arg0, so renaming the field changes the XML.
        ''' Form Unqualified makes the element carry no namespace when it is written with
        ''' XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As subgrupoED
        
        ''' <summary>
        ''' The parameterless constructor is needed so the serializer can create an empty instance
        ''' before filling arg0 from incoming XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that stores the given subgrupoED reference as the message body.
        ''' Passing Nothing leaves arg0 empty.
        ''' </summary>
        Public Sub New(ByVal arg0 As subgrupoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with no body members: the message holds only the empty alteraSubgrupoResponse wrapper
    ''' element, so a successful call returns no data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraSubgrupoResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraSubgrupoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaSimplesSubgrupo. It has the same single-arg0 layout as
    ''' alteraSubgrupoRequest, differing only in the wrapper element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesSubgrupo", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesSubgrupoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As subgrupoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As subgrupoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply whose only body member is the returned subgrupoED, read from an unqualified element
    ''' named return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesSubgrupoResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesSubgrupoResponse1
        
        ''' <summary>
        ''' Return is a VB keyword, so the square brackets let the field use it as a name. The XML
        ''' element is still named return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0)>  _
        Public [return] As subgrupoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As subgrupoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaSubgrupo, carrying one subgrupoED as arg0 inside the consultaSubgrupo
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSubgrupo", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSubgrupoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As subgrupoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As subgrupoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaSubgrupo. Its body is one subgrupoED in a return element, with the same
    ''' layout as consultaSimplesSubgrupoResponse1 but a different wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSubgrupoResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSubgrupoResponse1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0)>  _
        Public [return] As subgrupoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As subgrupoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for excluiSubgrupoLista. Unlike the single-item requests, it carries an array of
    ''' subgrupoED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiSubgrupoLista", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiSubgrupoListaRequest
        
        ''' <summary>
        ''' The explicit element name on an array field writes each item as a repeated arg0 element
        ''' directly inside the wrapper, with no enclosing array element. For example, three items
        ''' produce three sibling arg0 elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As subgrupoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0() As subgrupoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for excluiSubgrupoLista: only the wrapper element comes back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiSubgrupoListaResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiSubgrupoListaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for excluiSubgrupo, the single-item counterpart of excluiSubgrupoListaRequest, with
    ''' one subgrupoED in arg0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiSubgrupo", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiSubgrupoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As subgrupoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As subgrupoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for excluiSubgrupo, with no body members to read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiSubgrupoResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiSubgrupoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaSubgrupo, which has two body members written in Order 0 then 1. Swapping
    ''' their Order values would change the element sequence inside the listaSubgrupo wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaSubgrupo", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaSubgrupoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As subgrupoED
        
        ''' <summary>
        ''' Second body element, arg1, written after arg0. Its type, propriedadesLista, is
        ''' serialized by its own attributes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both body members at once. Either argument may be Nothing, in which case that
        ''' member is left unset.
        ''' </summary>
        Public Sub New(ByVal arg0 As subgrupoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for listaSubgrupo, carrying a subgrupoED array. Unlike the other replies, its class
    ''' name has no 1 suffix.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaSubgrupoResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaSubgrupoResponse
        
        ''' <summary>
        ''' The explicit element name makes each result a repeated return element directly under the
        ''' wrapper. For example, two results read back as a two-element array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0)>  _
        Public [return]() As subgrupoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As subgrupoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for contaSubgrupo, with one subgrupoED in arg0 inside the contaSubgrupo wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaSubgrupo", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaSubgrupoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As subgrupoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As subgrupoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for contaSubgrupo, whose body is a single Long rather than an object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaSubgrupoResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaSubgrupoResponse1
        
        ''' <summary>
        ''' A Long has no Specified partner here, so if the return element is absent from the reply,
        ''' the field keeps its default of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0)>  _
        Public [return] As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for incluiSubgrupo, with one subgrupoED in arg0 inside the incluiSubgrupo wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiSubgrupo", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiSubgrupoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As subgrupoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As subgrupoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for incluiSubgrupo. It returns a subgrupoED in a return element, so the caller
    ''' receives an object back rather than an empty acknowledgement.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiSubgrupoResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiSubgrupoResponse1
        
        ''' <summary>
        ''' As in the other replies, the brackets only escape the VB keyword. The wire element is
        ''' named return and is unqualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0)>  _
        Public [return] As subgrupoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As subgrupoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
