' Defines data objects that XmlSerializer turns into XML elements and back for a web service
' exchange: the alteraEstoqueEntradaResponse wrapper, the estoqueEntradaED record it carries, that
' record's linked model, model-year, make, vehicle-type and generic-model objects, and
' controlePropriedadesOrgVer. Each public property maps to one unqualified child element, written
' in the position its Order value sets. Each value-typed property that can be left out has a
' Boolean partner ending in Specified, and the serializer writes or reads the element according to
' that partner. Every setter stores its value and then raises a change notification named after
' the property.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace CdvEstoqueWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Partial Public Class controlePropriedadesOrgVer
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' controlePropriedadesOrgVer is a flat record of seven elements with no base type, so it
        ''' declares its own PropertyChanged event and raiser. Each property reads and writes one
        ''' backing field directly, with no validation or conversion. A Date field starts at
        ''' Date.MinValue and a Long at 0 until a setter or the deserializer assigns them.
        ''' </summary>
        Private ctrDthIncField As Date
        
        ''' <summary>
        ''' Serialization flag for ctrDthInc. A Date can never be Nothing, so this flag is the only
        ''' way to leave the element out: while it is False the serializer writes no ctrDthInc
        ''' element, whatever the date holds. When the element is present in incoming XML, the
        ''' deserializer sets the flag to True.
        ''' </summary>
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields such as this String have no Specified partner, because Nothing
        ''' already means the element is omitted on output.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long fields cannot be Nothing, so omission is tracked by the paired Specified field that
        ''' follows.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 puts this element first in the class's sequence. XmlSerializer rejects a type
        ''' where some serialized members carry Order and others do not, so any property added here
        ''' must get an Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                ' The setter stores the field before raising the event, so a handler that reads
                ' ctrDthInc back sees the new value. The event fires on every assignment, even
                ' when the value is the same as before.
                Me.ctrDthIncField = value
                ' Assigning ctrDthInc does not set ctrDthIncSpecified. A caller that sets only the
                ' date gets no ctrDthInc element in the output until the flag is also made True.
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag from becoming an element of its own. The serializer still finds
        ''' it by its name, the property name followed by Specified, and uses it to decide whether
        ''' to write ctrDthInc.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                ' Worked example: with ctrDthInc set and this flag False, the output has no
                ' ctrDthInc element and the receiver sees the field as absent. Setting the flag
                ' True with the date left at Date.MinValue writes that minimum date instead of
                ' leaving the element out.
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Strings are written in Order 1 through 4 after the date. A Nothing value writes no
        ''' element, while an empty string writes an empty element, so the two reach the receiver
        ''' differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        ''' <summary>
        ''' The two Long properties are written last, in Order 5 and 6. Each needs its Specified
        ''' partner set before it is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' Worked example: ctrUsuAtu = 42 with ctrUsuAtuSpecified False writes nothing. The same
        ''' value with the flag True writes a ctrUsuAtu element holding 42. Reading XML that has no
        ''' ctrUsuAtu element leaves the value at 0 and the flag at False.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag for ctrUsuInc follows the same rule as the other Specified properties. Its
        ''' setter raises its own notification name, so a listener watching ctrUsuInc does not see
        ''' changes to the flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' Public event that makes the class usable as an INotifyPropertyChanged source for data
        ''' binding. Handlers run one after another on the thread that calls the setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that partial parts or subclasses can raise the notification for properties
        ''' they add. A new PropertyChangedEventArgs is built on each call, carrying only the
        ''' property name and no old or new values.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Objects the deserializer has
            ' just built therefore raise events that no one receives. An exception thrown by a
            ' handler propagates out of the setter that triggered it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Partial Public Class alteraEstoqueEntradaResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' alteraEstoqueEntradaResponse has one child, an element named return, which carries the
        ''' estoqueEntradaED that the service sends back. If the XML has no such element, the field
        ''' stays Nothing, so callers must check it before use.
        ''' </summary>
        Private returnField As estoqueEntradaED
        
        ''' <summary>
        ''' The brackets let the VB keyword return serve as the property name. The element name in
        ''' the XML is return, without brackets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As estoqueEntradaED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification uses the plain name return, so a binding to this property must
                ' match that string.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' This response type declares its own event and raiser, because it inherits nothing. The
        ''' entity classes below call RaisePropertyChanged without declaring it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same behavior as the raiser in controlePropriedadesOrgVer: it builds new event args with
        ''' the given name and raises the event only if handlers are attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class estoqueEntradaED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' estoqueEntradaED sits in a different XML type namespace from the response wrapper and
        ''' from modeloAnoED. A change to either namespace breaks matching with the service's
        ''' schema. It inherits from baseOrgCdvED, and XmlSerializer writes the base type's elements
        ''' before this class's own elements, which run from Order 0 to 19.
        ''' </summary>
        Private codCredenciadoField As String
        
        Private codSitPecaEstoqueField As Long
        
        ''' <summary>
        ''' Flag for codSitPecaEstoque. A Long left at 0 with this flag False is sent as absent, not
        ''' as zero.
        ''' </summary>
        Private codSitPecaEstoqueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested objects such as componente are written as child elements that hold their own
        ''' sequence of elements. A Nothing reference writes no element.
        ''' </summary>
        Private componenteField As componenteED
        
        Private dthInclusaoField As Date
        
        Private dthInclusaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' estoqueEntradaOrigem and listaFilhos point to other estoqueEntradaED instances, so one
        ''' record can hold a chain or tree of records. XmlSerializer follows references without
        ''' tracking them, so the object graph must contain no cycle when serialized, such as a
        ''' child whose estoqueEntradaOrigem points back to its parent.
        ''' </summary>
        Private estoqueEntradaOrigemField As estoqueEntradaED
        
        Private indAcopladaField As String
        
        Private indAtualizaPaiField As String
        
        Private indNotaFiscalInativadaField As String
        
        ''' <summary>
        ''' Array of child records. The serializer writes it as repeated sibling listaFilhos
        ''' elements, with no wrapping element around them.
        ''' </summary>
        Private listaFilhosField() As estoqueEntradaED
        
        Private modeloField As modeloED
        
        Private modeloAnoField As modeloAnoED
        
        Private notaFiscalEntradaField As notaFiscalED
        
        Private nroGrupoComponenteField As Long
        
        Private nroGrupoComponenteFieldSpecified As Boolean
        
        Private nroIntEstoqueEntradaField As Long
        
        Private nroIntEstoqueEntradaFieldSpecified As Boolean
        
        ''' <summary>
        ''' qtdInformada and qtdSaida are separate Long elements, each with its own Specified flag.
        ''' Neither setter reads or changes the other field.
        ''' </summary>
        Private qtdInformadaField As Long
        
        Private qtdInformadaFieldSpecified As Boolean
        
        Private qtdSaidaField As Long
        
        Private qtdSaidaFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' tpTelaCadastro is an Integer, not a Long, so incoming XML values outside the 32-bit
        ''' range fail to deserialize.
        ''' </summary>
        Private tpTelaCadastroField As Integer
        
        Private tpTelaCadastroFieldSpecified As Boolean
        
        Private txtObsField As String
        
        Private veiculoField As veiculoED
        
        ''' <summary>
        ''' Order 0 makes codCredenciado the first of this class's own elements, written after
        ''' everything the base type contributes.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codSitPecaEstoque() As Long
            Get
                Return Me.codSitPecaEstoqueField
            End Get
            Set
                Me.codSitPecaEstoqueField = value
                Me.RaisePropertyChanged("codSitPecaEstoque")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSitPecaEstoqueSpecified() As Boolean
            Get
                Return Me.codSitPecaEstoqueFieldSpecified
            End Get
            Set
                Me.codSitPecaEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("codSitPecaEstoqueSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property componente() As componenteED
            Get
                Return Me.componenteField
            End Get
            Set
                Me.componenteField = value
                Me.RaisePropertyChanged("componente")
            End Set
        End Property
        
        ''' <summary>
        ''' dthInclusao follows the Date pattern: it is written only when dthInclusaoSpecified is
        ''' True, and otherwise the receiver gets no element, not Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthInclusao() As Date
            Get
                Return Me.dthInclusaoField
            End Get
            Set
                Me.dthInclusaoField = value
                Me.RaisePropertyChanged("dthInclusao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInclusaoSpecified() As Boolean
            Get
                Return Me.dthInclusaoFieldSpecified
            End Get
            Set
                Me.dthInclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property estoqueEntradaOrigem() As estoqueEntradaED
            Get
                Return Me.estoqueEntradaOrigemField
            End Get
            Set
                Me.estoqueEntradaOrigemField = value
                Me.RaisePropertyChanged("estoqueEntradaOrigem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAcoplada() As String
            Get
                Return Me.indAcopladaField
            End Get
            Set
                Me.indAcopladaField = value
                Me.RaisePropertyChanged("indAcoplada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indAtualizaPai() As String
            Get
                Return Me.indAtualizaPaiField
            End Get
            Set
                Me.indAtualizaPaiField = value
                Me.RaisePropertyChanged("indAtualizaPai")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indNotaFiscalInativada() As String
            Get
                Return Me.indNotaFiscalInativadaField
            End Get
            Set
                Me.indNotaFiscalInativadaField = value
                Me.RaisePropertyChanged("indNotaFiscalInativada")
            End Set
        End Property
        
        ''' <summary>
        ''' Explicit element name plus IsNullable True. Each Nothing entry inside the array is
        ''' written as a listaFilhos element marked nil, so it keeps its position. A Nothing array
        ''' writes no listaFilhos elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property listaFilhos() As estoqueEntradaED()
            Get
                ' The getter returns the stored array itself, so changing its items does not raise
                ' PropertyChanged. Only assigning a new array through the setter does.
                Return Me.listaFilhosField
            End Get
            Set
                ' Worked example: assigning an array of three records, where the middle one is
                ' Nothing, writes three listaFilhos elements, the second of them nil. Reading them
                ' back yields a three-item array with Nothing in the middle.
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property modelo() As modeloED
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
        ''' <summary>
        ''' modeloAno carries its own modelo element, so a record can hold a model both here and
        ''' inside modeloAno. Because references are not tracked, one shared modeloED instance is
        ''' written twice and is read back as two separate objects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property modeloAno() As modeloAnoED
            Get
                Return Me.modeloAnoField
            End Get
            Set
                Me.modeloAnoField = value
                Me.RaisePropertyChanged("modeloAno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property notaFiscalEntrada() As notaFiscalED
            Get
                Return Me.notaFiscalEntradaField
            End Get
            Set
                Me.notaFiscalEntradaField = value
                Me.RaisePropertyChanged("notaFiscalEntrada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroGrupoComponente() As Long
            Get
                Return Me.nroGrupoComponenteField
            End Get
            Set
                Me.nroGrupoComponenteField = value
                Me.RaisePropertyChanged("nroGrupoComponente")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: nroGrupoComponente = 7 with this flag True writes a nroGrupoComponente
        ''' element holding 7. With the flag False, the receiver gets no element even though the
        ''' field holds 7.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroGrupoComponenteSpecified() As Boolean
            Get
                Return Me.nroGrupoComponenteFieldSpecified
            End Get
            Set
                Me.nroGrupoComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroGrupoComponenteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntEstoqueEntrada() As Long
            Get
                Return Me.nroIntEstoqueEntradaField
            End Get
            Set
                Me.nroIntEstoqueEntradaField = value
                Me.RaisePropertyChanged("nroIntEstoqueEntrada")
            End Set
        End Property
        
        ''' <summary>
        ''' The nroIntEstoqueEntrada flag decides whether the record's number is written. A value of
        ''' 0 that should go out as 0 still needs the flag set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueEntradaSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueEntradaFieldSpecified
            End Get
            Set
                Me.nroIntEstoqueEntradaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueEntradaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: after reading XML with a qtdInformada element holding 5, qtdInformada is
        ''' 5 and qtdInformadaSpecified is True. If the element is missing, the value is 0 and the
        ''' flag is False, which lets a caller tell an absent quantity from a zero one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property qtdInformada() As Long
            Get
                Return Me.qtdInformadaField
            End Get
            Set
                Me.qtdInformadaField = value
                Me.RaisePropertyChanged("qtdInformada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdInformadaSpecified() As Boolean
            Get
                Return Me.qtdInformadaFieldSpecified
            End Get
            Set
                Me.qtdInformadaFieldSpecified = value
                Me.RaisePropertyChanged("qtdInformadaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property qtdSaida() As Long
            Get
                Return Me.qtdSaidaField
            End Get
            Set
                Me.qtdSaidaField = value
                Me.RaisePropertyChanged("qtdSaida")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for qtdSaida, independent of the qtdInformada flag, so either quantity can be sent
        ''' without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdSaidaSpecified() As Boolean
            Get
                Return Me.qtdSaidaFieldSpecified
            End Get
            Set
                Me.qtdSaidaFieldSpecified = value
                Me.RaisePropertyChanged("qtdSaidaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 17 places tpTelaCadastro between the tpSituacao string and txtObs. Its flag below
        ''' works like those of the Long properties.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tpTelaCadastro() As Integer
            Get
                Return Me.tpTelaCadastroField
            End Get
            Set
                Me.tpTelaCadastroField = value
                Me.RaisePropertyChanged("tpTelaCadastro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpTelaCadastroSpecified() As Boolean
            Get
                Return Me.tpTelaCadastroFieldSpecified
            End Get
            Set
                Me.tpTelaCadastroFieldSpecified = value
                Me.RaisePropertyChanged("tpTelaCadastroSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        ''' <summary>
        ''' veiculo is the last element, Order 19. A Nothing value writes nothing, so receivers
        ''' cannot tell an unset vehicle from one left out on purpose.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property veiculo() As veiculoED
            Get
                Return Me.veiculoField
            End Get
            Set
                Me.veiculoField = value
                Me.RaisePropertyChanged("veiculo")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class modeloED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' modeloED has elements Order 0 to 6 after its base type's elements. comecaCom is a
        ''' Boolean with no Specified partner, so it is always written, and it goes out as false
        ''' when it was never assigned.
        ''' </summary>
        Private comecaComField As Boolean
        
        ''' <summary>
        ''' The make, generic model and vehicle type are nested objects. A Nothing reference writes
        ''' no element, and the serializer creates a new instance only when the element is present
        ''' in the XML.
        ''' </summary>
        Private marcaEDField As marcaED
        
        Private modeloGenericoEDField As modeloGenericoED
        
        Private nomeModeloField As String
        
        Private nroIntModeloField As Long
        
        Private nroIntModeloFieldSpecified As Boolean
        
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property comecaCom() As Boolean
            Get
                Return Me.comecaComField
            End Get
            Set
                Me.comecaComField = value
                Me.RaisePropertyChanged("comecaCom")
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type marcaED. VB resolves the As clause to the
        ''' type and Me.marcaED to the property, so both uses compile.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property marcaED() As marcaED
            Get
                Return Me.marcaEDField
            End Get
            Set
                Me.marcaEDField = value
                Me.RaisePropertyChanged("marcaED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property modeloGenericoED() As modeloGenericoED
            Get
                Return Me.modeloGenericoEDField
            End Get
            Set
                Me.modeloGenericoEDField = value
                Me.RaisePropertyChanged("modeloGenericoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntModelo is written only when nroIntModeloSpecified is True. A Long 0 with the flag
        ''' False and a missing element look the same to the receiver.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntModelo() As Long
            Get
                Return Me.nroIntModeloField
            End Get
            Set
                Me.nroIntModeloField = value
                Me.RaisePropertyChanged("nroIntModelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloSpecified() As Boolean
            Get
                Return Me.nroIntModeloFieldSpecified
            End Get
            Set
                Me.nroIntModeloFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tipoVeiculoED is nested here and inside marcaED too. As the serializer keeps no
        ''' references, the same instance assigned to both is written twice.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class marcaED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' marcaED has four own elements, Order 0 to 3. Its vehicle type is a full nested
        ''' tipoVeiculoED, not just an identifier.
        ''' </summary>
        Private nomeMarcaField As String
        
        Private nroIntMarcaField As Long
        
        Private nroIntMarcaFieldSpecified As Boolean
        
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set
                Me.nomeMarcaField = value
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntMarca() As Long
            Get
                Return Me.nroIntMarcaField
            End Get
            Set
                Me.nroIntMarcaField = value
                Me.RaisePropertyChanged("nroIntMarca")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag pairs with nroIntMarca in the same way as in the other classes. Setting the
        ''' number alone does not mark it for output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMarcaSpecified() As Boolean
            Get
                Return Me.nroIntMarcaFieldSpecified
            End Get
            Set
                Me.nroIntMarcaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMarcaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class tipoVeiculoED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' tipoVeiculoED carries the codCredenciado, tpSituacao, txtAbreviatura and txtDescricao
        ''' strings plus one Long that has a Specified flag, in Order 0 to 4. Like the other
        ''' entities, it relies on the inherited or partial RaisePropertyChanged.
        ''' </summary>
        Private codCredenciadoField As String
        
        Private codTipoVeiculoField As Long
        
        Private codTipoVeiculoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtAbreviaturaField As String
        
        Private txtDescricaoField As String
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTipoVeiculo() As Long
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property
        
        ''' <summary>
        ''' With codTipoVeiculoSpecified False, codTipoVeiculo is not written even when it holds a
        ''' non-zero value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoVeiculoSpecified() As Boolean
            Get
                Return Me.codTipoVeiculoFieldSpecified
            End Get
            Set
                Me.codTipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property txtAbreviatura() As String
            Get
                Return Me.txtAbreviaturaField
            End Get
            Set
                Me.txtAbreviaturaField = value
                Me.RaisePropertyChanged("txtAbreviatura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property txtDescricao() As String
            Get
                Return Me.txtDescricaoField
            End Get
            Set
                Me.txtDescricaoField = value
                Me.RaisePropertyChanged("txtDescricao")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class modeloGenericoED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' modeloGenericoED has the smallest set of own elements, a name, a Long number with its
        ''' flag, and tpSituacao, after which the base type's elements come first.
        ''' </summary>
        Private nomeModeloGenericoField As String
        
        Private nroIntModeloGenericoField As Long
        
        Private nroIntModeloGenericoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nomeModeloGenerico() As String
            Get
                Return Me.nomeModeloGenericoField
            End Get
            Set
                Me.nomeModeloGenericoField = value
                Me.RaisePropertyChanged("nomeModeloGenerico")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntModeloGenerico() As Long
            Get
                Return Me.nroIntModeloGenericoField
            End Get
            Set
                Me.nroIntModeloGenericoField = value
                Me.RaisePropertyChanged("nroIntModeloGenerico")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloGenericoSpecified() As Boolean
            Get
                Return Me.nroIntModeloGenericoFieldSpecified
            End Get
            Set
                Me.nroIntModeloGenericoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloGenericoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Partial Public Class modeloAnoED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' modeloAnoED uses the same XML type namespace as the response wrapper, not the one used
        ''' by modeloED and its neighbours. Moving it to the other namespace would stop its elements
        ''' matching the schema. ano is a Long with a Specified flag, so a year of 0 and a missing
        ''' year differ only by that flag.
        ''' </summary>
        Private anoField As Long
        
        Private anoFieldSpecified As Boolean
        
        Private codCredenciadoField As String
        
        Private indAvaliacaoField As String
        
        ''' <summary>
        ''' The nested modelo holds no reference back to modeloAnoED, so walking a model-year does
        ''' not loop back to itself.
        ''' </summary>
        Private modeloField As modeloED
        
        Private nroIntModeloAnoField As Long
        
        Private nroIntModeloAnoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Long
            Get
                Return Me.anoField
            End Get
            Set
                Me.anoField = value
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: ano = 0 with anoSpecified True writes an ano element holding 0. With the
        ''' flag False, no ano element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set
                Me.anoFieldSpecified = value
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indAvaliacao() As String
            Get
                Return Me.indAvaliacaoField
            End Get
            Set
                Me.indAvaliacaoField = value
                Me.RaisePropertyChanged("indAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property modelo() As modeloED
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntModeloAno() As Long
            Get
                Return Me.nroIntModeloAnoField
            End Get
            Set
                Me.nroIntModeloAnoField = value
                Me.RaisePropertyChanged("nroIntModeloAno")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag for nroIntModeloAno follows the same output and input rule as every other
        ''' Specified property in these classes.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloAnoSpecified() As Boolean
            Get
                Return Me.nroIntModeloAnoFieldSpecified
            End Get
            Set
                Me.nroIntModeloAnoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloAnoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tpSituacao is the final element, Order 5. The same property name appears in several
        ''' classes, but each belongs to its own type, and its string is passed through with no
        ''' check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
End Namespace
