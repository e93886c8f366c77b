' Defines the XML message types exchanged with the nota fiscal web service: request classes named
' after operations that carry their arguments as arg0, arg1 and arg2, some matching Response
' classes that carry a result in an element named return, and a reservation entity. XmlSerializer
' turns each object into or out of a message body, writing child elements in the sequence fixed by
' each Order value. The classes hold no logic beyond storing values: each setter stores its value
' and then raises PropertyChanged with the property's name, so observers see every assignment.
' Value-typed members the schema treats as optional come with a Specified flag that callers must
' set for the element to be sent.
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports System.ComponentModel


Namespace CdvNotaFiscalWS
    
    ''' <summary>
    ''' Reservation record with two dates, a nested estoqueED, a string key, a Long identifier and a
    ''' status string. It declares no PropertyChanged event or RaisePropertyChanged of its own, so
    ''' its setters use the members it inherits from baseOrgCdvED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueReservaED
        Inherits SELTETOR.CdvNotaFiscalWS.baseOrgCdvED
        
        ''' <summary>
        ''' Date is a value type and can never be Nothing, so this field alone cannot tell an absent
        ''' element from a real value; an unset field reads as Date's default, and presence is
        ''' tracked in the flag below.
        ''' </summary>
        Private dthCancelamentoReservaField As Date
        
        ''' <summary>
        ''' XmlSerializer writes dthCancelamentoReserva only when this flag is True, and sets it to
        ''' True when it reads a message containing that element. For example, assigning a date
        ''' while leaving the flag False sends no cancellation date at all.
        ''' </summary>
        Private dthCancelamentoReservaFieldSpecified As Boolean
        
        Private dthInclusaoReservaField As Date
        
        Private dthInclusaoReservaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members need no Specified flag: when the value is Nothing the element is
        ''' simply left out of the message.
        ''' </summary>
        Private estoqueEDField As SELTETOR.CdvNotaFiscalWS.estoqueED
        
        ''' <summary>
        ''' A String, so Nothing omits the element and an empty string is written as an empty
        ''' element.
        ''' </summary>
        Private nroChaveAcessoNFeField As String
        
        ''' <summary>
        ''' Long, like the dates, cannot be Nothing, so nroIntEstoqueReservaFieldSpecified decides
        ''' whether this number is sent or was received.
        ''' </summary>
        Private nroIntEstoqueReservaField As Long
        
        Private nroIntEstoqueReservaFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dthCancelamentoReserva() As Date
            Get
                Return Me.dthCancelamentoReservaField
            End Get
            Set
                ' The setter does no equality check, so assigning the value it already holds still
                ' raises a change notification.
                Me.dthCancelamentoReservaField = value
                ' The notification name matches the public property, which is also the XML element
                ' name, so renaming one without the other breaks binding by name.
                Me.RaisePropertyChanged("dthCancelamentoReserva")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCancelamentoReservaSpecified() As Boolean
            Get
                Return Me.dthCancelamentoReservaFieldSpecified
            End Get
            Set
                ' Toggling the flag raises its own notification under the Specified name, separate
                ' from the one raised for the date value.
                Me.dthCancelamentoReservaFieldSpecified = value
                Me.RaisePropertyChanged("dthCancelamentoReservaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthInclusaoReserva() As Date
            Get
                Return Me.dthInclusaoReservaField
            End Get
            Set
                Me.dthInclusaoReservaField = value
                Me.RaisePropertyChanged("dthInclusaoReserva")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInclusaoReservaSpecified() As Boolean
            Get
                Return Me.dthInclusaoReservaFieldSpecified
            End Get
            Set
                Me.dthInclusaoReservaFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoReservaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property estoqueED() As SELTETOR.CdvNotaFiscalWS.estoqueED
            Get
                Return Me.estoqueEDField
            End Get
            Set
                ' Only replacing the nested object notifies; changes made later inside the same
                ' estoqueED instance raise nothing on this reservation.
                Me.estoqueEDField = value
                Me.RaisePropertyChanged("estoqueED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroChaveAcessoNFe() As String
            Get
                Return Me.nroChaveAcessoNFeField
            End Get
            Set
                Me.nroChaveAcessoNFeField = value
                Me.RaisePropertyChanged("nroChaveAcessoNFe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntEstoqueReserva() As Long
            Get
                Return Me.nroIntEstoqueReservaField
            End Get
            Set
                ' Setting the number does not set nroIntEstoqueReservaSpecified; callers who want
                ' it sent must set both.
                Me.nroIntEstoqueReservaField = value
                Me.RaisePropertyChanged("nroIntEstoqueReserva")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueReservaSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueReservaFieldSpecified
            End Get
            Set
                ' When this stays False, the identifier is neither written on send nor
                ' distinguishable from zero after a read that lacked the element.
                Me.nroIntEstoqueReservaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueReservaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Order 5 places tpSituacao last; the Order values 0 to 5 fix the element
                ' sequence, so adding a member means choosing a distinct Order for it.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pesquisaNotaFiscal
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request body for pesquisaNotaFiscal with three arguments written as arg0, arg1 and arg2
        ''' in that order; all are reference types, so any left as Nothing is omitted from the
        ''' message.
        ''' </summary>
        Private arg0Field As SELTETOR.CdvNotaFiscalWS.estoqueED
        
        Private arg1Field As SELTETOR.CdvNotaFiscalWS.notaFiscalPesqED
        
        ''' <summary>
        ''' A propriedadesLista passed as the third argument; the same type appears as the last
        ''' argument of the two item-listing requests below.
        ''' </summary>
        Private arg2Field As SELTETOR.CdvNotaFiscalWS.propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As SELTETOR.CdvNotaFiscalWS.estoqueED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As SELTETOR.CdvNotaFiscalWS.notaFiscalPesqED
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property arg2() As SELTETOR.CdvNotaFiscalWS.propriedadesLista
            Get
                Return Me.arg2Field
            End Get
            Set
                Me.arg2Field = value
                Me.RaisePropertyChanged("arg2")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent holding the combined
        ''' delegate of all subscribers; RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in the class: builds a PropertyChangedEventArgs for the given
        ''' name and invokes the subscribers, if any.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first so that a subscriber removed on another
            ' thread between the check and the call cannot leave a Nothing delegate to invoke.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the method returns without allocating event arguments, so
            ' unobserved objects pay almost nothing per assignment.
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class salvarNotaSaidaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This response type has no properties, so a successful call deserializes to an empty
        ''' object and nothing in the class ever calls this method.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class salvarNotaSaida
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An array of estoqueED items sent in a single salvarNotaSaida call, unlike the single
        ''' estoqueED taken by pesquisaNotaFiscal.
        ''' </summary>
        Private arg0Field() As SELTETOR.CdvNotaFiscalWS.estoqueED
        
        ''' <summary>
        ''' Boolean cannot be Nothing, so whether arg1 is sent is decided by arg1FieldSpecified, not
        ''' by its value.
        ''' </summary>
        Private arg1Field As Boolean
        
        ''' <summary>
        ''' Defaults to False, so a new request omits arg1 until a caller sets arg1Specified to
        ''' True.
        ''' </summary>
        Private arg1FieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As SELTETOR.CdvNotaFiscalWS.estoqueED()
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing the array raises a notification, but assigning into its elements in
                ' place does not, since the setter only runs on assignment of the array itself.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As Boolean
            Get
                Return Me.arg1Field
            End Get
            Set
                ' Setting arg1 alone is not enough: with arg1 = True but arg1Specified still
                ' False, the message carries no arg1 and the service sees the argument as absent.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property arg1Specified() As Boolean
            Get
                Return Me.arg1FieldSpecified
            End Get
            Set
                ' When reading a message, XmlSerializer sets this flag to True if an arg1 element
                ' was present, which lets callers tell a received False from a missing value.
                Me.arg1FieldSpecified = value
                Me.RaisePropertyChanged("arg1Specified")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the notaFiscalED returned by consultaSimples; it stays Nothing if the response
        ''' body carries no return element.
        ''' </summary>
        Private returnField As SELTETOR.CdvNotaFiscalWS.notaFiscalED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As SELTETOR.CdvNotaFiscalWS.notaFiscalED
            Get
                Return Me.returnField
            End Get
            Set
                ' The property is bracketed because Return is a VB keyword, but the notification
                ' and the XML element both use the bare name return.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The query argument is the same notaFiscalED type the response returns, so one record
        ''' type serves both as filter and as result.
        ''' </summary>
        Private arg0Field As SELTETOR.CdvNotaFiscalWS.notaFiscalED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As SELTETOR.CdvNotaFiscalWS.notaFiscalED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assigning a new notaFiscalED raises arg0; filling in fields of an already
                ' assigned instance does not.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listaNotaFiscalItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Item-listing request: the item record goes first as arg0 and the propriedadesLista
        ''' second as arg1, in the sequence set by Order.
        ''' </summary>
        Private arg0Field As SELTETOR.CdvNotaFiscalWS.notaFiscalItemED
        
        Private arg1Field As SELTETOR.CdvNotaFiscalWS.propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As SELTETOR.CdvNotaFiscalWS.notaFiscalItemED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As SELTETOR.CdvNotaFiscalWS.propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                ' A Nothing propriedadesLista leaves the arg1 element out of the message entirely.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of altera, holding a notaFiscalED in the return element.
        ''' </summary>
        Private returnField As SELTETOR.CdvNotaFiscalWS.notaFiscalED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As SELTETOR.CdvNotaFiscalWS.notaFiscalED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record sent for altera; it is the same type alteraResponse returns, so callers can
        ''' replace their copy with the returned one.
        ''' </summary>
        Private arg0Field As SELTETOR.CdvNotaFiscalWS.notaFiscalED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As SELTETOR.CdvNotaFiscalWS.notaFiscalED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listaNotaFiscalItemReduzida
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same members, types and element order as listaNotaFiscalItem; the two classes differ
        ''' only in name.
        ''' </summary>
        Private arg0Field As SELTETOR.CdvNotaFiscalWS.notaFiscalItemED
        
        Private arg1Field As SELTETOR.CdvNotaFiscalWS.propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As SELTETOR.CdvNotaFiscalWS.notaFiscalItemED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' As in the other request types, the notification fires on every assignment,
                ' including a reassignment of the same instance.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As SELTETOR.CdvNotaFiscalWS.propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class verificaItensCadastradosNotaFiscalResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Boolean with no Specified flag, so on send the element is always written; on read a
        ''' missing return element leaves False, making an explicit False and an absent result look
        ''' the same.
        ''' </summary>
        Private returnField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Boolean
            Get
                Return Me.returnField
            End Get
            Set
                ' XmlSerializer assigns through this setter when reading, so subscribers attached
                ' before deserialization are notified as the result arrives.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class verificaItensCadastradosNotaFiscal
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Input to verificaItensCadastradosNotaFiscal, whose response is the single Boolean held
        ''' by verificaItensCadastradosNotaFiscalResponse.
        ''' </summary>
        Private arg0Field As SELTETOR.CdvNotaFiscalWS.notaFiscalED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As SELTETOR.CdvNotaFiscalWS.notaFiscalED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gerarRelatorioApoioComponente
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only argument of gerarRelatorioApoioComponente, a relatorioApoioED; being a
        ''' reference type, Nothing omits it from the request.
        ''' </summary>
        Private arg0Field As SELTETOR.CdvNotaFiscalWS.relatorioApoioED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As SELTETOR.CdvNotaFiscalWS.relatorioApoioED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the other request types: local copy of the delegate, a check for
        ''' subscribers, then one invocation carrying the property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
