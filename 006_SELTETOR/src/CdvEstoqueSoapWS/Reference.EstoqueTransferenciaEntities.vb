' Defines XML-serializable data classes for a SOAP endpoint: an abstract base holds fields common
' to every record and provides change notification, and two concrete records inherit from it. Each
' property setter stores the value in its private backing field and then calls the base
' RaisePropertyChanged, so data binding sees every assignment, including those XmlSerializer makes
' while reading a response. Each Date or Long property has a Boolean companion ending in
' Specified, which XmlSerializer reads to decide whether to write the element and sets when it
' reads one; callers must set both, because assigning only the value leaves the companion False.
' The XmlInclude attributes on the base and on the reservation type register the subclasses, so an
' element typed as the base can be written and read with an xsi:type that names the concrete
' class. The Order arguments fix the element order within each type, and base members are written
' before derived ones.
Option Strict On
Option Explicit On


Namespace CdvEstoqueSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueTransferenciaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueReservaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueReservaPesqED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueNotaFiscalED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueInventarioED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(veiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pessoaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(notaFiscalPesqED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueEntradaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(credenciadoPatioED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoquePesqED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloGenericoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloAnoED)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Partial Public MustInherit Class appED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for ctrDthAtu; until assigned it holds Date.MinValue, which is not sent
        ''' unless ctrDthAtuFieldSpecified is also True.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Companion flag that XmlSerializer reads through ctrDthAtuSpecified: False drops the
        ''' ctrDthAtu element from the output, and parsing a response sets it to True when the
        ''' element is present, which is how a real value is told apart from the default.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields need no Specified companion because XmlSerializer omits an element whose
        ''' value is Nothing, so Nothing already means absent, while an empty string is written as
        ''' an empty element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long backing field; 0 is both the default and a legal value, so only
        ''' ctrUsuAtuFieldSpecified distinguishes an unset value from a real zero after
        ''' deserialization.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the other Long fields, check ctrVersaoFieldSpecified before trusting a 0 found here
        ''' in a parsed response.
        ''' </summary>
        Private ctrVersaoField As Long
        
        Private ctrVersaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean with no Specified companion, so the delete element is written on every
        ''' serialization, as false when it was never assigned.
        ''' </summary>
        Private deleteField As Boolean
        
        ''' <summary>
        ''' Nested object serialized as a child element; when it is Nothing the element is omitted,
        ''' and when it is set its own members are written inside it.
        ''' </summary>
        Private propListaField As propLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Assigning a Date here does not touch ctrDthAtuSpecified; set that as well, or
                ' the value is silently left out of the request.
                Me.ctrDthAtuField = value
                ' Raised after the store so that handlers reading the property see the new value;
                ' it fires even when the same value is assigned again, because no comparison is
                ' made.
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification under the Specified name, separate
                ' from the ctrDthAtu notification.
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                ' No validation or trimming happens here; the string is serialized exactly as
                ' assigned.
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrVersao() As Long
            Get
                Return Me.ctrVersaoField
            End Get
            Set
                Me.ctrVersaoField = value
                Me.RaisePropertyChanged("ctrVersao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrVersaoSpecified() As Boolean
            Get
                Return Me.ctrVersaoFieldSpecified
            End Get
            Set
                Me.ctrVersaoFieldSpecified = value
                Me.RaisePropertyChanged("ctrVersaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property delete() As Boolean
            Get
                Return Me.deleteField
            End Get
            Set
                Me.deleteField = value
                Me.RaisePropertyChanged("delete")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property propLista() As propLista
            Get
                Return Me.propListaField
            End Get
            Set
                Me.propListaField = value
                Me.RaisePropertyChanged("propLista")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with Implements so that the event satisfies INotifyPropertyChanged; Visual
        ''' Basic backs it with the hidden PropertyChangedEvent field that RaisePropertyChanged
        ''' reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared notification helper; it is Protected so the derived record classes can call it
        ''' from their own setters, passing the public property name that handlers match against.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first, so a handler detached on another thread
            ' between the test and the call cannot leave Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the call is skipped, so setting
            ' properties on an unbound object costs only the store.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes the attached handlers in turn with this object as sender; an exception
                ' thrown by a handler reaches the setter's caller after the field has already
                ' changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class estoqueTransferenciaED
        Inherits appED
        
        ''' <summary>
        ''' String fields of the derived record; they follow the base elements in the XML, and their
        ''' Order numbering restarts at 0 within this type.
        ''' </summary>
        Private codCredenciadoDestinoField As String
        
        Private codCredenciadoOrigemField As String
        
        ''' <summary>
        ''' Paired with nroIntEstoqueTransferenciaFieldSpecified below; a zero here with the flag
        ''' False means the element was absent, not that the number is zero.
        ''' </summary>
        Private nroIntEstoqueTransferenciaField As Long
        
        Private nroIntEstoqueTransferenciaFieldSpecified As Boolean
        
        Private nroIntNotaFiscalField As Long
        
        Private nroIntNotaFiscalFieldSpecified As Boolean
        
        Private nroSequencialCdvField As Long
        
        Private nroSequencialCdvFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free-form string with no restriction applied here, so any set of allowed values is not
        ''' checked on this side.
        ''' </summary>
        Private tpSituacaoField As String
        
        Private txtObsField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciadoDestino() As String
            Get
                Return Me.codCredenciadoDestinoField
            End Get
            Set
                ' Notifies under this class's own property name through the inherited helper, so
                ' handlers subscribed through the base interface also receive changes to
                ' derived-class properties.
                Me.codCredenciadoDestinoField = value
                Me.RaisePropertyChanged("codCredenciadoDestino")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCredenciadoOrigem() As String
            Get
                Return Me.codCredenciadoOrigemField
            End Get
            Set
                Me.codCredenciadoOrigemField = value
                Me.RaisePropertyChanged("codCredenciadoOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntEstoqueTransferencia() As Long
            Get
                Return Me.nroIntEstoqueTransferenciaField
            End Get
            Set
                ' As with every Long property here, set nroIntEstoqueTransferenciaSpecified to
                ' True alongside this value when building a request.
                Me.nroIntEstoqueTransferenciaField = value
                Me.RaisePropertyChanged("nroIntEstoqueTransferencia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueTransferenciaSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueTransferenciaFieldSpecified
            End Get
            Set
                ' XmlSerializer also assigns this during deserialization, so the notification
                ' fires while a response is being read, not only on user edits.
                Me.nroIntEstoqueTransferenciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueTransferenciaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntNotaFiscal() As Long
            Get
                Return Me.nroIntNotaFiscalField
            End Get
            Set
                ' Setting only the number keeps nroIntNotaFiscalSpecified False, and the element
                ' is dropped from the serialized request.
                Me.nroIntNotaFiscalField = value
                Me.RaisePropertyChanged("nroIntNotaFiscal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNotaFiscalSpecified() As Boolean
            Get
                Return Me.nroIntNotaFiscalFieldSpecified
            End Get
            Set
                Me.nroIntNotaFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNotaFiscalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroSequencialCdv() As Long
            Get
                Return Me.nroSequencialCdvField
            End Get
            Set
                ' Same pairing rule: a nonzero nroSequencialCdv is still omitted unless
                ' nroSequencialCdvSpecified is True.
                Me.nroSequencialCdvField = value
                Me.RaisePropertyChanged("nroSequencialCdv")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialCdvSpecified() As Boolean
            Get
                Return Me.nroSequencialCdvFieldSpecified
            End Get
            Set
                Me.nroSequencialCdvFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialCdvSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Has the same name and Order as tpSituacao in estoqueReservaED, yet each class
                ' keeps its own field and the two members are unrelated.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                ' Last element of this record at Order 6; any new member must also carry an Order
                ' value, since XmlSerializer rejects a type in which only some members specify
                ' one.
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(estoqueReservaPesqED)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class estoqueReservaED
        Inherits appED
        
        ''' <summary>
        ''' Each of the two Date fields has its own Specified flag, so dthCancelamentoReserva can
        ''' stay absent while dthInclusaoReserva is sent.
        ''' </summary>
        Private dthCancelamentoReservaField As Date
        
        Private dthCancelamentoReservaFieldSpecified As Boolean
        
        Private dthInclusaoReservaField As Date
        
        Private dthInclusaoReservaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a whole nested estoqueED object, so serializing this record writes that object's
        ''' complete element tree, including its inherited base elements, inside it.
        ''' </summary>
        Private estoqueEDField As estoqueED
        
        ''' <summary>
        ''' Plain string passed through unchanged; no length or format check is made on this side.
        ''' </summary>
        Private nroChaveAcessoNFeField As String
        
        ''' <summary>
        ''' Long key whose zero default is ambiguous; nroIntEstoqueReservaFieldSpecified records
        ''' whether it was actually sent or received.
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
                Me.dthCancelamentoReservaField = value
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
        Public Property estoqueED() As estoqueED
            Get
                ' Returns the stored object itself, so changes made through it raise notifications
                ' on that nested object, not on this reservation.
                Return Me.estoqueEDField
            End Get
            Set
                ' Replacing the nested object notifies estoqueED on this record; assigning Nothing
                ' removes the element from the next serialized output.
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
                ' Setting the number alone keeps nroIntEstoqueReservaSpecified False, so the
                ' element is dropped from requests.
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
                ' XmlSerializer sets this flag to True when the element appears in a response, so
                ' test it before reading nroIntEstoqueReserva.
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
                ' Final element of this type; estoqueReservaPesqED, registered through XmlInclude
                ' on this class, writes its own elements after these.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
End Namespace
