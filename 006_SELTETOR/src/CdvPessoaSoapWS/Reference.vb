' Defines data classes that XmlSerializer converts to and from SOAP message elements for manual
' releases, supervision extracts and release objects. Each property maps to an unqualified child
' element at a fixed Order position. Each setter stores the value and then raises PropertyChanged
' with the property's name. Value-typed members (Long, Integer, Date) are paired with an
' XmlIgnore'd Specified flag. The serializer writes such an element only when its flag is True,
' and sets the flag to True when it reads the element, so callers must set both the value and its
' flag for the field to be sent.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvPessoaSoapWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.example")>  _
    Partial Public Class liberacaoManualVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed string. When it is Nothing, XmlSerializer omits the codCredenciado
        ''' element entirely. An empty string instead produces an empty element, so the two cases
        ''' stay distinguishable on the wire.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Integer that defaults to 0 on a new instance. Because 0 is also a legal value,
        ''' ctrUsuarioAtuFieldSpecified decides whether the element is present, not this number.
        ''' </summary>
        Private ctrUsuarioAtuField As Integer
        
        ''' <summary>
        ''' Backing flag for ctrUsuarioAtuSpecified. It is False by default, so a freshly built
        ''' object sends no ctrUsuarioAtu element, even after the value is assigned, until this flag
        ''' is made True.
        ''' </summary>
        Private ctrUsuarioAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date is a value type and cannot be Nothing. Unset, it holds Date.MinValue, which is why
        ''' presence is tracked separately in dthVencimentoFieldSpecified rather than by testing
        ''' this field.
        ''' </summary>
        Private dthVencimentoField As Date
        
        Private dthVencimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This class keeps nroCnpjDestinatario as String, while liberacaoManualED holds the same
        ''' name as Long with a Specified flag. With Option Strict Off an implicit copy between them
        ''' compiles, but non-numeric text throws InvalidCastException at run time, and a digit
        ''' string such as "0123" becomes 123.
        ''' </summary>
        Private nroCnpjDestinatarioField As String
        
        ''' <summary>
        ''' Long identifier of the manual release. Like every value-typed field in this class, it
        ''' travels only when its paired Specified flag is True.
        ''' </summary>
        Private nroIntLiberacaoManualField As Long
        
        Private nroIntLiberacaoManualFieldSpecified As Boolean
        
        ''' <summary>
        ''' Numeric value kept separately from the textual txtNotaFiscal below. The two are set
        ''' independently, and each is serialized under its own element and rules.
        ''' </summary>
        Private nroIntNotaFiscalField As Long
        
        Private nroIntNotaFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer rather than Long, unlike the other numeric identifiers here. An implicit
        ''' conversion from a Long above Integer.MaxValue (2147483647) therefore raises
        ''' OverflowException.
        ''' </summary>
        Private nroIntPecaField As Integer
        
        Private nroIntPecaFieldSpecified As Boolean
        
        Private nroIntTipoLiberacaoField As Long
        
        Private nroIntTipoLiberacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' tipoPermissao, txtNotaFiscal, txtObjetoLiberacao and ctrUsuarioAtu exist only in this
        ''' class and have no counterpart in liberacaoManualED. That class carries listaPlaca
        ''' instead, which this one lacks.
        ''' </summary>
        Private tipoPermissaoField As String
        
        ''' <summary>
        ''' tpSituacao is free text. Nothing here restricts its values, so any string, including
        ''' Nothing, is passed to the serializer as is.
        ''' </summary>
        Private tpSituacaoField As String
        
        Private txtMotivoField As String
        
        Private txtMotivoExclusaoField As String
        
        Private txtNotaFiscalField As String
        
        Private txtObjetoLiberacaoField As String
        
        ''' <summary>
        ''' txtPlaca holds a single string and is the last element written, at Order 14.
        ''' </summary>
        Private txtPlacaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                ' The Order values 0 to 14 on this class fix the sequence in which elements are
                ' written. XmlSerializer requires an Order on every serialized member once any
                ' member has one, so a new property needs an Order too. Renumbering changes the
                ' element sequence the receiver gets.
                Return Me.codCredenciadoField
            End Get
            Set
                ' The field is written first and notification follows, so a handler that reads
                ' codCredenciado sees the new value.
                Me.codCredenciadoField = value
                ' The event fires on every assignment, even when the value is unchanged. It also
                ' fires while XmlSerializer fills the object through this setter during
                ' deserialization.
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrUsuarioAtu() As Integer
            Get
                Return Me.ctrUsuarioAtuField
            End Get
            Set
                Me.ctrUsuarioAtuField = value
                Me.RaisePropertyChanged("ctrUsuarioAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuarioAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuarioAtuFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification under the name
                ' ctrUsuarioAtuSpecified. Assigning ctrUsuarioAtu never touches this flag, so the
                ' two properties change independently.
                Me.ctrUsuarioAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuarioAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthVencimento() As Date
            Get
                Return Me.dthVencimentoField
            End Get
            Set
                ' Assigning dthVencimento does not make it serializable by itself. While
                ' dthVencimentoSpecified is still False, the element is dropped and the receiver
                ' sees no date.
                Me.dthVencimentoField = value
                Me.RaisePropertyChanged("dthVencimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthVencimentoSpecified() As Boolean
            Get
                Return Me.dthVencimentoFieldSpecified
            End Get
            Set
                ' When XmlSerializer reads a dthVencimento element it sets this flag True. After
                ' deserialization the flag therefore tells whether the sender supplied the date or
                ' the field merely holds Date.MinValue.
                Me.dthVencimentoFieldSpecified = value
                Me.RaisePropertyChanged("dthVencimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroCnpjDestinatario() As String
            Get
                Return Me.nroCnpjDestinatarioField
            End Get
            Set
                Me.nroCnpjDestinatarioField = value
                Me.RaisePropertyChanged("nroCnpjDestinatario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntLiberacaoManual() As Long
            Get
                Return Me.nroIntLiberacaoManualField
            End Get
            Set
                Me.nroIntLiberacaoManualField = value
                Me.RaisePropertyChanged("nroIntLiberacaoManual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntLiberacaoManualSpecified() As Boolean
            Get
                Return Me.nroIntLiberacaoManualFieldSpecified
            End Get
            Set
                Me.nroIntLiberacaoManualFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLiberacaoManualSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntNotaFiscal() As Long
            Get
                Return Me.nroIntNotaFiscalField
            End Get
            Set
                ' nroIntNotaFiscal is written at Order 5 only if nroIntNotaFiscalSpecified is
                ' True. Otherwise its default 0 never reaches the message.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntPeca() As Integer
            Get
                Return Me.nroIntPecaField
            End Get
            Set
                Me.nroIntPecaField = value
                Me.RaisePropertyChanged("nroIntPeca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPecaSpecified() As Boolean
            Get
                Return Me.nroIntPecaFieldSpecified
            End Get
            Set
                ' Reading a nroIntPeca element sets this flag True through the setter, which
                ' raises a second notification after the one for nroIntPeca itself.
                Me.nroIntPecaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPecaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntTipoLiberacao() As Long
            Get
                Return Me.nroIntTipoLiberacaoField
            End Get
            Set
                Me.nroIntTipoLiberacaoField = value
                Me.RaisePropertyChanged("nroIntTipoLiberacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoLiberacaoSpecified() As Boolean
            Get
                Return Me.nroIntTipoLiberacaoFieldSpecified
            End Get
            Set
                Me.nroIntTipoLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoLiberacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tipoPermissao() As String
            Get
                Return Me.tipoPermissaoField
            End Get
            Set
                ' tipoPermissao sits at Order 8, between nroIntTipoLiberacao and tpSituacao. In
                ' liberacaoManualED the Order 8 slot holds tpSituacao, so positions do not line up
                ' between the two classes.
                Me.tipoPermissaoField = value
                Me.RaisePropertyChanged("tipoPermissao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property txtMotivo() As String
            Get
                Return Me.txtMotivoField
            End Get
            Set
                Me.txtMotivoField = value
                Me.RaisePropertyChanged("txtMotivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtMotivoExclusao() As String
            Get
                Return Me.txtMotivoExclusaoField
            End Get
            Set
                Me.txtMotivoExclusaoField = value
                Me.RaisePropertyChanged("txtMotivoExclusao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property txtNotaFiscal() As String
            Get
                Return Me.txtNotaFiscalField
            End Get
            Set
                ' txtNotaFiscal is a reference type without a flag. It is omitted only when
                ' Nothing and is otherwise written as given, next to the separate numeric
                ' nroIntNotaFiscal.
                Me.txtNotaFiscalField = value
                Me.RaisePropertyChanged("txtNotaFiscal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property txtObjetoLiberacao() As String
            Get
                Return Me.txtObjetoLiberacaoField
            End Get
            Set
                Me.txtObjetoLiberacaoField = value
                Me.RaisePropertyChanged("txtObjetoLiberacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property txtPlaca() As String
            Get
                Return Me.txtPlacaField
            End Get
            Set
                ' Final setter in the sequence. Any new element added after it needs Order 15 or
                ' higher to keep the existing positions intact.
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared by this class itself to satisfy INotifyPropertyChanged. XmlSerializer writes
        ''' only public properties and fields, so attached handlers never appear in the XML.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise the same event for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed. A
            ' new PropertyChangedEventArgs is allocated on every call.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.example/")>  _
    Partial Public Class extratoSupervisaoTecnicaVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' dataExtrato is a Date with a Specified pair. An extract read without a dataExtrato
        ''' element leaves Date.MinValue here and the flag False.
        ''' </summary>
        Private dataExtratoField As Date
        
        Private dataExtratoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Array of report entries. XmlElement on an array makes each entry a repeated sibling
        ''' relatorio element with no wrapper. IsNullable True writes a Nothing entry as an empty
        ''' element marked xsi:nil instead of skipping it, which keeps positions. For example, {"a",
        ''' Nothing, "b"} becomes three relatorio elements, the middle one nil.
        ''' </summary>
        Private relatorioField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dataExtrato() As Date
            Get
                Return Me.dataExtratoField
            End Get
            Set
                Me.dataExtratoField = value
                Me.RaisePropertyChanged("dataExtrato")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataExtratoSpecified() As Boolean
            Get
                Return Me.dataExtratoFieldSpecified
            End Get
            Set
                Me.dataExtratoFieldSpecified = value
                Me.RaisePropertyChanged("dataExtratoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("relatorio", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property relatorio() As String()
            Get
                ' Returns the stored array itself. Changing its elements through this reference
                ' alters the object without raising PropertyChanged; only assigning a whole array
                ' notifies.
                Return Me.relatorioField
            End Get
            Set
                ' Assigning Nothing means no relatorio elements at all are written on
                ' serialization.
                Me.relatorioField = value
                Me.RaisePropertyChanged("relatorio")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.example/")>  _
    Partial Public Class extratoSupervisaoTecnicaPesqVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both search members here are plain strings with no Specified flags, so each element is
        ''' omitted only when its value is Nothing.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' dataSupervisao is a String rather than a Date. The serializer passes the text unchanged
        ''' without validating or reformatting it, so the caller decides its format.
        ''' </summary>
        Private dataSupervisaoField As String
        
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
        Public Property dataSupervisao() As String
            Get
                Return Me.dataSupervisaoField
            End Get
            Set
                ' Notification follows the store, the same as in the other classes, so a handler
                ' sees the updated dataSupervisao.
                Me.dataSupervisaoField = value
                Me.RaisePropertyChanged("dataSupervisao")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event, so a handler must subscribe per instance and per
        ''' type.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.example")>  _
    Partial Public Class objetoLiberacaoED
        Inherits appED
        
        ''' <summary>
        ''' nroIntObjetoLib follows the value-plus-flag rule. Unless nroIntObjetoLibSpecified is
        ''' True, the Long is not written, even when it is non-zero.
        ''' </summary>
        Private nroIntObjetoLibField As Long
        
        Private nroIntObjetoLibFieldSpecified As Boolean
        
        ''' <summary>
        ''' tpSituacao and txtObjetoLiberacao are strings at Order 1 and 2. They are emitted
        ''' whenever they are not Nothing, regardless of nroIntObjetoLibSpecified.
        ''' </summary>
        Private tpSituacaoField As String
        
        Private txtObjetoLiberacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nroIntObjetoLib() As Long
            Get
                Return Me.nroIntObjetoLibField
            End Get
            Set
                Me.nroIntObjetoLibField = value
                ' Raises the notification with the exact property name. A renamed property must
                ' change this literal too, or listeners bound by name stop updating.
                Me.RaisePropertyChanged("nroIntObjetoLib")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntObjetoLibSpecified() As Boolean
            Get
                Return Me.nroIntObjetoLibFieldSpecified
            End Get
            Set
                ' Deserializing a nroIntObjetoLib element sets this True, which lets callers tell
                ' a received 0 from an absent value.
                Me.nroIntObjetoLibFieldSpecified = value
                Me.RaisePropertyChanged("nroIntObjetoLibSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property txtObjetoLiberacao() As String
            Get
                Return Me.txtObjetoLiberacaoField
            End Get
            Set
                ' txtObjetoLiberacao is the last element of this class, at Order 2.
                Me.txtObjetoLiberacaoField = value
                Me.RaisePropertyChanged("txtObjetoLiberacao")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.example")>  _
    Partial Public Class liberacaoManualED
        Inherits appED
        
        ''' <summary>
        ''' Mirrors liberacaoManualVO with different element positions. A mapper must convert
        ''' nroCnpjDestinatario from String to Long, fill listaPlaca, and drop the VO-only fields.
        ''' </summary>
        Private codCredenciadoField As String
        
        Private dthVencimentoField As Date
        
        Private dthVencimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' listaPlaca follows the same repeated-element rule as relatorio. Each entry becomes its
        ''' own listaPlaca element, and Nothing entries are written as nil elements at their
        ''' position.
        ''' </summary>
        Private listaPlacaField() As String
        
        ''' <summary>
        ''' Long form of nroCnpjDestinatario. Its unset value 0 is indistinguishable from a real 0
        ''' except through nroCnpjDestinatarioFieldSpecified.
        ''' </summary>
        Private nroCnpjDestinatarioField As Long
        
        Private nroCnpjDestinatarioFieldSpecified As Boolean
        
        Private nroIntLiberacaoManualField As Long
        
        Private nroIntLiberacaoManualFieldSpecified As Boolean
        
        Private nroIntNotaFiscalField As Long
        
        Private nroIntNotaFiscalFieldSpecified As Boolean
        
        Private nroIntPecaField As Integer
        
        Private nroIntPecaFieldSpecified As Boolean
        
        Private nroIntTipoLiberacaoField As Long
        
        Private nroIntTipoLiberacaoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtMotivoField As String
        
        Private txtMotivoExclusaoField As String
        
        Private txtPlacaField As String
        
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
        Public Property dthVencimento() As Date
            Get
                Return Me.dthVencimentoField
            End Get
            Set
                Me.dthVencimentoField = value
                Me.RaisePropertyChanged("dthVencimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthVencimentoSpecified() As Boolean
            Get
                Return Me.dthVencimentoFieldSpecified
            End Get
            Set
                Me.dthVencimentoFieldSpecified = value
                Me.RaisePropertyChanged("dthVencimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaPlaca", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property listaPlaca() As String()
            Get
                ' Hands out the stored array, so edits to its entries bypass PropertyChanged and
                ' alter what is serialized later.
                Return Me.listaPlacaField
            End Get
            Set
                Me.listaPlacaField = value
                Me.RaisePropertyChanged("listaPlaca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroCnpjDestinatario() As Long
            Get
                Return Me.nroCnpjDestinatarioField
            End Get
            Set
                ' An unset value is 0, and the element is written only when
                ' nroCnpjDestinatarioSpecified is True. A 0 can still be sent deliberately by
                ' setting the flag.
                Me.nroCnpjDestinatarioField = value
                Me.RaisePropertyChanged("nroCnpjDestinatario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCnpjDestinatarioSpecified() As Boolean
            Get
                Return Me.nroCnpjDestinatarioFieldSpecified
            End Get
            Set
                ' The flag and the value raise separate notifications. Code that sets both sees
                ' two events, one per property.
                Me.nroCnpjDestinatarioFieldSpecified = value
                Me.RaisePropertyChanged("nroCnpjDestinatarioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntLiberacaoManual() As Long
            Get
                Return Me.nroIntLiberacaoManualField
            End Get
            Set
                Me.nroIntLiberacaoManualField = value
                Me.RaisePropertyChanged("nroIntLiberacaoManual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntLiberacaoManualSpecified() As Boolean
            Get
                Return Me.nroIntLiberacaoManualFieldSpecified
            End Get
            Set
                Me.nroIntLiberacaoManualFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLiberacaoManualSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntNotaFiscal() As Long
            Get
                Return Me.nroIntNotaFiscalField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntPeca() As Integer
            Get
                Return Me.nroIntPecaField
            End Get
            Set
                ' Integer, the same as in liberacaoManualVO, so values copied between the two
                ' classes keep the same range.
                Me.nroIntPecaField = value
                Me.RaisePropertyChanged("nroIntPeca")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntTipoLiberacao() As Long
            Get
                Return Me.nroIntTipoLiberacaoField
            End Get
            Set
                Me.nroIntTipoLiberacaoField = value
                Me.RaisePropertyChanged("nroIntTipoLiberacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoLiberacaoSpecified() As Boolean
            Get
                Return Me.nroIntTipoLiberacaoFieldSpecified
            End Get
            Set
                ' Without this flag set to True, nroIntTipoLiberacao is left out of the message
                ' even when it holds a non-zero Long.
                Me.nroIntTipoLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoLiberacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' tpSituacao occupies Order 8 here but Order 9 in liberacaoManualVO, so the two
                ' messages list it at different positions.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property txtMotivo() As String
            Get
                Return Me.txtMotivoField
            End Get
            Set
                Me.txtMotivoField = value
                Me.RaisePropertyChanged("txtMotivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property txtMotivoExclusao() As String
            Get
                Return Me.txtMotivoExclusaoField
            End Get
            Set
                ' txtMotivoExclusao is written at Order 10 when not Nothing. No check ties it to
                ' tpSituacao or txtMotivo.
                Me.txtMotivoExclusaoField = value
                Me.RaisePropertyChanged("txtMotivoExclusao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtPlaca() As String
            Get
                Return Me.txtPlacaField
            End Get
            Set
                ' txtPlaca is the last element, at Order 11. listaPlaca appears earlier, at Order
                ' 2, because the serializer follows Order values rather than declaration order.
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
    End Class
End Namespace
