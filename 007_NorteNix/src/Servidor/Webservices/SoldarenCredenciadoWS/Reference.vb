' Defines the XML-serializable message types exchanged with a credenciado web service: session
' data, query criteria, result records, list ordering options, and wrapper objects that hold an
' arg0/arg1 argument or a single return value. Each class keeps its state in private fields and
' exposes it through public properties. The attributes on those properties tell XmlSerializer the
' element name, the element order, and how Nothing and absent values are written. Every setter
' stores the value first and then raises PropertyChanged with the property's name, so listeners
' see each change as it happens. Value-type members that may be absent on the wire are paired with
' an XmlIgnore'd Specified flag, which must be set True before serialization for the value to be
' sent.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Servidor.Webservices.SoldarenCredenciadoWS
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.soldaren.example/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Every element below uses Form Unqualified, so it is written without a namespace prefix
        ''' while the class type itself sits in the declared namespace. Order 0 to 15 fixes the
        ''' element sequence, and XmlSerializer refuses to build a serializer if one element member
        ''' carries Order and another does not. String fields left as Nothing are omitted from the
        ''' output rather than written empty.
        ''' </summary>
        Private sES_MensagemField As String

        Private sES_Nro_IPField As String

        ''' <summary>
        ''' Declared as an Object array, so XmlSerializer writes each item with an xsi:type
        ''' attribute naming its runtime type, and only types the serializer knows can appear here.
        ''' With IsNullable True, a Nothing item is written as an element marked xsi:nil.
        ''' </summary>
        Private sOE_AcoesField() As Object

        Private sOE_CodOrganizacaoField As Integer

        Private sOE_MatriculaField As Long

        Private sOE_MsgPrazoOpeField As String

        Private sOE_Nome_UsuarioField As String

        Private sOE_NrDiasPrazoOpeField As Integer

        ''' <summary>
        ''' Companion flag for sOE_NrDiasPrazoOpeField, matched by XmlSerializer through the
        ''' XSpecified name pattern. When it is False the element is omitted on write, and on read
        ''' it turns True only if the element was present. An Integer cannot be Nothing, so this
        ''' flag is the only way to tell a missing value from 0.
        ''' </summary>
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean

        Private sOE_PrazoSisField As Date

        ''' <summary>
        ''' Same Specified rule for the Date field. When the element is absent, the Date keeps its
        ''' default of 1/1/0001 midnight, so check this flag before trusting SOE_PrazoSis.
        ''' </summary>
        Private sOE_PrazoSisFieldSpecified As Boolean

        Private sOE_SetorField As String

        Private sOE_SiglaOrganizacaoField As String

        Private sOE_SistemaField As String

        Private sOE_TicketField As String

        Private sOE_TipoAutenticacaoField As Integer

        Private sOE_UsuarioField As Integer

        ''' <summary>
        ''' Besides SOE_NrDiasPrazoOpe, only SOE_Usuario among the numeric session fields has a
        ''' flag. SOE_CodOrganizacao, SOE_Matricula and SOE_TipoAutenticacao are always written, and
        ''' an absent element on read leaves them at 0, indistinguishable from a real 0.
        ''' </summary>
        Private sOE_UsuarioFieldSpecified As Boolean

        ''' <summary>
        ''' No Specified flag, so this Boolean is always written, as false when never assigned.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set(ByVal value As String)
                ' Storing before notifying means a handler that reads the property sees the new
                ' value. The event fires on every assignment, even when the value is unchanged,
                ' and also while XmlSerializer fills a new object, since it goes through these
                ' setters.
                Me.sES_MensagemField = value
                ' The string passed equals the property name, which here is also the element name.
                ' Renaming the property without changing this string would leave listeners waiting
                ' on a name that no longer fires.
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property

        '''<remarks/>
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

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                ' Returns the stored array reference, so changes a caller makes to its items are
                ' not announced. Only assigning a whole new array through the setter raises
                ' PropertyChanged.
                Return Me.sOE_AcoesField
            End Get
            Set(ByVal value As Object())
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
            Set(ByVal value As Integer)
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_Matricula() As Long
            Get
                ' A Long here is written as xs:long. A value such as 3000000000 fits, but would
                ' overflow if copied into an Integer member like SOE_Usuario or
                ' SOE_CodOrganizacao.
                Return Me.sOE_MatriculaField
            End Get
            Set(ByVal value As Long)
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set(ByVal value As String)
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set(ByVal value As String)
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set(ByVal value As Integer)
                ' Assigning a value here does not touch SOE_NrDiasPrazoOpeSpecified. A caller who
                ' sets 30 days but leaves the flag False sends no element at all.
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag from becoming an element of its own, yet it still
                ' raises PropertyChanged like the data properties do.
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set(ByVal value As Date)
                ' Assigning a date does not set SOE_PrazoSisSpecified. Set both, or the serializer
                ' drops the element and the receiver never sees the date.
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
            Set(ByVal value As Boolean)
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set(ByVal value As String)
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set(ByVal value As String)
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set(ByVal value As String)
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set(ByVal value As String)
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set(ByVal value As Integer)
                ' As with the other flagged members, set SOE_UsuarioSpecified to True alongside
                ' this value, or it is left out of the message.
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
            Set(ByVal value As Boolean)
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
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
        ''' Each instance has its own handler list. RaiseEvent does nothing when no handler is
        ''' attached, so the setters behave the same with or without subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built per call, and handlers run synchronously on
            ' the caller's thread. An exception thrown by a handler therefore surfaces from the
            ' property setter that triggered it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.soldaren.example/")>  _
    Public Class consultaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the single result record of the response, typed as credenciadoArq3ED.
        ''' </summary>
        Private returnField As credenciadoArq3ED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As credenciadoArq3ED
            Get
                ' The property is named [return] because Return is a Visual Basic keyword. The
                ' brackets are not part of the name, so the element on the wire is return.
                Return Me.returnField
            End Get
            Set(ByVal value As credenciadoArq3ED)
                Me.returnField = value
                ' The notification uses the wire name return, without brackets.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.soldaren.example/")>  _
    Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The only element of this message, sent as arg0. It uses the same credenciadoPesqArq3ED
        ''' criteria type as conta and lista.
        ''' </summary>
        Private arg0Field As credenciadoPesqArq3ED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As credenciadoPesqArq3ED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As credenciadoPesqArq3ED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.soldaren.example/")>  _
    Public Class credenciadoPesqArq3ED
        Inherits credenciadoArq3ED

        ''' <summary>
        ''' The class extends credenciadoArq3ED, so the inherited members, and the
        ''' RaisePropertyChanged that the setters below call, come from that base. XmlSerializer
        ''' writes the inherited elements first, and the Order values here restart at 0 within this
        ''' class. This field has an explicit element name and no XmlArray wrapper, so each record
        ''' is written as a repeated listaCredenciadoRetorno sibling element, and an empty array
        ''' writes none.
        ''' </summary>
        Private listaCredenciadoRetornoField() As credenciadoArq3ED

        ''' <summary>
        ''' Items are Nullable(Of Short) and IsNullable is True, so a Nothing item travels as an
        ''' xsi:nil element and keeps its position. For example, {1, Nothing, 3} is written as three
        ''' tpCredenLista elements, the middle one nil.
        ''' </summary>
        Private tpCredenListaField() As Nullable(Of Short)

        Private tpCredenciadoField As Short

        ''' <summary>
        ''' Specified flag for the Short tpCredenciado. False omits the element on write, and after
        ''' a read it shows whether the element actually arrived, since an unsent value and 0 look
        ''' the same.
        ''' </summary>
        Private tpCredenciadoFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaCredenciadoRetorno", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=0)>  _
        Public Property listaCredenciadoRetorno() As credenciadoArq3ED()
            Get
                Return Me.listaCredenciadoRetornoField
            End Get
            Set(ByVal value As credenciadoArq3ED())
                Me.listaCredenciadoRetornoField = value
                ' This class declares no PropertyChanged event of its own. The notification goes
                ' through the handler list of the credenciadoArq3ED base.
                Me.RaisePropertyChanged("listaCredenciadoRetorno")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("tpCredenLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=1)>  _
        Public Property tpCredenLista() As Nullable(Of Short)()
            Get
                Return Me.tpCredenListaField
            End Get
            Set(ByVal value As Nullable(Of Short)())
                Me.tpCredenListaField = value
                Me.RaisePropertyChanged("tpCredenLista")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tpCredenciado() As Short
            Get
                ' Short holds -32768 to 32767, while tipoCredenciadoED.tpCredenciado is an
                ' Integer. Copying a value like 40000 from there into this property throws an
                ' overflow instead of being stored.
                Return Me.tpCredenciadoField
            End Get
            Set(ByVal value As Short)
                Me.tpCredenciadoField = value
                ' Setting the code does not set tpCredenciadoSpecified; both must be assigned for
                ' the value to be serialized.
                Me.RaisePropertyChanged("tpCredenciado")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpCredenciadoSpecified() As Boolean
            Get
                Return Me.tpCredenciadoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpCredenciadoFieldSpecified = value
                Me.RaisePropertyChanged("tpCredenciadoSpecified")
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.soldaren.example/")>  _
    Public Class contaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The result is a plain Long with no Specified flag. If the response lacks the element,
        ''' the value stays 0.
        ''' </summary>
        Private returnField As Long

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Long
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As Long)
                ' Notifies under the wire name return, as consultaResponse does.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.soldaren.example/")>  _
    Public Class conta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Takes the same criteria type as consulta. Its response counterpart, contaResponse,
        ''' carries a Long rather than a record.
        ''' </summary>
        Private arg0Field As credenciadoPesqArq3ED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As credenciadoPesqArq3ED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As credenciadoPesqArq3ED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.soldaren.example/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The criteria object, written first because its Order is 0.
        ''' </summary>
        Private arg0Field As credenciadoPesqArq3ED

        ''' <summary>
        ''' The list options, written after arg0 with Order 1. If it is left Nothing, the element is
        ''' omitted, since IsNullable is not set on it.
        ''' </summary>
        Private arg1Field As propriedadesLista

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As credenciadoPesqArq3ED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As credenciadoPesqArq3ED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set(ByVal value As propriedadesLista)
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.soldaren.example/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each ordem is written as a repeated ordenacao element in array order, so earlier entries
        ''' come first on the wire. A Nothing item is written as an xsi:nil element rather than
        ''' being skipped.
        ''' </summary>
        Private ordenacaoField() As ordem

        ''' <summary>
        ''' Integer with no Specified flag, so it is always written, as 0 when never assigned.
        ''' </summary>
        Private primeiroField As Integer

        ''' <summary>
        ''' Always written like primeiro. A value of 0 is sent as 0, not left out.
        ''' </summary>
        Private quantidadeField As Integer

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                ' Returns the stored array itself. Reordering or editing its items in place raises
                ' no PropertyChanged, and only a new assignment does.
                Return Me.ordenacaoField
            End Get
            Set(ByVal value As ordem())
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set(ByVal value As Integer)
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set(ByVal value As Integer)
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.soldaren.example/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Boolean with no Specified flag, so every ordem sends crescente, as false unless it was
        ''' set True.
        ''' </summary>
        Private crescenteField As Boolean

        ''' <summary>
        ''' A Nothing name is omitted from the ordem element on write, leaving only crescente.
        ''' </summary>
        Private propriedadeField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set(ByVal value As Boolean)
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set(ByVal value As String)
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.soldaren.example/")>  _
    Public Class listaTipoCredenciado
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The only element of this message, a tipoCredenciadoED sent as arg0. Its nested members
        ''' are serialized inside the arg0 element.
        ''' </summary>
        Private arg0Field As tipoCredenciadoED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoCredenciadoED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As tipoCredenciadoED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.soldaren.example/")>  _
    Public Class tipoCredenciadoED
        Inherits teltalixED

        ''' <summary>
        ''' The class inherits teltalixED. Its elements are written after the base type's own, and
        ''' the setters below call the RaisePropertyChanged provided through that base.
        ''' </summary>
        Private abreviaturaField As String

        ''' <summary>
        ''' Flat array under the explicit name credenciadoED: each record is a repeated sibling
        ''' element, and Nothing items are written as xsi:nil.
        ''' </summary>
        Private credenciadoEDField() As credenciadoArq3ED

        ''' <summary>
        ''' Nests a whole sessionED, so up to sixteen child elements appear inside dadosSessao, in
        ''' that class's Order 0 to 15. A Nothing session omits the element.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoField As String

        ''' <summary>
        ''' This code is an Integer here but a Short in credenciadoPesqArq3ED, so values above 32767
        ''' cannot be carried across between the two.
        ''' </summary>
        Private tpCredenciadoField As Integer

        ''' <summary>
        ''' Specified flag for tpCredenciadoField. It follows the same rule as the others: False
        ''' omits the element, and a read sets it True only if the element was present.
        ''' </summary>
        Private tpCredenciadoFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abreviatura() As String
            Get
                Return Me.abreviaturaField
            End Get
            Set(ByVal value As String)
                Me.abreviaturaField = value
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("credenciadoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=1)>  _
        Public Property credenciadoED() As credenciadoArq3ED()
            Get
                ' Returns the stored array reference, so in-place changes to its records are not
                ' announced through PropertyChanged.
                Return Me.credenciadoEDField
            End Get
            Set(ByVal value As credenciadoArq3ED())
                Me.credenciadoEDField = value
                Me.RaisePropertyChanged("credenciadoED")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                ' Replacing the session raises a single notification for dadosSessao. Changes made
                ' later inside the sessionED raise events on that object, not on this one.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpCredenciado() As Integer
            Get
                Return Me.tpCredenciadoField
            End Get
            Set(ByVal value As Integer)
                ' Setting the code leaves tpCredenciadoSpecified unchanged, so a caller must also
                ' set it True for the code to reach the wire.
                Me.tpCredenciadoField = value
                Me.RaisePropertyChanged("tpCredenciado")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpCredenciadoSpecified() As Boolean
            Get
                Return Me.tpCredenciadoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpCredenciadoFieldSpecified = value
                ' Uses the same flag name as credenciadoPesqArq3ED. Listeners that watch by name
                ' cannot tell the two classes apart from the string alone.
                Me.RaisePropertyChanged("tpCredenciadoSpecified")
            End Set
        End Property
    End Class
End Namespace
