' Defines the XML message types that a SOAP client exchanges with a nota fiscal web service:
' request wrappers whose arg0, arg1 and arg2 properties become the call's parameters, response
' wrappers that carry the service's return element, and the sessionED data record. XmlSerializer
' maps each public property to a child element in the sequence set by its Order value. Each type
' also implements INotifyPropertyChanged. Every setter stores the value first and then calls the
' class's own RaisePropertyChanged with the property's name, so bound UI or other listeners see
' changes made by calling code.
Namespace CdvNotaFiscalWS

    ''' <summary>
    ''' Response body of the consulta operation, holding a single notaFiscalED under the element
    ''' named "return". XmlType puts the type in the service namespace, Serializable allows binary
    ''' serialization, DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") opens the class in code view. Every class below carries the same
    ''' attribute block.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.example/"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the value behind [return]. It is Nothing until the serializer finds a return
        ''' element or calling code sets it.
        ''' </summary>
        Private returnField As notaFiscalED

        ''' <summary>
        ''' Unqualified means the child element is written without the service namespace, while the
        ''' enclosing type stays in it. The property is bracketed because Return is a Visual Basic
        ''' keyword, but the element name stays "return".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As notaFiscalED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As notaFiscalED)
                Me.returnField = value
                ' The event is raised after the field is assigned, so handlers that read the
                ' property get the new value. It fires even when the same value is assigned again,
                ' because no comparison is made.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Shared by every setter in this class, and Protected so that derived types can raise the
        ''' event with their own property names. The name string must match the property exactly,
        ''' because listeners filter on it, so renaming a property also means editing its literal.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means that a handler removed on another thread
            ' between the check and the call cannot leave a null delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' The delegate is Nothing when no one has subscribed. That is the case while
            ' XmlSerializer fills a fresh instance during deserialization, so setters run then
            ' without notifying anyone.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes every attached handler in order, with this instance as the sender.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request body of the consulta operation. Its single parameter, arg0, is a notaFiscalED that
    ''' is written as the first child element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.example/"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stores the parameter object by reference. Later changes made inside that notaFiscalED do
        ''' not raise PropertyChanged here.
        ''' </summary>
        Private arg0Field As notaFiscalED

        ''' <summary>
        ''' Order 0 makes arg0 the first element. When Order is used on one member, XmlSerializer
        ''' requires it on every serialized member of the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As notaFiscalED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As notaFiscalED)
                Me.arg0Field = value
                ' The literal "arg0" is the property name that listeners receive.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' A separate event per class, so subscribing to one message object never observes another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-check pattern as in consultaResponse.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request body for the consultaNotaEstoqueEntrada operation. It has the same
    ''' single-notaFiscalED shape as consulta and differs only in the XML type name it serializes
    ''' under.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.example/"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaNotaEstoqueEntrada
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for arg0. It is Nothing until set, and XmlSerializer omits the element
        ''' when it is Nothing.
        ''' </summary>
        Private arg0Field As notaFiscalED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As notaFiscalED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As notaFiscalED)
                Me.arg0Field = value
                ' Raised after assignment, as in the other setters.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same null-safe delegate copy as in consultaResponse.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Response body of salvarNotaSaidaSimplificadaBaixa. It returns one notaFiscalED under the
    ''' element "return", the same shape as consultaResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.example/"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class salvarNotaSaidaSimplificadaBaixaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing when the response carries no return element.
        ''' </summary>
        Private returnField As notaFiscalED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As notaFiscalED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As notaFiscalED)
                Me.returnField = value
                ' Notifies under the name "return", not "[return]", matching the property name
                ' listeners see.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-check pattern as in consultaResponse.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request body of salvarNotaSaidaSimplificadaBaixa. It takes three parameters in fixed element
    ''' order: a list of estoqueED entries, an optional Boolean, and a notaFiscalED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.example/"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class salvarNotaSaidaSimplificadaBaixa
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' An array rather than a single object, so the call can carry any number of estoqueED
        ''' entries, including none.
        ''' </summary>
        Private arg0Field() As estoqueED

        ''' <summary>
        ''' Value-type field, so it defaults to False and can never be Nothing. Whether it is sent
        ''' depends on arg1FieldSpecified.
        ''' </summary>
        Private arg1Field As Boolean

        ''' <summary>
        ''' Presence flag for arg1. It starts False, so arg1 is left out of the message until
        ''' calling code sets it.
        ''' </summary>
        Private arg1FieldSpecified As Boolean

        Private arg2Field As notaFiscalED

        ''' <summary>
        ''' Giving XmlElement an explicit name on an array makes the list unwrapped: each item
        ''' becomes its own sibling element with no container. For example, three estoqueED items
        ''' produce three consecutive arg0 elements, while Nothing or an empty array produces none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED()
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value() As estoqueED)
                ' Stores the caller's array reference as given. Replacing an item inside it
                ' afterwards does not raise PropertyChanged.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places arg1 after all the arg0 items and before arg2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As Boolean
            Get
                Return Me.arg1Field
            End Get
            Set(ByVal value As Boolean)
                ' Assigning arg1 does not change arg1Specified. For example, setting arg1 to True
                ' with arg1Specified still False sends no arg1 element at all, so callers must set
                ' both.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer reads a public Boolean named after a member plus "Specified" to decide
        ''' whether to write that member, and sets it to True when the element is present on input.
        ''' XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property arg1Specified() As Boolean
            Get
                Return Me.arg1FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.arg1FieldSpecified = value
                Me.RaisePropertyChanged("arg1Specified")
            End Set
        End Property

        ''' <summary>
        ''' Order 2 makes this the last element of the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property arg2() As notaFiscalED
            Get
                Return Me.arg2Field
            End Get
            Set(ByVal value As notaFiscalED)
                Me.arg2Field = value
                ' Notifies under "arg2" after storing the value.
                Me.RaisePropertyChanged("arg2")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same null-safe delegate copy as in consultaResponse.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Response body of excluiNotaCompra. It has no properties, so it maps to an empty element, and
    ''' its RaisePropertyChanged is never called from inside the class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.example/"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class excluiNotaCompraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Kept so that the type still satisfies INotifyPropertyChanged even though no property
        ''' exists to change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-check pattern as in consultaResponse.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request body of excluiNotaCompra. It identifies what to act on through one notaFiscalED,
    ''' arg0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.example/"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class excluiNotaCompra
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until set. In that case the serialized request has no arg0 child.
        ''' </summary>
        Private arg0Field As notaFiscalED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As notaFiscalED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As notaFiscalED)
                Me.arg0Field = value
                ' Raised after the assignment, so handlers observe the new notaFiscalED.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same null-safe delegate copy as in consultaResponse.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request body of gerarRelatorioApoioSucata. Its single parameter is a relatorioApoioED rather
    ''' than a notaFiscalED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.example/"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gerarRelatorioApoioSucata
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stored by reference, like the other request parameters.
        ''' </summary>
        Private arg0Field As relatorioApoioED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As relatorioApoioED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As relatorioApoioED)
                Me.arg0Field = value
                ' Notifies under "arg0" after storing the value.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-check pattern as in consultaResponse.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Response body of adicionarItensNotaFinalizadaSucata. Like excluiNotaCompraResponse it has no
    ''' members, so the response element is empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.example/"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class adicionarItensNotaFinalizadaSucataResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same null-safe delegate copy as in consultaResponse.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Data record with 21 serialized elements in a fixed order. Four of them have XmlIgnore
    ''' companion flags that control whether they are sent. The same store-then-notify setter
    ''' pattern applies to each property, including the flags.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.example/"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' String fields are left out of the XML while they are Nothing, because they are not
        ''' marked nullable.
        ''' </summary>
        Private sES_MensagemField As String

        Private sES_Nro_IPField As String

        ''' <summary>
        ''' Typed as Object, so each item is serialized with its runtime type recorded in an
        ''' xsi:type attribute, and only types the serializer knows can be written.
        ''' </summary>
        Private sOE_AcoesField() As Object

        Private sOE_CodOrganizacaoField As Integer

        ''' <summary>
        ''' Paired with sOE_CodRetornoFieldSpecified, so a zero value can be told apart from a value
        ''' that was never sent.
        ''' </summary>
        Private sOE_CodRetornoField As Integer

        ''' <summary>
        ''' False by default, which keeps SOE_CodRetorno out of the message until it is set to True.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean

        Private sOE_EmailLogonField As String

        Private sOE_IdeDocLogonField As String

        ''' <summary>
        ''' Same Object-array treatment as sOE_AcoesField.
        ''' </summary>
        Private sOE_ListaField() As Object

        ''' <summary>
        ''' Long, so it maps to xs:long. With no Specified companion it is always written, as 0 when
        ''' unset.
        ''' </summary>
        Private sOE_MatriculaField As Long

        Private sOE_MsgPrazoOpeField As String

        Private sOE_Nome_UsuarioField As String

        Private sOE_NrDiasPrazoOpeField As Integer

        ''' <summary>
        ''' Presence flag for SOE_NrDiasPrazoOpe. It follows the same rules as the other Specified
        ''' fields.
        ''' </summary>
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean

        ''' <summary>
        ''' Date cannot be Nothing, so sOE_PrazoSisFieldSpecified alone decides whether SOE_PrazoSis
        ''' is sent.
        ''' </summary>
        Private sOE_PrazoSisField As Date

        Private sOE_PrazoSisFieldSpecified As Boolean

        Private sOE_SetorField As String

        Private sOE_SiglaOrganizacaoField As String

        Private sOE_SistemaField As String

        Private sOE_TicketField As String

        ''' <summary>
        ''' No Specified companion, so this integer is always sent, as 0 if never assigned.
        ''' </summary>
        Private sOE_TipoAutenticacaoField As Integer

        Private sOE_TipoDocLogonField As String

        Private sOE_UsuarioField As Integer

        ''' <summary>
        ''' Presence flag for SOE_Usuario. It starts False.
        ''' </summary>
        Private sOE_UsuarioFieldSpecified As Boolean

        ''' <summary>
        ''' Boolean without a presence flag, so it is always written and an unset value is sent as
        ''' False.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean

        ''' <summary>
        ''' Orders 0 through 20 fix the element sequence. Inserting a new member means renumbering
        ''' the ones after it to keep the sequence unique.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set(ByVal value As String)
                Me.sES_MensagemField = value
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set(ByVal value As String)
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property

        ''' <summary>
        ''' IsNullable on an unwrapped Object array means each item becomes its own SOE_Acoes
        ''' element, and a Nothing item is written as an empty element marked xsi:nil instead of
        ''' being skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set(ByVal value() As Object)
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property

        ''' <summary>
        ''' Always serialized: there is no SOE_CodOrganizacaoSpecified, so 0 is sent when nothing
        ''' was set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set(ByVal value As Integer)
                ' Does not set SOE_CodRetornoSpecified. Callers who want the code sent must set
                ' that flag to True as well.
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property

        ''' <summary>
        ''' Presence switch for SOE_CodRetorno. XmlSerializer sets it to True when the element
        ''' arrives in a message.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property

        ''' <summary>
        ''' Same unwrapped, nullable item rules as SOE_Acoes. For example, an array of two items,
        ''' one of which is Nothing, gives two SOE_Lista elements, the second marked nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set(ByVal value() As Object)
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property

        ''' <summary>
        ''' Written as xs:long on every serialization because it has no presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set(ByVal value As Long)
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set(ByVal value As String)
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set(ByVal value As String)
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property

        ''' <summary>
        ''' Sent only while SOE_NrDiasPrazoOpeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property

        ''' <summary>
        ''' Ignored by XML itself. It only gates SOE_NrDiasPrazoOpe.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Written as an xs:dateTime value, and only when SOE_PrazoSisSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set(ByVal value As Date)
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property

        ''' <summary>
        ''' Set to True by the serializer when SOE_PrazoSis is present on input. Check it before
        ''' trusting SOE_PrazoSis, which otherwise holds the Date default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set(ByVal value As String)
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set(ByVal value As String)
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set(ByVal value As String)
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property

        ''' <summary>
        ''' A plain string element, omitted while Nothing like the other string properties.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set(ByVal value As String)
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property

        ''' <summary>
        ''' No presence flag, so an unset value goes out as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property

        ''' <summary>
        ''' Sent only when SOE_UsuarioSpecified is True, even if a nonzero value was assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property

        ''' <summary>
        ''' Setting this to True without assigning SOE_Usuario sends 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last element, Order 20. It is always present in the XML, as False when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property

        ''' <summary>
        ''' Shared by all 25 properties of sessionED, including the four Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-check pattern as in consultaResponse, guarding against a handler
            ' being removed between the check and the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
