' Describes the XML data classes and the WCF message wrappers that a client exchanges with a
' remote SOAP service. Each data class keeps its values in private fields and exposes them through
' properties. Each setter stores the value and then raises PropertyChanged, either through an
' inherited base (teltalixED or autenticacaoED) or through the class's own RaisePropertyChanged.
' XmlSerializer writes these properties as unqualified child elements in the sequence their Order
' values give. The Request and Response classes are message contracts. Each one names the wrapper
' element of one operation and holds at most one body member, arg0 on the way out and return on
' the way back, and that member is one of the data classes.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ScaAutenticacaoWS

    ''' <summary>
    ''' Sent as arg0 by both verificaPermissaoRequest and verificaPermissao. Serializable and
    ''' DebuggerStepThrough change only runtime serialization and debugger stepping. XmlType puts
    ''' the type in the service's namespace, while each child element stays unqualified because of
    ''' Form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/")>  _
    Public Class permissaoED
        Inherits teltalixED

        Private acaoField As String

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' SByte holds -128 to 127. A level outside that range in an incoming message makes
        ''' deserialization throw; the value is not clamped.
        ''' </summary>
        Private nivelSistemaField As SByte

        ''' <summary>
        ''' Paired with nivelSistemaField by XmlSerializer's Specified naming rule. The element is
        ''' written only while this flag is True, and the flag is set to True whenever the element
        ''' is read.
        ''' </summary>
        Private nivelSistemaFieldSpecified As Boolean

        Private objetoField As String

        Private sistemaField As String

        Private textoAutField As String

        Private ticketField As String

        Private txtTransacaoField As String

        ''' <summary>
        ''' Order fixes the element sequence in the message. Once one member of a class has Order,
        ''' XmlSerializer requires it on every serialized member of that class. Members from
        ''' teltalixED are written before these, which is why numbering starts again at 0.
        ''' Renumbering changes what the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property acao() As String
            Get
                Return Me.acaoField
            End Get
            Set
                Me.acaoField = value
                ' The string must match the property name exactly, because bound controls find the
                ' property by it. RaisePropertyChanged comes through teltalixED. The event fires on
                ' every assignment, even when the value is unchanged.
                Me.RaisePropertyChanged("acao")
            End Set
        End Property

        ''' <summary>
        ''' Shares the sessionED type that logonResponse1, validaTicketResponse1 and
        ''' verificaPermissaoResponse1 return, so a session from an earlier reply can be put here.
        ''' If it is Nothing, no dadosSessao element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' SByte cannot be Nothing, so setting this property alone does not send it. For example,
        ''' with nivelSistema = 5 and nivelSistemaSpecified still False, the message has no
        ''' nivelSistema element, and the receiver sees the value as absent, not as 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nivelSistema() As SByte
            Get
                Return Me.nivelSistemaField
            End Get
            Set
                Me.nivelSistemaField = value
                Me.RaisePropertyChanged("nivelSistema")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the message. XmlSerializer links it to nivelSistema only
        ''' by the name nivelSistema plus Specified, so renaming either property breaks the link
        ''' without any error.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nivelSistemaSpecified() As Boolean
            Get
                Return Me.nivelSistemaFieldSpecified
            End Get
            Set
                Me.nivelSistemaFieldSpecified = value
                Me.RaisePropertyChanged("nivelSistemaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Strings follow a three-way rule when written. Nothing omits the element, an empty string
        ''' writes an empty element, and any other text writes that text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property objeto() As String
            Get
                Return Me.objetoField
            End Get
            Set
                Me.objetoField = value
                Me.RaisePropertyChanged("objeto")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property sistema() As String
            Get
                Return Me.sistemaField
            End Get
            Set
                Me.sistemaField = value
                Me.RaisePropertyChanged("sistema")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property textoAut() As String
            Get
                Return Me.textoAutField
            End Get
            Set
                Me.textoAutField = value
                Me.RaisePropertyChanged("textoAut")
            End Set
        End Property

        ''' <summary>
        ''' Written as plain element text. Nothing here means the receiver gets no ticket element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ticket() As String
            Get
                Return Me.ticketField
            End Get
            Set
                Me.ticketField = value
                Me.RaisePropertyChanged("ticket")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property txtTransacao() As String
            Get
                Return Me.txtTransacaoField
            End Get
            Set
                Me.txtTransacaoField = value
                Me.RaisePropertyChanged("txtTransacao")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps one menuPesqED as arg0. It has no base class, so it declares PropertyChanged and
    ''' RaisePropertyChanged itself instead of inheriting them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/")>  _
    Public Class listaMenuOperador
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As menuPesqED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As menuPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Implements INotifyPropertyChanged so that binding code can watch arg0 change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent in VB does nothing when no handler is attached, so no Nothing check is
        ''' needed. The sender is always this instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' These are the search fields for a menu listing. dadosSessao and ticket travel with the
    ''' search, after any members inherited from teltalixED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/")>  _
    Public Class menuPesqED
        Inherits teltalixED

        ''' <summary>
        ''' A Long with no null state, so codigoUsuarioSpecified decides whether the value reaches
        ''' the service.
        ''' </summary>
        Private codigoUsuarioField As Long

        Private codigoUsuarioFieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        Private siglaClienteField As String

        Private siglaSistemaField As String

        Private ticketField As String

        ''' <summary>
        ''' While codigoUsuarioSpecified is False, codigoUsuario = 0 and codigoUsuario = 1234 look
        ''' the same on the wire, because neither is written. Set the flag to True to send the
        ''' number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codigoUsuario() As Long
            Get
                Return Me.codigoUsuarioField
            End Get
            Set
                Me.codigoUsuarioField = value
                Me.RaisePropertyChanged("codigoUsuario")
            End Set
        End Property

        ''' <summary>
        ''' Not serialized. XmlSerializer uses it only to decide whether codigoUsuario is written,
        ''' and sets it when codigoUsuario is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoUsuarioSpecified() As Boolean
            Get
                Return Me.codigoUsuarioFieldSpecified
            End Get
            Set
                Me.codigoUsuarioFieldSpecified = value
                Me.RaisePropertyChanged("codigoUsuarioSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Nothing omits siglaCliente, while an empty string sends an empty element. The receiver
        ''' can tell these two cases apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property siglaCliente() As String
            Get
                Return Me.siglaClienteField
            End Get
            Set
                Me.siglaClienteField = value
                Me.RaisePropertyChanged("siglaCliente")
            End Set
        End Property

        ''' <summary>
        ''' Written after siglaCliente and before ticket, because of Order 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property siglaSistema() As String
            Get
                Return Me.siglaSistemaField
            End Get
            Set
                Me.siglaSistemaField = value
                Me.RaisePropertyChanged("siglaSistema")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ticket() As String
            Get
                Return Me.ticketField
            End Get
            Set
                Me.ticketField = value
                Me.RaisePropertyChanged("ticket")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' XML-type form of the verificaPermissao reply, holding the returned sessionED in a notifying
    ''' property. The WCF contract form is verificaPermissaoResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/")>  _
    Public Class verificaPermissaoResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As sessionED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As sessionED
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
    ''' XML-type wrapper around a permissaoED, used outside the message contracts where
    ''' PropertyChanged notification is wanted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/")>  _
    Public Class verificaPermissao
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As permissaoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As permissaoED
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
    ''' Declares no data members, so its serialized element has no children and only the element
    ''' itself carries meaning.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/")>  _
    Public Class trocaSenhaResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The event exists to satisfy INotifyPropertyChanged even though this class has no
        ''' properties to change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds a trocaSenhaED as arg0, in the same shape as verificaPermissao and listaMenuOperador.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/")>  _
    Public Class trocaSenha
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As trocaSenhaED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As trocaSenhaED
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
    ''' Extends autenticacaoED, so whatever that base serializes is written first, followed by
    ''' confirmaSenha and then novaSenha.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/")>  _
    Public Class trocaSenhaED
        Inherits autenticacaoED

        Private confirmaSenhaField As String

        Private novaSenhaField As String

        ''' <summary>
        ''' Order 0 and 1 fix confirmaSenha before novaSenha whatever order they are declared in.
        ''' Nothing in this class compares the two values, so any check that they match happens
        ''' elsewhere.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property confirmaSenha() As String
            Get
                Return Me.confirmaSenhaField
            End Get
            Set
                Me.confirmaSenhaField = value
                Me.RaisePropertyChanged("confirmaSenha")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property novaSenha() As String
            Get
                Return Me.novaSenhaField
            End Get
            Set
                Me.novaSenhaField = value
                Me.RaisePropertyChanged("novaSenha")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One action entry in a menu tree. menuED.listMenuAcao holds these entries, and menuParent
    ''' points from an entry back to a menuED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/")>  _
    Public Class menuAcaoED
        Inherits teltalixED

        Private acaoField As String

        Private menuParentField As menuED

        Private nomeExternoField As String

        Private objetoField As String

        ''' <summary>
        ''' Short holds -32768 to 32767. Larger incoming values make deserialization throw.
        ''' </summary>
        Private ordemField As Short

        Private ordemFieldSpecified As Boolean

        Private sistemaField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property acao() As String
            Get
                Return Me.acaoField
            End Get
            Set
                Me.acaoField = value
                Me.RaisePropertyChanged("acao")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer does not track shared objects and throws InvalidOperationException when it
        ''' finds a circular reference. If menuParent points to a menu whose listMenuAcao contains
        ''' this same entry, serializing that menu fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property menuParent() As menuED
            Get
                Return Me.menuParentField
            End Get
            Set
                Me.menuParentField = value
                Me.RaisePropertyChanged("menuParent")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nomeExterno() As String
            Get
                Return Me.nomeExternoField
            End Get
            Set
                Me.nomeExternoField = value
                Me.RaisePropertyChanged("nomeExterno")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property objeto() As String
            Get
                Return Me.objetoField
            End Get
            Set
                Me.objetoField = value
                Me.RaisePropertyChanged("objeto")
            End Set
        End Property

        ''' <summary>
        ''' Written only while ordemSpecified is True. Otherwise ordem = 0 and ordem = 3 both leave
        ''' the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ordem() As Short
            Get
                Return Me.ordemField
            End Get
            Set
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property

        ''' <summary>
        ''' The Specified flag for ordem. Leaving it False means the receiver gets no ordem element
        ''' at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ordemSpecified() As Boolean
            Get
                Return Me.ordemFieldSpecified
            End Get
            Set
                Me.ordemFieldSpecified = value
                Me.RaisePropertyChanged("ordemSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property sistema() As String
            Get
                Return Me.sistemaField
            End Get
            Set
                Me.sistemaField = value
                Me.RaisePropertyChanged("sistema")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A node in a menu tree. It holds its action entries, its sub-menus and a link to its parent,
    ''' and each sub-menu is itself a menuED, so the tree can nest to any depth.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/")>  _
    Public Class menuED
        Inherits teltalixED

        ''' <summary>
        ''' Kept as a plain array. To add or remove items, assign a new array through listMenuAcao
        ''' so that PropertyChanged fires; changing elements in place raises nothing.
        ''' </summary>
        Private listMenuAcaoField() As menuAcaoED

        Private listaSubMenuField() As menuED

        Private menuParentField As menuED

        Private nivelField As Short

        Private nivelFieldSpecified As Boolean

        Private nomeExternoMenuField As String

        Private nomeMenuField As String

        Private ordemField As Short

        Private ordemFieldSpecified As Boolean

        ''' <summary>
        ''' No wrapper element surrounds the items: each item is written as a repeated listMenuAcao
        ''' element directly inside menuED. IsNullable keeps empty slots. For example, the array {a,
        ''' Nothing, b} writes three elements, and the middle one is marked xsi:nil="true". An array
        ''' that is Nothing writes no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listMenuAcao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property listMenuAcao() As menuAcaoED()
            Get
                Return Me.listMenuAcaoField
            End Get
            Set
                Me.listMenuAcaoField = value
                Me.RaisePropertyChanged("listMenuAcao")
            End Set
        End Property

        ''' <summary>
        ''' Each sub-menu is written with its own listMenuAcao, listaSubMenu and other members, so
        ''' the XML nesting mirrors the depth of the tree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaSubMenu", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property listaSubMenu() As menuED()
            Get
                Return Me.listaSubMenuField
            End Get
            Set
                Me.listaSubMenuField = value
                Me.RaisePropertyChanged("listaSubMenu")
            End Set
        End Property

        ''' <summary>
        ''' The same cycle rule applies as for menuAcaoED. A parent whose listaSubMenu contains this
        ''' menu forms a loop that XmlSerializer rejects when writing, so the back-link must not
        ''' close a loop in a tree being sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property menuParent() As menuED
            Get
                Return Me.menuParentField
            End Get
            Set
                Me.menuParentField = value
                Me.RaisePropertyChanged("menuParent")
            End Set
        End Property

        ''' <summary>
        ''' Written only while nivelSpecified is True. Its range is that of Short.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nivel() As Short
            Get
                Return Me.nivelField
            End Get
            Set
                Me.nivelField = value
                Me.RaisePropertyChanged("nivel")
            End Set
        End Property

        ''' <summary>
        ''' Not serialized. XmlSerializer uses it only to decide whether nivel is written, and sets
        ''' it when nivel is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nivelSpecified() As Boolean
            Get
                Return Me.nivelFieldSpecified
            End Get
            Set
                Me.nivelFieldSpecified = value
                Me.RaisePropertyChanged("nivelSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeExternoMenu() As String
            Get
                Return Me.nomeExternoMenuField
            End Get
            Set
                Me.nomeExternoMenuField = value
                Me.RaisePropertyChanged("nomeExternoMenu")
            End Set
        End Property

        ''' <summary>
        ''' Written after nomeExternoMenu and before ordem, because of Order 5. Nothing omits the
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeMenu() As String
            Get
                Return Me.nomeMenuField
            End Get
            Set
                Me.nomeMenuField = value
                Me.RaisePropertyChanged("nomeMenu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ordem() As Short
            Get
                Return Me.ordemField
            End Get
            Set
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property

        ''' <summary>
        ''' Controls whether ordem is written, for the same reason as ordemSpecified in menuAcaoED:
        ''' a Short has no empty value of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ordemSpecified() As Boolean
            Get
                Return Me.ordemFieldSpecified
            End Get
            Set
                Me.ordemFieldSpecified = value
                Me.RaisePropertyChanged("ordemSpecified")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A message contract with IsWrapped True. WCF writes a logon wrapper element in the service
    ''' namespace and places arg0 inside it, so the operation on the wire is identified by
    ''' WrapperName, not by this class's name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="logon", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class logonRequest

        ''' <summary>
        ''' Order 0 is the only body position. Form Unqualified writes the arg0 element without a
        ''' namespace, which matches the unqualified child elements of the data classes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autenticacaoED

        ''' <summary>
        ''' WCF needs this parameterless constructor to create the object when it reads a message.
        ''' arg0 stays Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Lets a caller build the request in one call. The field holds a reference to the object
        ''' passed in, so later changes to that object show up in the request.
        ''' </summary>
        Public Sub New(ByVal arg0 As autenticacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply side of logon. The wrapper element is logonResponse, taken from WrapperName and not
    ''' from this class's name, and it holds the session as return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="logonResponse", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class logonResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As sessionED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As sessionED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Same shape as logonRequest under a different wrapper element: it sends one autenticacaoED as
    ''' arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPerfilAbnoteCap", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPerfilAbnoteCapRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autenticacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As autenticacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPerfilAbnoteCapResponse", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPerfilAbnoteCapResponse1

        ''' <summary>
        ''' A single String comes back instead of a data object. A reply without a return element
        ''' leaves this field Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Carries an autenticacaoED inside a logoff wrapper, exactly as logonRequest does for logon.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="logoff", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class logoffRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autenticacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As autenticacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Declares no body members, so the reply is an empty logoffResponse wrapper. The caller learns
    ''' only that the call finished without a SOAP fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="logoffResponse", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class logoffResponse1

        ''' <summary>
        ''' The parameterless constructor is the only one, because there is no value to pass in.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Sends an autenticacaoED as arg0 inside a validaTicket wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaTicket", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaTicketRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autenticacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As autenticacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaTicketResponse", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaTicketResponse1

        ''' <summary>
        ''' Returns the same sessionED type as logon, so code that reads a session can handle both
        ''' replies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As sessionED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As sessionED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Message contract form of verificaPermissao. Both carry a permissaoED as arg0, but this one
    ''' is what WCF puts on the wire under the verificaPermissao wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaPermissao", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaPermissaoRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As permissaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As permissaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaPermissaoResponse", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaPermissaoResponse1

        ''' <summary>
        ''' Holds the same sessionED as verificaPermissaoResponse.[return], as a field that raises
        ''' no PropertyChanged event.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As sessionED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As sessionED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Sends an autenticacaoED as arg0 inside a listaPermissoes wrapper, in the same layout as the
    ''' other single-argument requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPermissoes", WrapperNamespace:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPermissoesRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autenticacaoejb3.sca.soldaren.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autenticacaoED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given autenticacaoED as arg0 unchanged. Passing Nothing is allowed here, and
        ''' it results in no arg0 element inside the wrapper.
        ''' </summary>
        Public Sub New(ByVal arg0 As autenticacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
