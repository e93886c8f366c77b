Imports System.Xml.Serialization

Namespace CdvSubgrupoSoapWS


''' <summary>
''' Part record. It holds no references to other records, so it cannot take part in a cycle. Its
''' strings are omitted from the XML when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
Public Class pecaED
    Inherits appED
    
    ''' <summary>
    ''' This field and the next two back three ind string properties, serialized at Order 0 through
    ''' 2 with no check on their contents.
    ''' </summary>
    Private indAptaReposicaoField As String
    
    Private indConjuntoField As String
    
    Private indDiversaField As String
    
    ''' <summary>
    ''' Full and short names are kept separately, and nothing here derives one from the other.
    ''' </summary>
    Private nomeCompletoField As String
    
    Private nomeReduzidoField As String
    
    ''' <summary>
    ''' Value and flag work as a pair: a new part has 0 and False, so its id is not sent until both
    ''' are set.
    ''' </summary>
    Private nroIntPecaField As Long
    
    Private nroIntPecaFieldSpecified As Boolean
    
    Private tpSituacaoField As String
    
    Private txtObsField As String
    
    ''' <summary>
    ''' Every serialized member of this class carries an Order, 0 through 7, which sets the element
    ''' sequence; a new member must get one too, or XmlSerializer throws when it reflects the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property indAptaReposicao() As String
        Get
            ' Returns Nothing until assigned, and while it is Nothing the element is absent from
            ' the XML.
            Return Me.indAptaReposicaoField
        End Get
        Set
            Me.indAptaReposicaoField = value
            Me.RaisePropertyChanged("indAptaReposicao")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Unqualified form writes this element without the namespace given in XmlType, as for every
    ''' element in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property nomeCompleto() As String
        Get
            Return Me.nomeCompletoField
        End Get
        Set
            ' Stored as given, without trimming or a length limit.
            Me.nomeCompletoField = value
            Me.RaisePropertyChanged("nomeCompleto")
        End Set
    End Property
    
    ''' <summary>
    ''' This value is separate from componenteED.nomeReduzido, and nothing keeps the two equal.
    ''' </summary>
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
    
    ''' <summary>
    ''' Written only while nroIntPecaSpecified is True. Reading sets the flag only when the element
    ''' was present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property nroIntPeca() As Long
        Get
            Return Me.nroIntPecaField
        End Get
        Set
            ' Assigning a value leaves nroIntPecaSpecified unchanged, so setting 15 with the flag
            ' False sends no id.
            Me.nroIntPecaField = value
            Me.RaisePropertyChanged("nroIntPeca")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML; XmlSerializer pairs it with nroIntPeca only
    ''' through the Specified suffix on the same name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntPecaSpecified() As Boolean
        Get
            Return Me.nroIntPecaFieldSpecified
        End Get
        Set
            ' True with nroIntPeca still 0 sends an explicit 0 id.
            Me.nroIntPecaFieldSpecified = value
            Me.RaisePropertyChanged("nroIntPecaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' This is a string that the class does not validate. Nothing omits the element.
    ''' </summary>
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
    
    ''' <summary>
    ''' Order 7 makes txtObs the last child of a pecaED element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
    Public Property txtObs() As String
        Get
            Return Me.txtObsField
        End Get
        Set
            Me.txtObsField = value
            ' The notification runs after the value is stored, on every assignment, because no
            ' equality check is made.
            Me.RaisePropertyChanged("txtObs")
        End Set
    End Property
End Class
End Namespace
