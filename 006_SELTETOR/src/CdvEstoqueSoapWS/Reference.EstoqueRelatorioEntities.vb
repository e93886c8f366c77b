' These classes are the data shapes exchanged as XML in SOAP messages for a stock report. They are
' a flat report row, a stock node that nests child nodes of its own type, a single sort entry, and
' a list request that carries two integers and an array of sort entries. Each property setter
' stores its value and then raises PropertyChanged with the property's name, so listeners see
' every assignment. The Order values on the XmlElement attributes fix the sequence in which
' XmlSerializer writes and expects the child elements. The hierarchical node is declared under a
' different XML type namespace from the other three classes, so each class matches its own schema
' type.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvEstoqueSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Partial Public Class estoqueRelatorioVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing value for ano, serialized only when anoFieldSpecified is True. A Long defaults
        ''' to 0, so 0 alone cannot tell "sent as zero" apart from "never sent".
        ''' </summary>
        Private anoField As Long
        
        ''' <summary>
        ''' Companion flag read by XmlSerializer's Specified convention. It starts False, so
        ''' assigning ano = 5 alone still omits the &lt;ano&gt; element until anoSpecified is also
        ''' set True. When an &lt;ano&gt; element is read, the serializer sets this flag True.
        ''' </summary>
        Private anoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String elements need no Specified flag, because a Nothing string is simply left out of
        ''' the XML when IsNullable is not set.
        ''' </summary>
        Private avaliacaoRTField As String
        
        ''' <summary>
        ''' Backing value for codSitPeca, written only when codSitPecaFieldSpecified is True, in the
        ''' same way as ano.
        ''' </summary>
        Private codSitPecaField As Long
        
        ''' <summary>
        ''' Must be set True alongside codSitPeca for the value to reach the XML. A response without
        ''' that element leaves it False and the value at 0.
        ''' </summary>
        Private codSitPecaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as text rather than a date type, so whatever format arrives is kept verbatim and is
        ''' never parsed or validated here.
        ''' </summary>
        Private dataAvaliacaoRTField As String
        
        ''' <summary>
        ''' Also plain text, so comparing or sorting on it is a string comparison, not a date
        ''' comparison.
        ''' </summary>
        Private dtEntradaField As String
        
        ''' <summary>
        ''' The ind fields are Strings, not Booleans, so the serializer passes their text through
        ''' without interpreting it.
        ''' </summary>
        Private indAcopladoField As String
        
        Private indBaixadoField As String
        
        Private nomeMarcaField As String
        
        Private nomeModeloField As String
        
        Private nomeReduzidoField As String
        
        Private notaEntradaField As String
        
        ''' <summary>
        ''' Backing value for nroSequencialCdv. It is serialized only with
        ''' nroSequencialCdvFieldSpecified True, so a real 0 must still set the flag.
        ''' </summary>
        Private nroSequencialCdvField As Long
        
        ''' <summary>
        ''' Defaults to False, so a fresh row sends no nroSequencialCdv element at all.
        ''' </summary>
        Private nroSequencialCdvFieldSpecified As Boolean
        
        Private patioField As String
        
        Private txtChassiField As String
        
        Private txtPlacaField As String
        
        ''' <summary>
        ''' The last field in element Order 15, so its element is expected last inside the row.
        ''' </summary>
        Private validadoRTField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Long
            Get
                Return Me.anoField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads ano
                ' back already sees the new value.
                Me.anoField = value
                ' The event fires on every assignment, even when the value is unchanged. The
                ' literal must match the property name, so renaming the property means updating
                ' this string or bindings stop refreshing.
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. It only steers whether <ano> is
                ' written.
                Return Me.anoFieldSpecified
            End Get
            Set
                Me.anoFieldSpecified = value
                ' Setting the flag also notifies, so a bound view can react when a value becomes
                ' present or absent.
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property avaliacaoRT() As String
            Get
                Return Me.avaliacaoRTField
            End Get
            Set
                ' Assigning Nothing is allowed and removes the element from the next
                ' serialization.
                Me.avaliacaoRTField = value
                Me.RaisePropertyChanged("avaliacaoRT")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codSitPeca() As Long
            Get
                Return Me.codSitPecaField
            End Get
            Set
                Me.codSitPecaField = value
                Me.RaisePropertyChanged("codSitPeca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSitPecaSpecified() As Boolean
            Get
                Return Me.codSitPecaFieldSpecified
            End Get
            Set
                Me.codSitPecaFieldSpecified = value
                Me.RaisePropertyChanged("codSitPecaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dataAvaliacaoRT() As String
            Get
                Return Me.dataAvaliacaoRTField
            End Get
            Set
                Me.dataAvaliacaoRTField = value
                Me.RaisePropertyChanged("dataAvaliacaoRT")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtEntrada() As String
            Get
                Return Me.dtEntradaField
            End Get
            Set
                Me.dtEntradaField = value
                Me.RaisePropertyChanged("dtEntrada")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAcoplado() As String
            Get
                Return Me.indAcopladoField
            End Get
            Set
                Me.indAcopladoField = value
                Me.RaisePropertyChanged("indAcoplado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indBaixado() As String
            Get
                Return Me.indBaixadoField
            End Get
            Set
                Me.indBaixadoField = value
                Me.RaisePropertyChanged("indBaixado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property notaEntrada() As String
            Get
                Return Me.notaEntradaField
            End Get
            Set
                Me.notaEntradaField = value
                Me.RaisePropertyChanged("notaEntrada")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroSequencialCdv() As Long
            Get
                Return Me.nroSequencialCdvField
            End Get
            Set
                ' Changing this value does not touch nroSequencialCdvSpecified. The two are
                ' independent, and each raises its own notification.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property patio() As String
            Get
                Return Me.patioField
            End Get
            Set
                Me.patioField = value
                Me.RaisePropertyChanged("patio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property txtChassi() As String
            Get
                Return Me.txtChassiField
            End Get
            Set
                Me.txtChassiField = value
                Me.RaisePropertyChanged("txtChassi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property txtPlaca() As String
            Get
                Return Me.txtPlacaField
            End Get
            Set
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property validadoRT() As String
            Get
                Return Me.validadoRTField
            End Get
            Set
                Me.validadoRTField = value
                Me.RaisePropertyChanged("validadoRT")
            End Set
        End Property
        
        ''' <summary>
        ''' The field stays Nothing until something subscribes, and RaiseEvent then does nothing, so
        ''' setters work without listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a partial part of this class or a subclass can raise the event for names
        ''' the setters do not cover.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously inside the setter. An exception thrown by a handler
            ' escapes the setter after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class estoqueHierarquicoVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing value for codSitPecaEstoque. As in the report row, it is written only while its
        ''' Specified flag is True.
        ''' </summary>
        Private codSitPecaEstoqueField As Long
        
        ''' <summary>
        ''' False by default, so a new node omits codSitPecaEstoque until this is set.
        ''' </summary>
        Private codSitPecaEstoqueFieldSpecified As Boolean
        
        Private indAcopladoField As String
        
        ''' <summary>
        ''' A text indicator like the other ind fields. Its content is not checked by this class.
        ''' </summary>
        Private indComponentePrincipalField As String
        
        Private indDesmontadoField As String
        
        ''' <summary>
        ''' Each entry is another estoqueHierarquicoVO, so a node can carry a tree of any depth.
        ''' Nothing here limits the depth or stops a node from appearing twice in it.
        ''' </summary>
        Private listaFilhosField() As estoqueHierarquicoVO
        
        Private nomeReduzidoField As String
        
        ''' <summary>
        ''' Written only with nroIntEstoqueFieldSpecified True. Because of the Order values it
        ''' follows nomeReduzido and precedes nroOrdenacaoComponente in the XML.
        ''' </summary>
        Private nroIntEstoqueField As Long
        
        Private nroIntEstoqueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing value for nroOrdenacaoComponente. Its value is not used anywhere in this code to
        ''' reorder listaFilhos.
        ''' </summary>
        Private nroOrdenacaoComponenteField As Long
        
        ''' <summary>
        ''' Without this flag set True, nroOrdenacaoComponente is never sent, even when it is
        ''' non-zero.
        ''' </summary>
        Private nroOrdenacaoComponenteFieldSpecified As Boolean
        
        Private nroSequencialCdvField As Long
        
        Private nroSequencialCdvFieldSpecified As Boolean
        
        ''' <summary>
        ''' The final element, at Order 9. It is a string, so Nothing omits it.
        ''' </summary>
        Private tpSituacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codSitPecaEstoque() As Long
            Get
                Return Me.codSitPecaEstoqueField
            End Get
            Set
                Me.codSitPecaEstoqueField = value
                Me.RaisePropertyChanged("codSitPecaEstoque")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indAcoplado() As String
            Get
                Return Me.indAcopladoField
            End Get
            Set
                Me.indAcopladoField = value
                Me.RaisePropertyChanged("indAcoplado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indDesmontado() As String
            Get
                Return Me.indDesmontadoField
            End Get
            Set
                Me.indDesmontadoField = value
                Me.RaisePropertyChanged("indDesmontado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property listaFilhos() As estoqueHierarquicoVO()
            Get
                ' Returns the stored array itself, so a caller that edits one of its entries
                ' changes this node without any PropertyChanged being raised.
                Return Me.listaFilhosField
            End Get
            Set
                ' Because XmlElement is applied directly to the array, the children are written as
                ' repeated <listaFilhos> elements inside the parent with no wrapper. Two children
                ' give two sibling <listaFilhos> elements.
                Me.listaFilhosField = value
                ' Only replacing the whole array notifies. Resizing a copy and reassigning it is
                ' the only way listeners learn about added or removed children.
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntEstoque() As Long
            Get
                Return Me.nroIntEstoqueField
            End Get
            Set
                Me.nroIntEstoqueField = value
                Me.RaisePropertyChanged("nroIntEstoque")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueFieldSpecified
            End Get
            Set
                Me.nroIntEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroOrdenacaoComponente() As Long
            Get
                Return Me.nroOrdenacaoComponenteField
            End Get
            Set
                Me.nroOrdenacaoComponenteField = value
                ' Notifies under the exact property name, as every setter here does.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroSequencialCdv() As Long
            Get
                Return Me.nroSequencialCdvField
            End Get
            Set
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
        
        ''' <summary>
        ''' A separate event from the one in the report row. Each class keeps its own subscriber
        ''' list.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on every call, with the sender always this
            ' node, not its parent.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Partial Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A plain Boolean with no Specified companion, so asc is always serialized, as false when
        ''' it has never been set.
        ''' </summary>
        Private ascField As Boolean
        
        ''' <summary>
        ''' Names the value this entry refers to. Nothing here checks it against any existing
        ''' property, and Nothing omits the element.
        ''' </summary>
        Private propriedadeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property asc() As Boolean
            Get
                Return Me.ascField
            End Get
            Set
                Me.ascField = value
                ' Raised even if asc is reassigned the same value.
                Me.RaisePropertyChanged("asc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Partial Public Class propLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An Integer with no Specified flag, so inicio is always written, as 0 when it is left
        ''' unset.
        ''' </summary>
        Private inicioField As Integer
        
        ''' <summary>
        ''' Entries keep their array order in the XML. Two entries become two consecutive
        ''' &lt;ordem&gt; elements between inicio and tamanho.
        ''' </summary>
        Private ordemField() As ordem
        
        ''' <summary>
        ''' Also always written. For example, inicio = 20 and tamanho = 10 with two entries
        ''' serialize as inicio, ordem, ordem, tamanho, following Order 0, 1 and 2.
        ''' </summary>
        Private tamanhoField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property inicio() As Integer
            Get
                Return Me.inicioField
            End Get
            Set
                Me.inicioField = value
                Me.RaisePropertyChanged("inicio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property ordem() As ordem()
            Get
                ' The getter hands out the live array, so sorting or editing it in place changes
                ' the request without notification.
                Return Me.ordemField
            End Get
            Set
                ' IsNullable on this element means a Nothing entry inside the array is written as
                ' an empty nil element, not skipped, so the element count still equals the array
                ' length.
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tamanho() As Integer
            Get
                Return Me.tamanhoField
            End Get
            Set
                Me.tamanhoField = value
                ' Like the other setters, this raises the event after storing, whatever the value.
                Me.RaisePropertyChanged("tamanho")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing until subscribed, so raising it with no listeners is harmless.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs handlers synchronously on the caller's thread before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
