Option Strict Off
Option Explicit On

Namespace VeiVeiculoWS
    ''' <summary>
    ''' consultaAnoPorMarcaResponse wraps one veiculoPesqArq3ED in a return element. That class
    ''' inherits veiculoArq3ED, so the element carries the 23 veiculoArq3ED elements first, then the
    ''' six veiculoPesqArq3ED elements, including its own lista array of veiculoArq3ED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaAnoPorMarcaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private returnField As veiculoPesqArq3ED
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoPesqArq3ED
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
            ' The hidden PropertyChangedEvent field is read once, so the delegate that is tested
            ' is the same one that is invoked, even if a handler detaches concurrently.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    ''' <summary>
    ''' controlePropriedades holds the Dth, NroIp and Usu pairs also found in teltalixED, without
    ''' the Alt and Ope members. Here ctrUsuAtu and ctrUsuInc are Long, while teltalixED declares
    ''' them Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class controlePropriedades
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' When a message lacks ctrDthAtu, ctrDthAtuSpecified stays False and ctrDthAtu keeps the
        ''' Date default. Readers should check the flag before trusting the date.
        ''' </summary>
        Private ctrDthAtuField As Date
        Private ctrDthAtuFieldSpecified As Boolean
        Private ctrDthIncField As Date
        Private ctrDthIncFieldSpecified As Boolean
        ''' <summary>
        ''' The two IP strings are written whenever they are not Nothing; there is no flag to
        ''' suppress a non-Nothing value.
        ''' </summary>
        Private ctrNroIpAtuField As String
        Private ctrNroIpIncField As String
        Private ctrUsuAtuField As Long
        Private ctrUsuAtuFieldSpecified As Boolean
        Private ctrUsuIncField As Long
        Private ctrUsuIncFieldSpecified As Boolean
        ''' <summary>
        ''' Order 0 to 5 fixes the sequence of the six elements; any added element needs an Order as
        ''' well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' The setter raises PropertyChanged but leaves ctrDthAtuSpecified untouched, so
                ' the date is still omitted until the flag is set to True.
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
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
        ''' <summary>
        ''' Because this is Long, a value such as 3000000000 fits here but overflows when converted
        ''' into the Integer ctrUsuAtu of teltalixED. Copying between the two classes needs a range
        ''' check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        ''' <summary>
        ''' ctrUsuAtuSpecified is matched to ctrUsuAtu only by name; renaming either property breaks
        ''' the Specified pairing without any compile error.
        ''' </summary>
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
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
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    ''' <summary>
    ''' This teltalixED has the same members as ScaAutenticacaoWS.teltalixED but is a separate class
    ''' with a different XML namespace, so an instance of one cannot be passed where the other is
    ''' expected. The XmlInclude attributes register restricoesED and restricoesArq3ED as subclasses
    ''' that may appear where teltalixED is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(restricoesED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(restricoesArq3ED))>  _
    Public Class teltalixED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' As in controlePropriedades, every value-type field that has a ...FieldSpecified
        ''' companion reaches the XML only while that companion is True.
        ''' </summary>
        Private ctrDthAltField As Date
        Private ctrDthAltFieldSpecified As Boolean
        Private ctrDthAtuField As Date
        Private ctrDthAtuFieldSpecified As Boolean
        Private ctrDthIncField As Date
        Private ctrDthIncFieldSpecified As Boolean
        ''' <summary>
        ''' The three IP strings have no Specified companion; a Nothing string is left out and any
        ''' other string is written.
        ''' </summary>
        Private ctrNroIpAltField As String
        Private ctrNroIpAtuField As String
        Private ctrNroIpIncField As String
        Private ctrOpeAltField As Integer
        Private ctrOpeAltFieldSpecified As Boolean
        Private ctrOpeIncField As Integer
        Private ctrOpeIncFieldSpecified As Boolean
        ''' <summary>
        ''' ctrUsuAtu and ctrUsuInc are Integer here but Long in controlePropriedades, so values
        ''' above 2147483647 cannot be carried by this class.
        ''' </summary>
        Private ctrUsuAtuField As Integer
        Private ctrUsuAtuFieldSpecified As Boolean
        Private ctrUsuIncField As Integer
        Private ctrUsuIncFieldSpecified As Boolean
        ''' <summary>
        ''' indMaxLinhas and operacao have no Specified flag and are written in every message, as
        ''' False and 0 when never assigned.
        ''' </summary>
        Private indMaxLinhasField As Boolean
        ''' <summary>
        ''' listaField is an Object array; only classes the serializer knows through XmlInclude or
        ''' the element type can be written into it without an error.
        ''' </summary>
        Private listaField() As Object
        Private nroRequisicaoField As Long
        Private nroRequisicaoFieldSpecified As Boolean
        Private operacaoField As UShort
        Private sessionEDField As sessionED
        ''' <summary>
        ''' Order 0 to 14 gives the element sequence used for both writing and reading; adding an
        ''' element without an Order makes XmlSerializer reject the class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAlt() As Date
            Get
                Return Me.ctrDthAltField
            End Get
            Set
                ' Example: assigning ctrDthAlt while ctrDthAltSpecified is False fires
                ' PropertyChanged("ctrDthAlt") once, yet the written XML contains no ctrDthAlt
                ' element.
                Me.ctrDthAltField = value
                Me.RaisePropertyChanged("ctrDthAlt")
            End Set
        End Property
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML; it only steers whether ctrDthAlt is written and
        ''' records whether it was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAltSpecified() As Boolean
            Get
                Return Me.ctrDthAltFieldSpecified
            End Get
            Set
                Me.ctrDthAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAltSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpAlt() As String
            Get
                Return Me.ctrNroIpAltField
            End Get
            Set
                Me.ctrNroIpAltField = value
                Me.RaisePropertyChanged("ctrNroIpAlt")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        ''' <summary>
        ''' Worked case: ctrOpeAlt = 7 with ctrOpeAltSpecified = True writes a ctrOpeAlt element
        ''' with value 7. The same value with the flag False writes nothing, and a reader then sees
        ''' 0 and False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrOpeAlt() As Integer
            Get
                Return Me.ctrOpeAltField
            End Get
            Set
                Me.ctrOpeAltField = value
                Me.RaisePropertyChanged("ctrOpeAlt")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeAltSpecified() As Boolean
            Get
                Return Me.ctrOpeAltFieldSpecified
            End Get
            Set
                Me.ctrOpeAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeAltSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrOpeInc() As Integer
            Get
                Return Me.ctrOpeIncField
            End Get
            Set
                Me.ctrOpeIncField = value
                Me.RaisePropertyChanged("ctrOpeInc")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeIncSpecified() As Boolean
            Get
                Return Me.ctrOpeIncFieldSpecified
            End Get
            Set
                Me.ctrOpeIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeIncSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrUsuAtu() As Integer
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property ctrUsuInc() As Integer
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indMaxLinhas() As Boolean
            Get
                Return Me.indMaxLinhasField
            End Get
            Set
                Me.indMaxLinhasField = value
                Me.RaisePropertyChanged("indMaxLinhas")
            End Set
        End Property
        ''' <summary>
        ''' Each lista item becomes a sibling lista element, and a Nothing item is written as
        ''' xsi:nil so positions survive. A Nothing array and an empty array both produce no lista
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property lista() As Object()
            Get
                Return Me.listaField
            End Get
            Set
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        ''' <summary>
        ''' nroRequisicao is Long and is written only when nroRequisicaoSpecified is True, so a 0
        ''' that must be sent needs the flag set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroRequisicao() As Long
            Get
                Return Me.nroRequisicaoField
            End Get
            Set
                Me.nroRequisicaoField = value
                Me.RaisePropertyChanged("nroRequisicao")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequisicaoSpecified() As Boolean
            Get
                Return Me.nroRequisicaoFieldSpecified
            End Get
            Set
                Me.nroRequisicaoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequisicaoSpecified")
            End Set
        End Property
        ''' <summary>
        ''' operacao is a UShort limited to 0 to 65535; a message value outside that range makes
        ''' deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property operacao() As UShort
            Get
                Return Me.operacaoField
            End Get
            Set
                Me.operacaoField = value
                Me.RaisePropertyChanged("operacao")
            End Set
        End Property
        ''' <summary>
        ''' sessionED is the last element, Order 14, and is omitted entirely when the property is
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property sessionED() As sessionED
            Get
                Return Me.sessionEDField
            End Get
            Set
                Me.sessionEDField = value
                Me.RaisePropertyChanged("sessionED")
            End Set
        End Property
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' Same pattern as in controlePropriedades: the event field is copied into a local so the
        ''' Nothing test and the invocation use one delegate.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    ''' <summary>
    ''' veiculoArq3ED carries 23 elements, Order 0 to 22, each setter raising PropertyChanged under
    ''' its own property name. The XmlInclude lets a veiculoPesqArq3ED appear wherever a
    ''' veiculoArq3ED is declared, such as inside the lista of veiculoPesqArq3ED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(veiculoPesqArq3ED))>  _
    Public Class veiculoArq3ED
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' The Short fields anoFabricacao, anoModelo, codSituacao and tipo hold -32768 to 32767.
        ''' Each is written only while its Specified companion is True.
        ''' </summary>
        Private anoFabricacaoField As Short
        Private anoFabricacaoFieldSpecified As Boolean
        Private anoModeloField As Short
        Private anoModeloFieldSpecified As Boolean
        ''' <summary>
        ''' String fields such as chassi, placa and ufPlaca have no Specified companion; each is
        ''' omitted when Nothing and written otherwise.
        ''' </summary>
        Private chassiField As String
        Private codMarcaField As Integer
        Private codMarcaFieldSpecified As Boolean
        Private codSituacaoField As Short
        Private codSituacaoFieldSpecified As Boolean
        ''' <summary>
        ''' controleField and controlePropriedadesField have the same type but are separate elements
        ''' holding separate references. Setting one leaves the other Nothing unless it is assigned
        ''' too.
        ''' </summary>
        Private controleField As controlePropriedades
        Private controlePropriedadesField As controlePropriedades
        ''' <summary>
        ''' dadosSessaoField holds a sessionED that is written as the dadosSessao element, distinct
        ''' from the sessionED element used by teltalixED.
        ''' </summary>
        Private dadosSessaoField As sessionED
        Private descCombustivelField As String
        Private descCorField As String
        Private descMarcaField As String
        Private descSituacaoField As String
        ''' <summary>
        ''' listaPessoasPosseField is an array of proprietarioArq3ED, written as repeated
        ''' listaPessoasPosse elements.
        ''' </summary>
        Private listaPessoasPosseField() As proprietarioArq3ED
        Private motorField As String
        Private msgAvisoField As String
        Private nroAcessoField As String
        Private placaField As String
        ''' <summary>
        ''' pointerField is a Long with its own Specified flag, so a pointer of 0 is sent only if
        ''' pointerSpecified is True.
        ''' </summary>
        Private pointerField As Long
        Private pointerFieldSpecified As Boolean
        Private quantidadeVeiculoField As Integer
        Private quantidadeVeiculoFieldSpecified As Boolean
        ''' <summary>
        ''' renavam (Integer) and renavam2 (Long) are independent elements, each with its own flag.
        ''' A number such as 10000000000 fits only renavam2, and setting one leaves the other and
        ''' its flag unchanged.
        ''' </summary>
        Private renavamField As Integer
        Private renavamFieldSpecified As Boolean
        Private renavam2Field As Long
        Private renavam2FieldSpecified As Boolean
        Private tipoField As Short
        Private tipoFieldSpecified As Boolean
        Private ufPlacaField As String
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoFabricacao() As Short
            Get
                Return Me.anoFabricacaoField
            End Get
            Set
                ' Setting anoFabricacao does not set anoFabricacaoSpecified; both are needed for
                ' the year to appear in the XML.
                Me.anoFabricacaoField = value
                Me.RaisePropertyChanged("anoFabricacao")
            End Set
        End Property
        ''' <summary>
        ''' The Specified flag is tied to anoFabricacao only by its name; XmlIgnore keeps it from
        ''' becoming an element itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoSpecified() As Boolean
            Get
                Return Me.anoFabricacaoFieldSpecified
            End Get
            Set
                Me.anoFabricacaoFieldSpecified = value
                Me.RaisePropertyChanged("anoFabricacaoSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anoModelo() As Short
            Get
                Return Me.anoModeloField
            End Get
            Set
                Me.anoModeloField = value
                Me.RaisePropertyChanged("anoModelo")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloSpecified() As Boolean
            Get
                Return Me.anoModeloFieldSpecified
            End Get
            Set
                Me.anoModeloFieldSpecified = value
                Me.RaisePropertyChanged("anoModeloSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
                Me.RaisePropertyChanged("chassi")
            End Set
        End Property
        ''' <summary>
        ''' codMarca is Integer, while listaMarca in veiculoPesqArq3ED holds Nullable(Of Integer)
        ''' values of the same width.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codMarca() As Integer
            Get
                Return Me.codMarcaField
            End Get
            Set
                Me.codMarcaField = value
                Me.RaisePropertyChanged("codMarca")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMarcaSpecified() As Boolean
            Get
                Return Me.codMarcaFieldSpecified
            End Get
            Set
                Me.codMarcaFieldSpecified = value
                Me.RaisePropertyChanged("codMarcaSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codSituacao() As Short
            Get
                Return Me.codSituacaoField
            End Get
            Set
                Me.codSituacaoField = value
                Me.RaisePropertyChanged("codSituacao")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set
                Me.codSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoSpecified")
            End Set
        End Property
        ''' <summary>
        ''' controle is element 5 and controlePropriedades element 6; both are omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property controle() As controlePropriedades
            Get
                Return Me.controleField
            End Get
            Set
                Me.controleField = value
                Me.RaisePropertyChanged("controle")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        ''' <summary>
        ''' dadosSessao is element 7 and is left out when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property descCombustivel() As String
            Get
                Return Me.descCombustivelField
            End Get
            Set
                Me.descCombustivelField = value
                Me.RaisePropertyChanged("descCombustivel")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property descCor() As String
            Get
                Return Me.descCorField
            End Get
            Set
                Me.descCorField = value
                Me.RaisePropertyChanged("descCor")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property descMarca() As String
            Get
                Return Me.descMarcaField
            End Get
            Set
                Me.descMarcaField = value
                Me.RaisePropertyChanged("descMarca")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property descSituacao() As String
            Get
                Return Me.descSituacaoField
            End Get
            Set
                Me.descSituacaoField = value
                Me.RaisePropertyChanged("descSituacao")
            End Set
        End Property
        ''' <summary>
        ''' Each listaPessoasPosse item is a sibling element, and a Nothing item is written as
        ''' xsi:nil. For example, {p, Nothing} gives two elements, the second one nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaPessoasPosse", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=12)>  _
        Public Property listaPessoasPosse() As proprietarioArq3ED()
            Get
                Return Me.listaPessoasPosseField
            End Get
            Set
                Me.listaPessoasPosseField = value
                Me.RaisePropertyChanged("listaPessoasPosse")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property motor() As String
            Get
                Return Me.motorField
            End Get
            Set
                Me.motorField = value
                Me.RaisePropertyChanged("motor")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property msgAviso() As String
            Get
                Return Me.msgAvisoField
            End Get
            Set
                Me.msgAvisoField = value
                Me.RaisePropertyChanged("msgAviso")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroAcesso() As String
            Get
                Return Me.nroAcessoField
            End Get
            Set
                Me.nroAcessoField = value
                Me.RaisePropertyChanged("nroAcesso")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        ''' <summary>
        ''' pointer and pointerSpecified together decide whether element 17 is written; a reader
        ''' sees pointerSpecified False when the element is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property pointer() As Long
            Get
                Return Me.pointerField
            End Get
            Set
                Me.pointerField = value
                Me.RaisePropertyChanged("pointer")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pointerSpecified() As Boolean
            Get
                Return Me.pointerFieldSpecified
            End Get
            Set
                Me.pointerFieldSpecified = value
                Me.RaisePropertyChanged("pointerSpecified")
            End Set
        End Property
        ''' <summary>
        ''' quantidadeVeiculo is an Integer with a flag, so a count of 0 is distinguishable from no
        ''' count only through quantidadeVeiculoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property quantidadeVeiculo() As Integer
            Get
                Return Me.quantidadeVeiculoField
            End Get
            Set
                Me.quantidadeVeiculoField = value
                Me.RaisePropertyChanged("quantidadeVeiculo")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantidadeVeiculoSpecified() As Boolean
            Get
                Return Me.quantidadeVeiculoFieldSpecified
            End Get
            Set
                Me.quantidadeVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("quantidadeVeiculoSpecified")
            End Set
        End Property
        ''' <summary>
        ''' renavam is Integer, so it cannot hold values above 2147483647; those must go in
        ''' renavam2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property renavam() As Integer
            Get
                Return Me.renavamField
            End Get
            Set
                Me.renavamField = value
                Me.RaisePropertyChanged("renavam")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property renavamSpecified() As Boolean
            Get
                Return Me.renavamFieldSpecified
            End Get
            Set
                Me.renavamFieldSpecified = value
                Me.RaisePropertyChanged("renavamSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property renavam2() As Long
            Get
                Return Me.renavam2Field
            End Get
            Set
                Me.renavam2Field = value
                Me.RaisePropertyChanged("renavam2")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property renavam2Specified() As Boolean
            Get
                Return Me.renavam2FieldSpecified
            End Get
            Set
                Me.renavam2FieldSpecified = value
                Me.RaisePropertyChanged("renavam2Specified")
            End Set
        End Property
        ''' <summary>
        ''' tipo is a Short, written only when tipoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property tipo() As Short
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
                Me.RaisePropertyChanged("tipo")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoSpecified() As Boolean
            Get
                Return Me.tipoFieldSpecified
            End Get
            Set
                Me.tipoFieldSpecified = value
                Me.RaisePropertyChanged("tipoSpecified")
            End Set
        End Property
        ''' <summary>
        ''' ufPlaca is the last element, Order 22, and is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property ufPlaca() As String
            Get
                Return Me.ufPlacaField
            End Get
            Set
                Me.ufPlacaField = value
                Me.RaisePropertyChanged("ufPlaca")
            End Set
        End Property
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' RaisePropertyChanged is Protected, so veiculoPesqArq3ED's setters reuse it and notify
        ''' through this same PropertyChanged event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied once so the Nothing check and the call cannot see different
            ' handler lists.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    ''' <summary>
    ''' veiculoPesqArq3ED adds six elements whose Order restarts at 0, because Order is counted per
    ''' declaring class. The serializer writes the 23 inherited elements first and then these six.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class veiculoPesqArq3ED
        Inherits veiculoArq3ED
        ''' <summary>
        ''' baseEstadual has three outcomes on the wire. With the flag True it is written as true or
        ''' false; with the flag False the element is absent and a reader gets False with
        ''' baseEstadualSpecified False.
        ''' </summary>
        Private baseEstadualField As Boolean
        Private baseEstadualFieldSpecified As Boolean
        ''' <summary>
        ''' cpfPessoaPosse has no Specified flag; it is written whenever it is not Nothing.
        ''' </summary>
        Private cpfPessoaPosseField As String
        Private criterioConsultaField As Short
        Private criterioConsultaFieldSpecified As Boolean
        ''' <summary>
        ''' listaField items are veiculoArq3ED. Through that class's XmlInclude, an item may itself
        ''' be a veiculoPesqArq3ED with its own lista, so the structure can nest.
        ''' </summary>
        Private listaField() As veiculoArq3ED
        ''' <summary>
        ''' listaMarcaField holds Nullable(Of Integer) so individual entries can be missing. For
        ''' example, {1, Nothing, 3} writes three listaMarca elements, the middle one marked
        ''' xsi:nil.
        ''' </summary>
        Private listaMarcaField() As System.Nullable(Of Integer)
        Private propListaEDField As propListaED
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property baseEstadual() As Boolean
            Get
                Return Me.baseEstadualField
            End Get
            Set
                ' The derived setters call the inherited RaisePropertyChanged, so listeners
                ' attached to the base event also see changes to these six properties.
                Me.baseEstadualField = value
                Me.RaisePropertyChanged("baseEstadual")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseEstadualSpecified() As Boolean
            Get
                Return Me.baseEstadualFieldSpecified
            End Get
            Set
                Me.baseEstadualFieldSpecified = value
                Me.RaisePropertyChanged("baseEstadualSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cpfPessoaPosse() As String
            Get
                Return Me.cpfPessoaPosseField
            End Get
            Set
                Me.cpfPessoaPosseField = value
                Me.RaisePropertyChanged("cpfPessoaPosse")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property criterioConsulta() As Short
            Get
                Return Me.criterioConsultaField
            End Get
            Set
                Me.criterioConsultaField = value
                Me.RaisePropertyChanged("criterioConsulta")
            End Set
        End Property
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property criterioConsultaSpecified() As Boolean
            Get
                Return Me.criterioConsultaFieldSpecified
            End Get
            Set
                Me.criterioConsultaFieldSpecified = value
                Me.RaisePropertyChanged("criterioConsultaSpecified")
            End Set
        End Property
        ''' <summary>
        ''' lista is written unwrapped, one lista element per item. A Nothing array and an empty
        ''' array both write none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=3)>  _
        Public Property lista() As veiculoArq3ED()
            Get
                Return Me.listaField
            End Get
            Set
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        ''' <summary>
        ''' Reading listaMarca turns each xsi:nil element back into a Nothing entry, so the array
        ''' length matches the number of elements read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaMarca", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=4)>  _
        Public Property listaMarca() As System.Nullable(Of Integer)()
            Get
                Return Me.listaMarcaField
            End Get
            Set
                Me.listaMarcaField = value
                Me.RaisePropertyChanged("listaMarca")
            End Set
        End Property
        ''' <summary>
        ''' propListaED is the last element of veiculoPesqArq3ED, Order 5, and is omitted when
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property propListaED() As propListaED
            Get
                Return Me.propListaEDField
            End Get
            Set
                Me.propListaEDField = value
                Me.RaisePropertyChanged("propListaED")
            End Set
        End Property
    End Class
End Namespace
