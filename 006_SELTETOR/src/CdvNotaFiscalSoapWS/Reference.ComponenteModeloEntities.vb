' Declares seven data classes, all deriving from appED, that XmlSerializer turns into XML elements
' and reads back from them. The classes nest by reference. A modeloAnoED holds a modeloED, which
' holds a marcaED, a modeloGenericoED and a tipoVeiculoED. A componenteED holds a pecaED, a
' tipoVeiculoED and further componenteED objects as a tree. Every property is a plain accessor
' whose setter stores the value and then calls the inherited RaisePropertyChanged with the
' property's own name; no validation or conversion happens in this file. Each optional number is
' paired with an XmlIgnore'd ...Specified Boolean that decides whether its element is written, so
' callers must set both for the value to be sent.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvNotaFiscalSoapWS
    
    ''' <summary>
    ''' Component record that can form a tree: componenteED1 holds one nested component, listaFilhos
    ''' and listaComponenteExcludentes hold arrays of components, and a pecaED and a tipoVeiculoED
    ''' hang off it. XmlSerializer writes the whole reachable graph, so the graph must be acyclic: a
    ''' component reachable from itself through these properties makes serialization fail with a
    ''' circular-reference error. SerializableAttribute also lets runtime serialization copy the
    ''' private fields, including every ...FieldSpecified flag, which XML serialization itself never
    ''' writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class componenteED
        Inherits appED
        
        ''' <summary>
        ''' Backing field for componenteED1, whose XML element is named componenteED rather than
        ''' after the property; when it is Nothing, no such element is written.
        ''' </summary>
        Private componenteED1Field As componenteED
        
        ''' <summary>
        ''' The ind... fields that follow are Strings, not Booleans, so whatever text the XML
        ''' carries passes through unconverted and unchecked. A Nothing string is left out of the
        ''' XML entirely rather than sent as an empty element.
        ''' </summary>
        Private indComponentePrincipalField As String
        
        Private indDesmonteObrigatorioField As String
        
        Private indDiscriminaComponenteField As String
        
        Private indExcludenteField As String
        
        Private indExigeRTField As String
        
        Private indMonitoriaField As String
        
        Private indPrazoInclusaoField As String
        
        Private indRespeitaBloqueioField As String
        
        ''' <summary>
        ''' Backing array for listaComponenteExcludentes; there is no wrapper element, so each entry
        ''' becomes one sibling element of that name, in array order.
        ''' </summary>
        Private listaComponenteExcludentesField() As componenteED
        
        Private listaFilhosField() As componenteED
        
        ''' <summary>
        ''' Entries are nullable Longs, so an entry can be Nothing. Because the property sets
        ''' IsNullable, such an entry is written as an empty element marked xsi:nil instead of being
        ''' dropped, and the element count matches the array length. Example: {1, Nothing, 3} gives
        ''' three listaIdExcludente elements, the middle one nil.
        ''' </summary>
        Private listaIdExcludenteField() As System.Nullable(Of Long)
        
        Private nomeComponenteField As String
        
        Private nomeReduzidoField As String
        
        ''' <summary>
        ''' The Long alone cannot tell an absent value from 0, so
        ''' nroAgrupadorComponenteFieldSpecified records whether the element was present on read and
        ''' decides whether it is written.
        ''' </summary>
        Private nroAgrupadorComponenteField As Long
        
        Private nroAgrupadorComponenteFieldSpecified As Boolean
        
        Private nroIntComponenteField As Long
        
        Private nroIntComponenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Read back in whatever value the XML holds; nothing in this class sorts listaFilhos or
        ''' any other array by it.
        ''' </summary>
        Private nroOrdenacaoComponenteField As Long
        
        Private nroOrdenacaoComponenteFieldSpecified As Boolean
        
        Private pecaEDField As pecaED
        
        ''' <summary>
        ''' Has no Specified partner, so it is written on every serialization; a freshly created
        ''' object sends False.
        ''' </summary>
        Private permitePecasLiberadasManualField As Boolean
        
        ''' <summary>
        ''' Example: qtdMaxPermitida = 5 with qtdMaxPermitidaSpecified left False sends no
        ''' qtdMaxPermitida element at all; setting the flag to True as well sends 5.
        ''' </summary>
        Private qtdMaxPermitidaField As Long
        
        Private qtdMaxPermitidaFieldSpecified As Boolean
        
        Private tipoVeiculoEDField As tipoVeiculoED
        
        ''' <summary>
        ''' tpSituacao is the last element of this class, Order 21; a String field of the same name
        ''' appears in each of the seven classes, each stored separately.
        ''' </summary>
        Private tpSituacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("componenteED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property componenteED1() As componenteED
            Get
                Return Me.componenteED1Field
            End Get
            Set
                ' The value is stored before RaisePropertyChanged runs, so anything that reads
                ' componenteED1 during that call already sees the new value. The string passed
                ' must stay identical to the property name, or callers keyed on the name stop
                ' matching after a rename.
                Me.componenteED1Field = value
                Me.RaisePropertyChanged("componenteED1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indComponentePrincipal() As String
            Get
                Return Me.indComponentePrincipalField
            End Get
            Set
                Me.indComponentePrincipalField = value
                Me.RaisePropertyChanged("indComponentePrincipal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indDesmonteObrigatorio() As String
            Get
                Return Me.indDesmonteObrigatorioField
            End Get
            Set
                Me.indDesmonteObrigatorioField = value
                Me.RaisePropertyChanged("indDesmonteObrigatorio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indDiscriminaComponente() As String
            Get
                Return Me.indDiscriminaComponenteField
            End Get
            Set
                Me.indDiscriminaComponenteField = value
                Me.RaisePropertyChanged("indDiscriminaComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indExcludente() As String
            Get
                Return Me.indExcludenteField
            End Get
            Set
                Me.indExcludenteField = value
                Me.RaisePropertyChanged("indExcludente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indExigeRT() As String
            Get
                Return Me.indExigeRTField
            End Get
            Set
                Me.indExigeRTField = value
                Me.RaisePropertyChanged("indExigeRT")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indMonitoria() As String
            Get
                Return Me.indMonitoriaField
            End Get
            Set
                Me.indMonitoriaField = value
                Me.RaisePropertyChanged("indMonitoria")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indPrazoInclusao() As String
            Get
                Return Me.indPrazoInclusaoField
            End Get
            Set
                Me.indPrazoInclusaoField = value
                Me.RaisePropertyChanged("indPrazoInclusao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indRespeitaBloqueio() As String
            Get
                Return Me.indRespeitaBloqueioField
            End Get
            Set
                Me.indRespeitaBloqueioField = value
                Me.RaisePropertyChanged("indRespeitaBloqueio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaComponenteExcludentes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property listaComponenteExcludentes() As componenteED()
            Get
                ' Returns the stored array reference, not a copy. Changing its elements changes
                ' this object's contents without any RaisePropertyChanged call, which happens only
                ' when the whole array is replaced through the setter.
                Return Me.listaComponenteExcludentesField
            End Get
            Set
                Me.listaComponenteExcludentesField = value
                Me.RaisePropertyChanged("listaComponenteExcludentes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property listaFilhos() As componenteED()
            Get
                ' Nothing and an empty array both write no listaFilhos elements, so the receiver
                ' cannot tell the two apart.
                Return Me.listaFilhosField
            End Get
            Set
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaIdExcludente", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property listaIdExcludente() As System.Nullable(Of Long)()
            Get
                Return Me.listaIdExcludenteField
            End Get
            Set
                ' Replacing the array raises a change for listaIdExcludente. Editing an entry in
                ' place, for example setting index 1 from Nothing to 4, raises nothing.
                Me.listaIdExcludenteField = value
                Me.RaisePropertyChanged("listaIdExcludente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nomeComponente() As String
            Get
                Return Me.nomeComponenteField
            End Get
            Set
                Me.nomeComponenteField = value
                Me.RaisePropertyChanged("nomeComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroAgrupadorComponente() As Long
            Get
                Return Me.nroAgrupadorComponenteField
            End Get
            Set
                ' Setting the number does not touch nroAgrupadorComponenteSpecified. A caller that
                ' assigns the value and then marks it present causes two RaisePropertyChanged
                ' calls, one per property, in that order.
                Me.nroAgrupadorComponenteField = value
                Me.RaisePropertyChanged("nroAgrupadorComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroAgrupadorComponenteSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer sets it to True
                ' when it reads an nroAgrupadorComponente element, and checks it to decide whether
                ' to write one.
                Return Me.nroAgrupadorComponenteFieldSpecified
            End Get
            Set
                Me.nroAgrupadorComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroAgrupadorComponenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntComponente() As Long
            Get
                ' A new object returns 0 here; whether that 0 is real or just the default can only
                ' be told from nroIntComponenteSpecified.
                Return Me.nroIntComponenteField
            End Get
            Set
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
                ' Clearing this flag after a read suppresses nroIntComponente on the next write,
                ' even though the number itself is still held.
                Me.nroIntComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComponenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroOrdenacaoComponente() As Long
            Get
                ' The Order values 0 to 21 fix the sequence in which elements are written, and
                ' reading expects the same sequence. A new property needs its own unique Order,
                ' because once any member uses Order, XmlSerializer requires it on every
                ' serialized member.
                Return Me.nroOrdenacaoComponenteField
            End Get
            Set
                Me.nroOrdenacaoComponenteField = value
                Me.RaisePropertyChanged("nroOrdenacaoComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroOrdenacaoComponenteSpecified() As Boolean
            Get
                Return Me.nroOrdenacaoComponenteFieldSpecified
            End Get
            Set
                Me.nroOrdenacaoComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroOrdenacaoComponenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property pecaED() As pecaED
            Get
                ' Held by reference. The same pecaED assigned to two components is written twice
                ' and read back as two separate objects, so edits to one afterward do not reach
                ' the other.
                Return Me.pecaEDField
            End Get
            Set
                Me.pecaEDField = value
                Me.RaisePropertyChanged("pecaED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property permitePecasLiberadasManual() As Boolean
            Get
                Return Me.permitePecasLiberadasManualField
            End Get
            Set
                Me.permitePecasLiberadasManualField = value
                Me.RaisePropertyChanged("permitePecasLiberadasManual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property qtdMaxPermitida() As Long
            Get
                ' qtdMaxPermitida accepts any Long, including negatives; no range is enforced on
                ' read or on set.
                Return Me.qtdMaxPermitidaField
            End Get
            Set
                Me.qtdMaxPermitidaField = value
                Me.RaisePropertyChanged("qtdMaxPermitida")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMaxPermitidaSpecified() As Boolean
            Get
                Return Me.qtdMaxPermitidaFieldSpecified
            End Get
            Set
                Me.qtdMaxPermitidaFieldSpecified = value
                Me.RaisePropertyChanged("qtdMaxPermitidaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                ' Separate from any tipoVeiculoED held elsewhere. Nothing omits the element, and a
                ' present element is read into a fresh tipoVeiculoED.
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class pecaED
        Inherits appED
        
        ''' <summary>
        ''' Part record nested under componenteED.pecaED; it holds no link back to a component, so
        ''' serializing it alone carries no component data. Its two Long values, nroIntPeca and
        ''' nroIntPecaOrigem, each have a Specified flag, while its other fields are Strings that
        ''' are omitted when Nothing.
        ''' </summary>
        Private indAptaReposicaoField As String
        
        Private indConjuntoField As String
        
        Private indDiversaField As String
        
        Private nomeCompletoField As String
        
        ''' <summary>
        ''' Same element name as componenteED.nomeReduzido but a separate field. Elements are
        ''' Unqualified and sit under different parents, so the two never collide in the XML.
        ''' </summary>
        Private nomeReduzidoField As String
        
        Private nroIntPecaField As Long
        
        Private nroIntPecaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Independent of nroIntPeca: each has its own Specified flag, so either can be sent
        ''' without the other, and reading one never sets the other's flag.
        ''' </summary>
        Private nroIntPecaOrigemField As Long
        
        Private nroIntPecaOrigemFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtObsField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property indAptaReposicao() As String
            Get
                Return Me.indAptaReposicaoField
            End Get
            Set
                Me.indAptaReposicaoField = value
                Me.RaisePropertyChanged("indAptaReposicao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indConjunto() As String
            Get
                Return Me.indConjuntoField
            End Get
            Set
                Me.indConjuntoField = value
                Me.RaisePropertyChanged("indConjunto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indDiversa() As String
            Get
                Return Me.indDiversaField
            End Get
            Set
                Me.indDiversaField = value
                Me.RaisePropertyChanged("indDiversa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeCompleto() As String
            Get
                Return Me.nomeCompletoField
            End Get
            Set
                Me.nomeCompletoField = value
                Me.RaisePropertyChanged("nomeCompleto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntPeca() As Long
            Get
                Return Me.nroIntPecaField
            End Get
            Set
                ' Example: nroIntPeca = 12 is only written once nroIntPecaSpecified is also True;
                ' otherwise the part goes out with no nroIntPeca element.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntPecaOrigem() As Long
            Get
                Return Me.nroIntPecaOrigemField
            End Get
            Set
                Me.nroIntPecaOrigemField = value
                Me.RaisePropertyChanged("nroIntPecaOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPecaOrigemSpecified() As Boolean
            Get
                ' Mirrors nroIntPecaSpecified for the origin value; it is set by XmlSerializer on
                ' read and consulted on write.
                Return Me.nroIntPecaOrigemFieldSpecified
            End Get
            Set
                Me.nroIntPecaOrigemFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPecaOrigemSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property txtObs() As String
            Get
                ' txtObs is the last element of pecaED, Order 8. A Nothing value is omitted, while
                ' an empty string is written as an empty element.
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoED
        Inherits appED
        
        ''' <summary>
        ''' Vehicle-type record referenced from componenteED, modeloED and marcaED. codTipoVeiculo
        ''' is its only optional number, and the rest of its fields are Strings. codCredenciado is
        ''' also declared on modeloAnoED with the same type but lives in a separate field there.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Example: to send 3, set codTipoVeiculo = 3 and codTipoVeiculoSpecified = True. With only
        ''' the first assignment, the element is dropped and the receiver gets no codTipoVeiculo.
        ''' </summary>
        Private codTipoVeiculoField As Long
        
        Private codTipoVeiculoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtAbreviaturaField As String
        
        Private txtDescricaoField As String
        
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
        Public Property codTipoVeiculo() As Long
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set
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
                ' Setting this flag to True with codTipoVeiculo never assigned sends the default
                ' 0.
                Me.codTipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloED
        Inherits appED
        
        ''' <summary>
        ''' Model record that links a marcaED, a modeloGenericoED and a tipoVeiculoED, plus
        ''' comecaCom, inclusao and tpParametroPesquisa values. comecaCom and inclusao are Booleans
        ''' without Specified flags, so both are written on every serialization, as False when never
        ''' set.
        ''' </summary>
        Private comecaComField As Boolean
        
        Private inclusaoField As Boolean
        
        Private marcaEDField As marcaED
        
        Private modeloGenericoEDField As modeloGenericoED
        
        Private nomeModeloField As String
        
        Private nroIntModeloField As Long
        
        Private nroIntModeloFieldSpecified As Boolean
        
        ''' <summary>
        ''' Independent of marcaED.tipoVeiculoED. If both point to one tipoVeiculoED object, it is
        ''' written in both places and deserializes as two distinct objects, so changing one
        ''' afterward does not change the other.
        ''' </summary>
        Private tipoVeiculoEDField As tipoVeiculoED
        
        ''' <summary>
        ''' Declared as Short, so only -32768 to 32767 fit; an XML value outside that range fails to
        ''' deserialize. Its Specified flag decides whether it is written, independently of the
        ''' Booleans above.
        ''' </summary>
        Private tpParametroPesquisaField As Short
        
        Private tpParametroPesquisaFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property inclusao() As Boolean
            Get
                Return Me.inclusaoField
            End Get
            Set
                Me.inclusaoField = value
                Me.RaisePropertyChanged("inclusao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property marcaED() As marcaED
            Get
                Return Me.marcaEDField
            End Get
            Set
                ' Replacing marcaED swaps the whole nested brand, including its own tipoVeiculoED.
                ' The old object is no longer reached from this model and is not written.
                Me.marcaEDField = value
                Me.RaisePropertyChanged("marcaED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property modeloGenericoED() As modeloGenericoED
            Get
                Return Me.modeloGenericoEDField
            End Get
            Set
                ' Assigning Nothing removes the modeloGenericoED element from the output; no empty
                ' placeholder element is written.
                Me.modeloGenericoEDField = value
                Me.RaisePropertyChanged("modeloGenericoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntModelo() As Long
            Get
                Return Me.nroIntModeloField
            End Get
            Set
                ' Like the other Long keys, this is sent only when nroIntModeloSpecified is True.
                Me.nroIntModeloField = value
                Me.RaisePropertyChanged("nroIntModelo")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tpParametroPesquisa() As Short
            Get
                Return Me.tpParametroPesquisaField
            End Get
            Set
                ' Example: tpParametroPesquisa = 2 with tpParametroPesquisaSpecified True writes
                ' 2. Leaving the flag False omits the element, whatever value is stored.
                Me.tpParametroPesquisaField = value
                Me.RaisePropertyChanged("tpParametroPesquisa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpParametroPesquisaSpecified() As Boolean
            Get
                Return Me.tpParametroPesquisaFieldSpecified
            End Get
            Set
                Me.tpParametroPesquisaFieldSpecified = value
                Me.RaisePropertyChanged("tpParametroPesquisaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' The last element of modeloED, Order 8, after tpParametroPesquisa; the serialized
                ' sequence must keep this position.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class marcaED
        Inherits appED
        
        ''' <summary>
        ''' Brand record with two Long values, nroIntMarca and nroIntMarcaAgrupadorSite, each with
        ''' its own Specified flag, plus two name Strings, an optional tipoVeiculoED and tpSituacao.
        ''' </summary>
        Private nomeMarcaField As String
        
        Private nomeMarcaAgrupadorSiteField As String
        
        Private nroIntMarcaField As Long
        
        Private nroIntMarcaFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntMarcaAgrupadorSite and nomeMarcaAgrupadorSite are stored separately. Setting one
        ''' leaves the other unchanged, so the caller has to keep them consistent.
        ''' </summary>
        Private nroIntMarcaAgrupadorSiteField As Long
        
        Private nroIntMarcaAgrupadorSiteFieldSpecified As Boolean
        
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nomeMarcaAgrupadorSite() As String
            Get
                Return Me.nomeMarcaAgrupadorSiteField
            End Get
            Set
                Me.nomeMarcaAgrupadorSiteField = value
                Me.RaisePropertyChanged("nomeMarcaAgrupadorSite")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntMarca() As Long
            Get
                Return Me.nroIntMarcaField
            End Get
            Set
                ' Example: nroIntMarca = 8 with nroIntMarcaSpecified False writes nomeMarca and
                ' the other set fields but no nroIntMarca element.
                Me.nroIntMarcaField = value
                Me.RaisePropertyChanged("nroIntMarca")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntMarcaAgrupadorSite() As Long
            Get
                Return Me.nroIntMarcaAgrupadorSiteField
            End Get
            Set
                Me.nroIntMarcaAgrupadorSiteField = value
                Me.RaisePropertyChanged("nroIntMarcaAgrupadorSite")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMarcaAgrupadorSiteSpecified() As Boolean
            Get
                Return Me.nroIntMarcaAgrupadorSiteFieldSpecified
            End Get
            Set
                ' Controls only nroIntMarcaAgrupadorSite; nroIntMarcaSpecified has no effect on
                ' that element.
                Me.nroIntMarcaAgrupadorSiteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMarcaAgrupadorSiteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                ' This brand's tipoVeiculoED is written inside the marcaED element, after the
                ' numbers and before tpSituacao, as Order 4.
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloGenericoED
        Inherits appED
        
        ''' <summary>
        ''' Smallest record here: a name, one optional Long with its Specified flag, and tpSituacao.
        ''' In this file it is reached only through modeloED.modeloGenericoED.
        ''' </summary>
        Private nomeModeloGenericoField As String
        
        Private nroIntModeloGenericoField As Long
        
        Private nroIntModeloGenericoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntModeloGenerico() As Long
            Get
                Return Me.nroIntModeloGenericoField
            End Get
            Set
                ' Stored as given; an nroIntModeloGenerico of 0 is sent only when
                ' nroIntModeloGenericoSpecified is True.
                Me.nroIntModeloGenericoField = value
                Me.RaisePropertyChanged("nroIntModeloGenerico")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class modeloAnoED
        Inherits appED
        
        ''' <summary>
        ''' Unlike the other six classes, modeloAnoED's XmlTypeAttribute gives a different XML
        ''' namespace, so its type is matched under that namespace while the modeloED it holds keeps
        ''' its own. Its ano and nroIntModeloAno Longs each depend on a Specified flag.
        ''' </summary>
        Private anoField As Long
        
        Private anoFieldSpecified As Boolean
        
        Private codCredenciadoField As String
        
        Private indAvaliacaoField As String
        
        ''' <summary>
        ''' Holding a modeloED pulls that model's whole nested marcaED, modeloGenericoED and
        ''' tipoVeiculoED graph into this record's XML; Nothing omits the modelo element.
        ''' </summary>
        Private modeloField As modeloED
        
        Private nroIntModeloAnoField As Long
        
        Private nroIntModeloAnoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Long
            Get
                Return Me.anoField
            End Get
            Set
                ' With ano left at its default 0 and anoSpecified False, no ano element is sent; 0
                ' reaches the XML only when the flag is set.
                Me.anoField = value
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set
                ' Set by XmlSerializer when an ano element is read. A record read without one
                ' keeps False here and 0 in ano.
                Me.anoFieldSpecified = value
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indAvaliacao() As String
            Get
                Return Me.indAvaliacaoField
            End Get
            Set
                ' indAvaliacao is a String like the ind... fields of componenteED and pecaED, so
                ' its text is passed through unconverted.
                Me.indAvaliacaoField = value
                Me.RaisePropertyChanged("indAvaliacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntModeloAno() As Long
            Get
                Return Me.nroIntModeloAnoField
            End Get
            Set
                ' Example: nroIntModeloAno = 40 is written only after nroIntModeloAnoSpecified is
                ' also set to True; assigning the number alone leaves the element out.
                Me.nroIntModeloAnoField = value
                Me.RaisePropertyChanged("nroIntModeloAno")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' tpSituacao closes the modeloAnoED element, Order 5, after nroIntModeloAno.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
End Namespace
