' Defines the XML data shapes and SOAP message wrappers used to exchange data with a remote
' service through WCF and XmlSerializer. sessionED, grupoComponenteReduzED and subgrupoED keep
' each value in a private field behind a property whose setter stores the value and then raises
' PropertyChanged, so bound views see every change. The Request classes carry grupoED,
' grupoPesqED, propriedadesLista or tipoVeiculoED arguments into a named wrapper element. The
' Response classes carry back a grupoED, an array, a Long or nothing at all. Optional value-type
' members are written only when their paired Specified flag is True.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvGrupoWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for sessionED: one field per serialized property, plus a Boolean for each
        ''' optional value member. The class has no logic beyond storing these fields and announcing
        ''' changes.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Holds the SOE_Acoes items as plain Object. XmlSerializer writes each item according to
        ''' its runtime type and can only handle types it knew when the serializer was built, so an
        ''' item of an unknown class makes serialization fail.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Pairs with sOE_CodRetornoField under XmlSerializer's Specified convention: the integer
        ''' is written only while this is True, and reading sets it True when the element is
        ''' present.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_IdeDocLogonField As String
        
        ''' <summary>
        ''' Backing array for SOE_Lista, with the same rules as sOE_AcoesField: items are Object, so
        ''' only types the serializer knows can be placed here.
        ''' </summary>
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' Has no Specified companion, so SOE_Matricula is always written, as 0 if never set.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Defaults to Date.MinValue. Together with sOE_PrazoSisFieldSpecified, this default lets a
        ''' caller tell an absent date from a received one.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        ''' <summary>
        ''' Has no Specified flag, so SOE_TipoAutenticacao is always sent and reads as 0 when the
        ''' element is missing.
        ''' </summary>
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is always written because no Specified flag exists for it, so an untouched instance
        ''' sends False.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                ' The value is stored before the event is raised, so any handler that reads
                ' SES_Mensagem back sees the new value.
                Me.sES_MensagemField = value
                ' The name passed to the event must match the property name exactly. Renaming the
                ' property without changing this string leaves bindings listening for a name that
                ' is never raised.
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                ' With IsNullable True, a Nothing item inside the array is written as a nil
                ' element instead of being dropped. With no array wrapper attribute, the items
                ' appear as repeated SOE_Acoes elements directly inside sessionED.
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                ' Integer without a Specified flag: setting 0 and never setting it produce the
                ' same XML.
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                ' Setting the value does not touch SOE_CodRetornoSpecified. For example,
                ' SOE_CodRetorno = 3 alone sends no element. The caller must also set
                ' SOE_CodRetornoSpecified = True for the 3 to go out.
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                ' After deserialization, this reports whether the SOE_CodRetorno element actually
                ' arrived, so a 0 here with False means the element was absent.
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own PropertyChanged name, separate from
                ' SOE_CodRetorno's, so listeners on one do not see changes to the other.
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=7)>  _
        Public Property SOE_Lista() As Object()
            Get
                ' Uses the same serialization rules as SOE_Acoes: items are repeated SOE_Lista
                ' elements, and Nothing items become nil elements.
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                ' SOE_Matricula is a Long and is serialized at Order 8 whatever its value.
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                ' Storing a day count here has no effect on the wire until
                ' SOE_NrDiasPrazoOpeSpecified is also set True.
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                ' XmlSerializer reads this flag when writing and sets it when reading. The
                ' XmlIgnore attribute on the property keeps the flag itself out of the XML.
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                ' A Date set here is still omitted unless SOE_PrazoSisSpecified is True. When that
                ' flag is False on a received object, the field keeps its Date.MinValue default.
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                ' Raising a change for the flag lets bound views react when an optional date
                ' appears or disappears.
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                ' A string left as Nothing is omitted from the XML, because this element is not
                ' marked nullable, while an empty string is written as an empty element.
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                ' Raises a change notification even when the new value equals the old one, because
                ' no comparison happens first.
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                ' For example, assigning 42 without setting SOE_UsuarioSpecified = True leaves
                ' SOE_Usuario out of the message, so the receiver gets no element for it.
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                ' Reading a response fills this flag in, so checking it before trusting
                ' SOE_Usuario separates a real 0 from a missing element.
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                ' Boolean with Order 20, the last element of sessionED. Because it has no
                ' Specified flag, it is written on every serialization.
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged. Every property setter in sessionED feeds this single
        ''' event with the name of the property it changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all setters of this class and callable from subclasses. It does not compare
        ''' old and new values, so every assignment fires the event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters are safe to call
            ' before anything subscribes. The sender is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class grupoComponenteReduzED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' Members added on top of baseOrgCdvED. The Order values in this class start again at 0
        ''' and rank only its own elements.
        ''' </summary>
        Private codTipoVeiculoField As Long
        
        ''' <summary>
        ''' When False, codTipoVeiculo is left out of the XML even if a non-zero Long is stored.
        ''' </summary>
        Private codTipoVeiculoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified flag. A Nothing value is omitted, and any other string is written
        ''' as-is.
        ''' </summary>
        Private nomeReduzidoField As String
        
        Private nroIntComponenteField As Long
        
        ''' <summary>
        ''' Controls whether nroIntComponente is emitted. A received element sets this to True.
        ''' </summary>
        Private nroIntComponenteFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codTipoVeiculo() As Long
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set
                ' This setter calls RaisePropertyChanged from baseOrgCdvED, so the notification
                ' behaviour for this class comes from that base type.
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoVeiculoSpecified() As Boolean
            Get
                Return Me.codTipoVeiculoFieldSpecified
            End Get
            Set
                ' Changing this flag raises its own notification, so bound views can enable or
                ' disable the matching value field.
                Me.codTipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntComponente() As Long
            Get
                Return Me.nroIntComponenteField
            End Get
            Set
                ' Assigning a component number does not set nroIntComponenteSpecified. Both must
                ' be set for the number to be sent.
                Me.nroIntComponenteField = value
                Me.RaisePropertyChanged("nroIntComponente")
            End Set
        End Property
        
        '''<remarks/>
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class subgrupoED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' Members of subgrupoED layered on baseOrgCdvED. They include a nested grupoED and two
        ''' Long members that each have a Specified flag.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Holds a reference to a grupoED object, which is serialized as a nested child element and
        ''' omitted when Nothing.
        ''' </summary>
        Private grupoEDField As grupoED
        
        Private nroIntSubgrupoField As Long
        
        ''' <summary>
        ''' Decides whether nroIntSubgrupo goes on the wire. It starts False, so a fresh instance
        ''' omits the element.
        ''' </summary>
        Private nroIntSubgrupoFieldSpecified As Boolean
        
        Private nroSequencialSubgrupoField As Long
        
        Private nroSequencialSubgrupoFieldSpecified As Boolean
        
        ''' <summary>
        ''' tpSituacao is a free string with no validation here. Any value, including an empty
        ''' string, is passed through unchanged.
        ''' </summary>
        Private tpSituacaoField As String
        
        Private txtNomeSubgrupoField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property grupoED() As grupoED
            Get
                Return Me.grupoEDField
            End Get
            Set
                ' Stores the reference the caller passed, so later edits to that grupoED object
                ' show through this property without a new PropertyChanged from subgrupoED.
                Me.grupoEDField = value
                Me.RaisePropertyChanged("grupoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntSubgrupo() As Long
            Get
                Return Me.nroIntSubgrupoField
            End Get
            Set
                ' For example, nroIntSubgrupo = 7 with nroIntSubgrupoSpecified still False sends
                ' no nroIntSubgrupo element, and the receiver sees the field as absent.
                Me.nroIntSubgrupoField = value
                Me.RaisePropertyChanged("nroIntSubgrupo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSubgrupoSpecified() As Boolean
            Get
                Return Me.nroIntSubgrupoFieldSpecified
            End Get
            Set
                Me.nroIntSubgrupoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSubgrupoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroSequencialSubgrupo() As Long
            Get
                Return Me.nroSequencialSubgrupoField
            End Get
            Set
                ' nroSequencialSubgrupo follows the same rule as nroIntSubgrupo. It travels only
                ' while nroSequencialSubgrupoSpecified is True.
                Me.nroSequencialSubgrupoField = value
                Me.RaisePropertyChanged("nroSequencialSubgrupo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialSubgrupoSpecified() As Boolean
            Get
                Return Me.nroSequencialSubgrupoFieldSpecified
            End Get
            Set
                Me.nroSequencialSubgrupoFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialSubgrupoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property txtNomeSubgrupo() As String
            Get
                Return Me.txtNomeSubgrupoField
            End Get
            Set
                ' Setting txtNomeSubgrupo raises a notification. Nothing is trimmed or checked.
                Me.txtNomeSubgrupoField = value
                Me.RaisePropertyChanged("txtNomeSubgrupo")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alterarGrupo", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class alterarGrupoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As grupoED
        
        ''' <summary>
        ''' With IsWrapped True, WCF puts arg0 inside an alterarGrupo wrapper element. The empty
        ''' constructor lets the serializer create the object before it fills the public field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's grupoED as the only body member. Passing Nothing leaves arg0 empty,
        ''' and the message body then has no arg0 element.
        ''' </summary>
        Public Sub New(ByVal arg0 As grupoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alterarGrupoResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class alterarGrupoResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As grupoED
        
        ''' <summary>
        ''' Needed so WCF can build the response before it reads the return element into the public
        ''' field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the returned grupoED directly. [return] is bracketed because Return is a reserved
        ''' word in Visual Basic.
        ''' </summary>
        Public Sub New(ByVal [return] As grupoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class consultaSimplesRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As grupoED
        
        ''' <summary>
        ''' Request body for consultaSimples. A single grupoED goes under the wrapper element at
        ''' Order 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The grupoED passed here is placed in the message body as is.
        ''' </summary>
        Public Sub New(ByVal arg0 As grupoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class consultaSimplesResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As grupoED
        
        ''' <summary>
        ''' Response for consultaSimples. Its return field holds the deserialized grupoED, or
        ''' Nothing if the element was absent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As grupoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaGrupo", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class consultaGrupoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As grupoED
        
        ''' <summary>
        ''' Request wrapper consultaGrupo. It has the same shape as the other single-grupoED
        ''' requests but is sent under its own wrapper name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As grupoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaGrupoResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class consultaGrupoResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As grupoED
        
        ''' <summary>
        ''' Holds the grupoED sent back in the consultaGrupoResponse wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As grupoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class excluiListaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As grupoED
        
        ''' <summary>
        ''' The array field carries an explicit element name "arg0", so each grupoED becomes a
        ''' repeated arg0 element with no enclosing array element. An empty array therefore writes
        ''' no arg0 elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference itself, so changing the array before sending changes
        ''' what is serialized.
        ''' </summary>
        Public Sub New(ByVal arg0() As grupoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class excluiListaResponse1
        
        ''' <summary>
        ''' The excluiListaResponse wrapper has no body members. Receiving it only signals
        ''' completion, and there is no value to read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class excluiRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As grupoED
        
        ''' <summary>
        ''' Request for exclui. It sends one grupoED, compared with excluiListaRequest, which sends
        ''' an array.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As grupoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class excluiResponse1
        
        ''' <summary>
        ''' Has no body members. The reply is just the empty excluiResponse wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiGrupo", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class incluiGrupoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As grupoED
        
        ''' <summary>
        ''' Request for incluiGrupo, carrying the grupoED to send under the incluiGrupo wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As grupoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiGrupoResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class incluiGrupoResponse1
        
        ''' <summary>
        ''' The incluiGrupoResponse wrapper returns no value, so callers get no grupoED back from
        ''' this reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaGrupo", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class listaGrupoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As grupoPesqED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' The two body members are ordered arg0 first (Order 0) and arg1 second (Order 1).
        ''' Changing either Order value changes the element order inside the listaGrupo wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both arguments. Either may be Nothing, in which case its element is left out of
        ''' the body.
        ''' </summary>
        Public Sub New(ByVal arg0 As grupoPesqED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaGrupoResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class listaGrupoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As grupoED
        
        ''' <summary>
        ''' The return values are read as repeated "return" elements with no enclosing array
        ''' element. When none arrive, the field can be Nothing rather than an empty array.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference that was passed, without copying it.
        ''' </summary>
        Public Sub New(ByVal [return]() As grupoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="conta", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class contaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As grupoED
        
        ''' <summary>
        ''' Request wrapper conta, with a single grupoED at Order 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As grupoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class contaResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
        
        ''' <summary>
        ''' return is a Long value type, so a reply without a return element leaves it at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the Long result directly. No Specified flag exists, so 0 cannot be told apart from
        ''' a missing value.
        ''' </summary>
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaComponentesDisponiveis", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class listaComponentesDisponiveisRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoVeiculoED
        
        ''' <summary>
        ''' Request listaComponentesDisponiveis, whose single argument is a tipoVeiculoED rather
        ''' than a grupoED.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the tipoVeiculoED argument for the listaComponentesDisponiveis wrapper.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoVeiculoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaComponentesDisponiveisResponse", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class listaComponentesDisponiveisResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As componenteED
        
        ''' <summary>
        ''' Holds each componenteED from repeated "return" elements. Callers should check for
        ''' Nothing before iterating.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the componenteED array reference as given.
        ''' </summary>
        Public Sub New(ByVal [return]() As componenteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaComponentesDisponiveisReduzida", WrapperNamespace:="http://grupo.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class listaComponentesDisponiveisReduzidaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://grupo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoVeiculoED
        
        ''' <summary>
        ''' Request listaComponentesDisponiveisReduzida, which takes the same tipoVeiculoED argument
        ''' as listaComponentesDisponiveisRequest but is sent under a different wrapper name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 so the tipoVeiculoED is serialized at Order 0 inside the
        ''' listaComponentesDisponiveisReduzida wrapper.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoVeiculoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
