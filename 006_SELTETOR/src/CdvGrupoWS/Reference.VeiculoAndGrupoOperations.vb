' Maps the XML messages exchanged with a remote service onto plain classes: entity classes carry
' record fields, and small wrapper classes each hold either one request argument under the element
' name arg0 or one result under the element name return. Every property setter stores its value in
' a private backing field and then raises a property-changed notification with that property's own
' name, so bound views see each assignment. Long and Date properties are paired with an
' XmlIgnore'd Specified flag that decides whether XmlSerializer writes the element at all, so
' callers must set the flag as well as the value. The Order attribute on each property fixes the
' element sequence, and base-class members are written before those of a subclass.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvGrupoWS
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483")>  _
    Public Class veiculoED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' XmlSerializer fills these fields through the public properties when it reads a message,
        ''' and it reads them back through those properties when it writes one. A Long that has no
        ''' matching element keeps its default of 0, so 0 alone cannot tell "absent" from "zero".
        ''' The Specified flag beside each Long is what makes that distinction.
        ''' </summary>
        Private anoFabricacaoField As Long
        
        ''' <summary>
        ''' This flag is False on a new object, so anoFabricacao is left out of outgoing XML until a
        ''' caller sets it to True. XmlSerializer sets the flag to True when an incoming message
        ''' contains the element.
        ''' </summary>
        Private anoFabricacaoFieldSpecified As Boolean
        
        Private anoModeloField As Long
        
        Private anoModeloFieldSpecified As Boolean
        
        Private codSituacaoField As Long
        
        Private codSituacaoFieldSpecified As Boolean
        
        Private codSituacaoVeiculoField As Long
        
        Private codSituacaoVeiculoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings have no Specified flag. Because these XmlElement attributes leave IsNullable
        ''' false, a Nothing value omits the element, while an empty string writes an empty element.
        ''' </summary>
        Private indAutorizadoCalmetecField As String
        
        ''' <summary>
        ''' Entries may be Nothing. Because the property is marked IsNullable, such entries are
        ''' written as nil elements instead of being dropped, so the positions of the entries that
        ''' do have values are kept.
        ''' </summary>
        Private listaMarcasField() As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' A nested object written as one child element that holds its own fields. Nothing omits
        ''' the element entirely.
        ''' </summary>
        Private modeloField As modeloED
        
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
                Return Me.anoFabricacaoField
            End Get
            Set
                ' The value is stored before the notification, so handlers that read the property
                ' already see the new value. The notification fires on every assignment, even when
                ' the value is unchanged.
                Me.anoFabricacaoField = value
                ' RaisePropertyChanged is inherited from baseOrgCdvED. The string must match the
                ' property name exactly, or listeners keyed on the name miss the change. This
                ' setter does not touch anoFabricacaoSpecified.
                Me.RaisePropertyChanged("anoFabricacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoSpecified() As Boolean
            Get
                ' Read by XmlSerializer during writing to decide whether the anoFabricacao element
                ' is emitted. The XmlIgnore attribute keeps the flag itself out of the XML.
                Return Me.anoFabricacaoFieldSpecified
            End Get
            Set
                ' With anoFabricacao = 7 and this flag False, no anoFabricacao element is produced
                ' and the service treats the value as absent. Setting the flag to True sends 7.
                Me.anoFabricacaoFieldSpecified = value
                ' The flag is announced under its own name, separately from the value it controls.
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
                ' Like anoFabricacao, assigning a value here leaves anoModeloSpecified unchanged.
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
                ' The flag must be True for anoModelo to reach the XML, even when the intended
                ' value is 0. Without the flag, a deliberate 0 and an unset value look the same to
                ' the receiver.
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
                ' codSituacao is the third element in sequence, after anoModelo and before
                ' codSituacaoVeiculo.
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
                ' Controls only whether codSituacao is written. Setting it to False after
                ' assigning a value keeps the value in memory but drops it from the next
                ' serialization.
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
                ' Stored independently of codSituacao. The two Long fields have separate flags, so
                ' either one can be sent without the other.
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
                ' When deserializing, this flag stays False if the incoming XML has no
                ' codSituacaoVeiculo element, and the value stays 0.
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
                ' The text is sent as given, with no trimming or validation. Nothing omits the
                ' element.
                Me.indAutorizadoCalmetecField = value
                Me.RaisePropertyChanged("indAutorizadoCalmetec")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaMarcas", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property listaMarcas() As  _
                    System.Nullable(Of Integer)()
            Get
                ' Returns the stored array itself, so changes a caller makes to its entries affect
                ' this object without raising any notification.
                Return Me.listaMarcasField
            End Get
            Set
                ' The XmlElement attribute, rather than XmlArray, makes each entry a separate
                ' listaMarcas sibling element with no wrapping parent. These elements sit between
                ' indAutorizadoCalmetec and modelo. A Nothing array writes no listaMarcas
                ' elements.
                Me.listaMarcasField = value
                Me.RaisePropertyChanged("listaMarcas")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property modelo() As modeloED
            Get
                Return Me.modeloField
            End Get
            Set
                ' Replacing the nested object raises a notification for modelo only. Changes made
                ' inside the existing modeloED instance are not reported through this class.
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
                ' Carries Order 7. If another serialized property is added to this class, it needs
                ' its own Order value too, because XmlSerializer rejects a type whose members mix
                ' explicit and missing Order values.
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
                ' As with the other flags, the serializer sets this to True on reading and
                ' consults it on writing.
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
                ' Sent as plain text with no format check.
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
                ' Sent as plain text. Nothing omits the element.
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
                ' Free text, sent unchanged.
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtPlaca() As String
            Get
                Return Me.txtPlacaField
            End Get
            Set
                ' Sent as plain text. No normalisation is applied before the value is stored.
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
                ' The last element of this type (Order 12), so it is written after every other
                ' field, including the nested modelo element.
                Me.txtRenavamField = value
                Me.RaisePropertyChanged("txtRenavam")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueReservaED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' Date fields take the default Date value when unset, so their Specified flags, not the
        ''' dates, tell an omitted date apart from a real one.
        ''' </summary>
        Private dthCancelamentoReservaField As Date
        
        ''' <summary>
        ''' If this stays False, dthCancelamentoReserva is not written even after a date has been
        ''' assigned.
        ''' </summary>
        Private dthCancelamentoReservaFieldSpecified As Boolean
        
        Private dthInclusaoReservaField As Date
        
        Private dthInclusaoReservaFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested object written as a single child element. Nothing omits it, and changes inside
        ''' the referenced object are not reported through this class.
        ''' </summary>
        Private estoqueEDField As estoqueED
        
        ''' <summary>
        ''' Kept as a String, so the content passes through the serializer exactly as given.
        ''' </summary>
        Private nroChaveAcessoNFeField As String
        
        ''' <summary>
        ''' A Long identifier paired with its own Specified flag, unlike the String fields of this
        ''' class.
        ''' </summary>
        Private nroIntEstoqueReservaField As Long
        
        Private nroIntEstoqueReservaFieldSpecified As Boolean
        
        ''' <summary>
        ''' A String, so any text is accepted locally. Nothing omits the element.
        ''' </summary>
        Private tpSituacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dthCancelamentoReserva() As Date
            Get
                Return Me.dthCancelamentoReservaField
            End Get
            Set
                ' Assigning a date does not set dthCancelamentoReservaSpecified. Both must be set
                ' for the date to be sent.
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
                ' When reading, XmlSerializer sets this to True only if the element appears in the
                ' message.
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
                ' Written second (Order 1), directly after dthCancelamentoReserva.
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
                ' Works like the cancellation-date flag: False means dthInclusaoReserva is left
                ' out of the XML.
                Me.dthInclusaoReservaFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoReservaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property estoqueED() As estoqueED
            Get
                Return Me.estoqueEDField
            End Get
            Set
                ' The property shares its name with its type. The element written is also named
                ' estoqueED.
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
                ' Nothing omits the element, and an empty string writes an empty one.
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
                ' Without nroIntEstoqueReservaSpecified set to True, a value assigned here is not
                ' sent.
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
                ' Set to True by the serializer when the incoming XML carries
                ' nroIntEstoqueReserva.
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
                ' The last element of this type (Order 5).
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result wrapper for one operation. Unlike the entity classes it inherits Object directly,
        ''' so it declares its own PropertyChanged event and raiser instead of using inherited ones.
        ''' The grupoED result is read from a child element named return.
        ''' </summary>
        Private returnField As grupoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As grupoED
            Get
                Return Me.returnField
            End Get
            Set
                ' The brackets on the property only escape the VB keyword. The element name and
                ' the notification name are both plain return.
                Me.returnField = value
                ' The name passed is return without brackets, which matches the property name that
                ' reflection-based binding sees.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so instances can be filled
            ' before anything subscribes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request wrapper that places its grupoED argument under an element named arg0. Nothing
        ''' omits the argument from the request.
        ''' </summary>
        Private arg0Field As grupoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As grupoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing arg0 raises a notification. Edits made to the grupoED it refers to do
                ' not.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same raiser as in the other wrappers, with the sender always set to this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class listaComponentesDisponiveisReduzida
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request wrapper whose single argument is a tipoVeiculoED, written under the element name
        ''' arg0.
        ''' </summary>
        Private arg0Field As tipoVeiculoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoVeiculoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' A plain store and notify. No validation is done before the request is
                ' serialized.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised only for arg0, the one property of this class.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class alterarGrupoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result wrapper that returns a grupoED under the element name return, in the same shape
        ''' as consultaSimplesResponse.
        ''' </summary>
        Private returnField As grupoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As grupoED
            Get
                Return Me.returnField
            End Get
            Set
                ' The notification name is return, without brackets, matching the element name.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent is a no-op when there are no subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class alterarGrupo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request wrapper carrying one grupoED under the element name arg0.
        ''' </summary>
        Private arg0Field As grupoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As grupoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The object is stored by reference, so later changes to it show up in the request
                ' when it is serialized.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Notifies listeners of changes to arg0 only.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class incluiGrupoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This wrapper has no properties, so it maps only an empty result element. Any child
            ' content in the response is not bound to anything, and the event and raiser exist
            ' only so it matches the other wrappers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class incluiGrupo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request wrapper whose grupoED argument is written under the element name arg0.
        ''' </summary>
        Private arg0Field As grupoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As grupoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Nothing is a valid value here and simply leaves arg0 out of the request.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same notification helper as the other wrappers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class listaComponentesDisponiveis
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request wrapper for a tipoVeiculoED argument, laid out the same way as
        ''' listaComponentesDisponiveisReduzida.
        ''' </summary>
        Private arg0Field As tipoVeiculoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoVeiculoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assigning a new argument raises a notification under the name arg0.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent is a no-op with no subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class listaComponentesGrupoReduzida
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Takes a grupoPesqED, so the argument carries all grupoED elements plus the two extra
        ''' Long fields of grupoPesqED.
        ''' </summary>
        Private arg0Field As grupoPesqED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As grupoPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The stored object is serialized as grupoPesqED, its declared type.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Notifies listeners of changes to arg0.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class grupoPesqED
        Inherits grupoED
        
        ''' <summary>
        ''' Adds two Long fields to grupoED. When serialized, the elements inherited from grupoED
        ''' are written first and these two follow, which is why Order restarts at 0 in this class.
        ''' </summary>
        Private codTipoVeiculoField As Long
        
        ''' <summary>
        ''' False by default, so codTipoVeiculo is not sent unless a caller sets this flag to True.
        ''' </summary>
        Private codTipoVeiculoFieldSpecified As Boolean
        
        Private nroIntComponenteField As Long
        
        Private nroIntComponenteFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codTipoVeiculo() As Long
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set
                ' RaisePropertyChanged here is inherited through grupoED. Setting the value leaves
                ' codTipoVeiculoSpecified unchanged.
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
                ' With codTipoVeiculo = 3 and this flag False, the element is omitted and only the
                ' grupoED fields and nroIntComponente (if flagged) are sent.
                Me.codTipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntComponente() As Long
            Get
                Return Me.nroIntComponenteField
            End Get
            Set
                ' Stored independently of codTipoVeiculo. Each of the two fields can be sent
                ' without the other.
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
                ' Set to True by the serializer when reading a message that includes
                ' nroIntComponente. The caller must set it to True before writing.
                Me.nroIntComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComponenteSpecified")
            End Set
        End Property
    End Class
    
End Namespace
