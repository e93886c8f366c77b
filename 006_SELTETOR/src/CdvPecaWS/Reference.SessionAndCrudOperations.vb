' Defines the XML shapes exchanged with a remote service for the inclui, lista, conta, consulta,
' altera and consultaSimples calls, along with a session record and a reduced record. Request
' types carry their inputs as arg0 (and arg1 for lista), and response types carry a single return
' member, so a caller fills a request, it is serialized, and the result is read back from return.
' Most types have property setters that store the value and then raise PropertyChanged, which lets
' bound views follow each change. The last four classes are message contracts: they name the SOAP
' wrapper element directly and expose public fields, not notifying properties.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvPecaWS

    ''' <summary>
    ''' Response for excluiLista has no data members, so it serializes to an empty element in the
    ''' operation namespace. Its PropertyChanged event exists only to satisfy the interface, because
    ''' nothing in the class calls RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://peca.cdv.teltalix.com/")>  _
    Public Class excluiListaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Handlers receive this instance as the sender and the changed property's name in the
        ''' event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Wraps the name in PropertyChangedEventArgs and raises the event. VB's RaiseEvent does
        ''' nothing when no handler is attached, so objects built only for serialization pay no cost
        ''' beyond the allocation.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response of the inclui call. Its single return element holds the pecaED record that the
    ''' service sends back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://peca.cdv.teltalix.com/")>  _
    Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing until it is assigned or deserialized. XmlSerializer leaves out a Nothing
        ''' reference here instead of writing an empty element.
        ''' </summary>
        Private returnField As pecaED

        ''' <summary>
        ''' Order fixes the element's position in the sequence. Once one member of a class uses
        ''' Order, XmlSerializer requires every serialized member of that class to give one.
        ''' Unqualified writes the element name without the type's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pecaED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The string must match the property name exactly, because listeners compare it
                ' with the name they are bound to. Renaming the property without changing this
                ' string silently stops updates.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request for inclui, carrying the record to send as arg0. Fill arg0 before the call,
    ''' otherwise no arg0 element is written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://peca.cdv.teltalix.com/")>  _
    Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for arg0. It holds the caller's reference as given.
        ''' </summary>
        Private arg0Field As pecaED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pecaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the store, so a handler that reads arg0 already sees the new value.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request for lista takes two inputs: a pecaED as arg0 and a propriedadesLista as arg1. They
    ''' are serialized in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://peca.cdv.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As pecaED

        ''' <summary>
        ''' Second input of lista. It is left out of the XML while it is Nothing.
        ''' </summary>
        Private arg1Field As propriedadesLista

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pecaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 puts arg1 after arg0. Swapping the two Order values would change the element
        ''' sequence the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response of conta, whose result is a single Long.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://peca.cdv.teltalix.com/")>  _
    Public Class contaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Long has no Nothing state and this member has no Specified companion. The return
        ''' element is therefore always written, and the value reads as 0 if a response omits it.
        ''' </summary>
        Private returnField As Long

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Long
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request for conta, carrying one pecaED as arg0, the same shape as the inclui and consulta
    ''' requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://peca.cdv.teltalix.com/")>  _
    Public Class conta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As pecaED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pecaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response of consulta, returning one pecaED record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://peca.cdv.teltalix.com/")>  _
    Public Class consultaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As pecaED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pecaED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request for consulta. It has the same single arg0 shape as inclui and conta; only the type
    ''' name, and so the element name, differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://peca.cdv.teltalix.com/")>  _
    Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As pecaED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pecaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Flat record of strings, numbers, a date, a flag and two object arrays, written in the fixed
    ''' order given by Order values 0 to 20. Four value members (SOE_CodRetorno, SOE_NrDiasPrazoOpe,
    ''' SOE_PrazoSis and SOE_Usuario) each have a Specified flag that controls whether they are
    ''' written. The other four value members are always written, with their defaults when unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://peca.cdv.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private sES_MensagemField As String

        Private sES_Nro_IPField As String

        ''' <summary>
        ''' Items are typed only as Object, so their content has no fixed compile-time shape. Code
        ''' that reads this array must check each item's runtime type.
        ''' </summary>
        Private sOE_AcoesField() As Object

        Private sOE_CodOrganizacaoField As Integer

        Private sOE_CodRetornoField As Integer

        ''' <summary>
        ''' Paired with sOE_CodRetornoField. While this is False, the code value is not serialized
        ''' at all.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean

        Private sOE_EmailLogonField As String

        Private sOE_IdeDocLogonField As String

        Private sOE_ListaField() As Object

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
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
        ''' Because the attribute names the element and there is no array wrapper, each item becomes
        ''' its own sibling SOE_Acoes element. For example, a two-item array produces two
        ''' consecutive SOE_Acoes elements at position 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property

        ''' <summary>
        ''' Has no Specified companion, so the element is always sent, and an unset value goes out
        ''' as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property

        ''' <summary>
        ''' Written only while SOE_CodRetornoSpecified is True. Setting this property does not set
        ''' that flag, so the flag must also be set to send the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer finds it by naming convention,
        ''' uses it to decide whether to emit SOE_CodRetorno, and sets it to True when that element
        ''' arrives. For example, SOE_CodRetorno = 5 with the flag False sends no SOE_CodRetorno
        ''' element.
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
        ''' Serialized like SOE_Acoes: one SOE_Lista element per item, with items typed only as
        ''' Object, at position 7 in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=7)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property

        ''' <summary>
        ''' A Long with no Specified flag, so it is always written and goes out as 0 when never
        ''' assigned.
        ''' </summary>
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

        ''' <summary>
        ''' Sent only when SOE_NrDiasPrazoOpeSpecified is True. Otherwise the element is dropped
        ''' even if this holds a nonzero count.
        ''' </summary>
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

        ''' <summary>
        ''' Follows the same naming convention as SOE_CodRetornoSpecified. On read it tells whether
        ''' the service actually sent SOE_NrDiasPrazoOpe, which distinguishes a real 0 from an
        ''' absent value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Date defaults to its minimum value. Without SOE_PrazoSisSpecified set to True nothing
        ''' is sent, and a response lacking the element leaves that minimum value here.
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

        ''' <summary>
        ''' Check this flag before trusting SOE_PrazoSis after a response. False means the element
        ''' was absent and the date is just the default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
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

        ''' <summary>
        ''' An Integer with no Specified flag, so it is always sent as a number, 0 when unset.
        ''' </summary>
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

        ''' <summary>
        ''' Written only when SOE_UsuarioSpecified is True, like the other flagged value members.
        ''' </summary>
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
        ''' Set to True together with SOE_Usuario when sending. It is set to True automatically when
        ''' the element is read.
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
        ''' A Boolean with no Specified flag, so the element is always written and carries False
        ''' when never set.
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Shared by every sessionED setter, including the Specified flags, so a listener sees
        ''' separate notifications for a value and its flag.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reduced record holding a name and a Long number, built on baseOrgCdvED and placed in a
    ''' different XML namespace from the operation types above. It declares no event or
    ''' RaisePropertyChanged of its own; its setters call the one inherited from baseOrgCdvED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class pecaReduzED
        Inherits baseOrgCdvED

        Private nomeReduzidoField As String

        ''' <summary>
        ''' Written only while nroIntPecaSpecified is True, because this member has a Specified
        ''' companion.
        ''' </summary>
        Private nroIntPecaField As Long

        Private nroIntPecaFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        ''' Order 0 and 1 here number only this class's own members, the name before the number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Set this to True whenever nroIntPeca is assigned for sending. On read, it tells whether
        ''' the number was present.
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
    End Class

    ''' <summary>
    ''' Message contract for altera. Because IsWrapped is True, the body is a single element named
    ''' altera in the operation namespace, with arg0 inside it. Its members are bare public fields,
    ''' so assigning them raises no change event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://peca.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class alteraRequest

        ''' <summary>
        ''' Order 0 sets arg0's position inside the wrapper element. The XmlElement attribute keeps
        ''' the element name unqualified.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://peca.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pecaED

        ''' <summary>
        ''' Parameterless constructor, so an empty message can be created before its body is read
        ''' in.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Fills arg0 in one step, storing the reference as given.
        ''' </summary>
        Public Sub New(ByVal arg0 As pecaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' The wire element name comes from WrapperName, alteraResponse, not from this class's name, so
    ''' the trailing 1 never appears in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://peca.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class alteraResponse1

        ''' <summary>
        ''' Brackets are needed because Return is a VB keyword. The element is still named return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://peca.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pecaED

        ''' <summary>
        ''' Used when the message is created before the return value is filled in.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the passed record directly into the return field.
        ''' </summary>
        Public Sub New(ByVal [return] As pecaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Message contract for consultaSimples, with the same wrapped single-arg0 layout as
    ''' alteraRequest but the wrapper element named consultaSimples.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://peca.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class consultaSimplesRequest

        ''' <summary>
        ''' The element appears inside the consultaSimples wrapper at position 0, unqualified.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://peca.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pecaED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Fills arg0 in one step, so a request can be built inline as the call's argument.
        ''' </summary>
        Public Sub New(ByVal arg0 As pecaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' As with alteraResponse1, the XML wrapper is named by WrapperName, consultaSimplesResponse,
    ''' and the class name's suffix has no effect on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://peca.cdv.teltalix.com/", IsWrapped:=True)>  _
    Public Class consultaSimplesResponse1

        ''' <summary>
        ''' Holds the record returned by consultaSimples. It is Nothing when the response carries no
        ''' return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://peca.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pecaED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the passed record as the response value without checking it.
        ''' </summary>
        Public Sub New(ByVal [return] As pecaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
