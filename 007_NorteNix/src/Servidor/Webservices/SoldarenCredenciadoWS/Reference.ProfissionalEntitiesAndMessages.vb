' Declares the XML-serializable data classes and the wrapped message classes used to talk to a
' SOAP service whose namespace is given in the attributes. foneED, profissionalED and
' listaCredenciadoEProfissionais keep each value in a private field behind a property, and every
' setter stores the value and then raises PropertyChanged, so listeners see each assignment. Each
' request class wraps its arg0 (and sometimes arg1) in an element named after the operation, and
' each response class reads the reply element back into a [return] field holding one object, a
' Long or an array. Value-type members of profissionalED only travel on the wire when their
' matching Specified flag is True, so callers must set both the value and the flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Servidor.Webservices.SoldarenCredenciadoWS
    
    ''' <summary>
    ''' Groups two phone numbers, each split into an area-code string and a number string, together
    ''' with a sessionED. Every value member is a reference type, so no Specified flags are needed:
    ''' a property left as Nothing is simply omitted from the XML. Setting a value never changes
    ''' another property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/")>  _
    Public Class foneED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing, so no dadosSessao element is written until a caller assigns one; it
        ''' is serialized first because its property carries Order 0.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private dddCelField As String
        
        Private dddFoneField As String
        
        Private nroCelField As String
        
        Private nroFoneField As String
        
        ''' <summary>
        ''' The Order values 0 to 4 fix the element sequence that XmlSerializer writes and expects
        ''' to read. Reordering or renumbering them changes the XML and can stop it matching what
        ''' the service exchanges.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The field is stored before the notification is raised, so a handler that reads
                ' dadosSessao inside PropertyChanged already sees the new value. There is no
                ' equality check, so assigning the same object again still raises the event.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dddCel() As String
            Get
                Return Me.dddCelField
            End Get
            Set
                Me.dddCelField = value
                Me.RaisePropertyChanged("dddCel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dddFone() As String
            Get
                Return Me.dddFoneField
            End Get
            Set
                Me.dddFoneField = value
                Me.RaisePropertyChanged("dddFone")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroCel() As String
            Get
                Return Me.nroCelField
            End Get
            Set
                Me.nroCelField = value
                Me.RaisePropertyChanged("nroCel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroFone() As String
            Get
                Return Me.nroFoneField
            End Get
            Set
                Me.nroFoneField = value
                Me.RaisePropertyChanged("nroFone")
            End Set
        End Property
        
        ''' <summary>
        ''' In Visual Basic this declaration also creates the hidden PropertyChangedEvent field that
        ''' RaisePropertyChanged reads to find the current subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class calls this with its own property name. The name is passed as
        ''' a literal string, so renaming a property without also changing its string makes
        ''' listeners receive a name that no longer exists.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means that if another thread removes the
            ' last handler between the check and the call, the local copy is still invoked instead
            ' of a Nothing field, which would throw NullReferenceException.
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the call is skipped, so setters work
            ' the same whether or not anything is listening.
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one profissional record as string, numeric and nested-object members, including an
    ''' enderecoED, a foneED and a sessionED. Each Integer, Long or Short member has a companion
    ''' Boolean Specified field, because a value type cannot be Nothing and XmlSerializer needs a
    ''' separate way to tell whether the element is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/")>  _
    Public Class profissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codEmpresaField As String
        
        Private codMunicField As Integer
        
        ''' <summary>
        ''' Pairs with codMunicField. When False, codMunic is not written even if it holds a
        ''' non-zero value. After reading a reply it is True only if a codMunic element was present.
        ''' </summary>
        Private codMunicFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long with no Nothing state: it starts at 0, and without cpfFieldSpecified a stored 0
        ''' cannot be told apart from a value that was never set.
        ''' </summary>
        Private cpfField As Long
        
        Private cpfFieldSpecified As Boolean
        
        Private creaField As String
        
        Private dadosSessaoField As sessionED
        
        Private docIdentField As String
        
        Private emailField As String
        
        Private enderecoField As enderecoED
        
        Private foneField As foneED
        
        ''' <summary>
        ''' funcao, instrucao, situacao and tpProfis are all Short, so values outside -32768 to
        ''' 32767 cannot be held. Each has its own Specified field that follows the same rule as
        ''' cpfFieldSpecified.
        ''' </summary>
        Private funcaoField As Short
        
        Private funcaoFieldSpecified As Boolean
        
        Private instrucaoField As Short
        
        Private instrucaoFieldSpecified As Boolean
        
        Private nomeField As String
        
        Private nomeMunicField As String
        
        Private orgaoDocIdentField As String
        
        ''' <summary>
        ''' Like the other value-type fields, rowNum is only sent when rowNumFieldSpecified is True.
        ''' </summary>
        Private rowNumField As Integer
        
        Private rowNumFieldSpecified As Boolean
        
        Private situacaoField As Short
        
        Private situacaoFieldSpecified As Boolean
        
        Private tpProfisField As Short
        
        Private tpProfisFieldSpecified As Boolean
        
        Private tpProfisDescField As String
        
        Private ufDocIdentField As String
        
        ''' <summary>
        ''' Elements are numbered 0 to 18 in the order they must appear. The Specified properties
        ''' carry XmlIgnore and no Order, so they never become elements and do not take part in this
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEmpresa() As String
            Get
                Return Me.codEmpresaField
            End Get
            Set
                Me.codEmpresaField = value
                Me.RaisePropertyChanged("codEmpresa")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting codMunic does not set codMunicSpecified. For example, assigning codMunic = 5 and
        ''' leaving codMunicSpecified False sends no codMunic element at all, so the 5 is silently
        ''' dropped. Assign codMunicSpecified = True as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codMunic() As Integer
            Get
                Return Me.codMunicField
            End Get
            Set
                Me.codMunicField = value
                Me.RaisePropertyChanged("codMunic")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer finds this property by the name codMunic plus "Specified": it reads it
        ''' when writing to decide whether to emit codMunic, and sets it when reading to report
        ''' whether the element arrived. XmlIgnore keeps the flag itself off the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicSpecified() As Boolean
            Get
                Return Me.codMunicFieldSpecified
            End Get
            Set
                Me.codMunicFieldSpecified = value
                Me.RaisePropertyChanged("codMunicSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case: cpf = 123 with cpfSpecified = True writes a cpf element with 123. With
        ''' cpfSpecified = False nothing is written. On a reply with no cpf element, cpf stays 0 and
        ''' cpfSpecified stays False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property
        
        ''' <summary>
        ''' Raises its own "cpfSpecified" notification, separate from the "cpf" one. A listener that
        ''' only watches "cpf" will not notice when the value is switched on or off for sending.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property crea() As String
            Get
                Return Me.creaField
            End Get
            Set
                Me.creaField = value
                Me.RaisePropertyChanged("crea")
            End Set
        End Property
        
        ''' <summary>
        ''' This record and the nested foneED each have their own dadosSessao. Setting one leaves
        ''' the other unchanged, and each is written only where it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property docIdent() As String
            Get
                Return Me.docIdentField
            End Get
            Set
                Me.docIdentField = value
                Me.RaisePropertyChanged("docIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a reference to the enderecoED object, not a copy. Later changes to that object
        ''' therefore appear in the next serialization, but they raise no PropertyChanged here,
        ''' because only replacing the reference calls this setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property endereco() As enderecoED
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        ''' <summary>
        ''' Same reference rule as endereco: editing the assigned foneED raises that object's own
        ''' PropertyChanged, not this record's "fone" notification.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property fone() As foneED
            Get
                Return Me.foneField
            End Get
            Set
                Me.foneField = value
                Me.RaisePropertyChanged("fone")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property funcao() As Short
            Get
                Return Me.funcaoField
            End Get
            Set
                Me.funcaoField = value
                Me.RaisePropertyChanged("funcao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property funcaoSpecified() As Boolean
            Get
                Return Me.funcaoFieldSpecified
            End Get
            Set
                Me.funcaoFieldSpecified = value
                Me.RaisePropertyChanged("funcaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property instrucao() As Short
            Get
                Return Me.instrucaoField
            End Get
            Set
                Me.instrucaoField = value
                Me.RaisePropertyChanged("instrucao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property instrucaoSpecified() As Boolean
            Get
                Return Me.instrucaoFieldSpecified
            End Get
            Set
                Me.instrucaoFieldSpecified = value
                Me.RaisePropertyChanged("instrucaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nomeMunic() As String
            Get
                Return Me.nomeMunicField
            End Get
            Set
                Me.nomeMunicField = value
                Me.RaisePropertyChanged("nomeMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property orgaoDocIdent() As String
            Get
                Return Me.orgaoDocIdentField
            End Get
            Set
                Me.orgaoDocIdentField = value
                Me.RaisePropertyChanged("orgaoDocIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' rowNum is an ordinary element (Order 14) sent only when rowNumSpecified is True. Nothing
        ''' in this class assigns it, so it holds whatever the caller or the deserialized reply put
        ''' there.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property rowNum() As Integer
            Get
                Return Me.rowNumField
            End Get
            Set
                Me.rowNumField = value
                Me.RaisePropertyChanged("rowNum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rowNumSpecified() As Boolean
            Get
                Return Me.rowNumFieldSpecified
            End Get
            Set
                Me.rowNumFieldSpecified = value
                Me.RaisePropertyChanged("rowNumSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property situacao() As Short
            Get
                Return Me.situacaoField
            End Get
            Set
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tpProfis and tpProfisDesc are independent members. Setting one never updates the other,
        ''' and only tpProfis needs its Specified flag to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpProfis() As Short
            Get
                Return Me.tpProfisField
            End Get
            Set
                Me.tpProfisField = value
                Me.RaisePropertyChanged("tpProfis")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpProfisSpecified() As Boolean
            Get
                Return Me.tpProfisFieldSpecified
            End Get
            Set
                Me.tpProfisFieldSpecified = value
                Me.RaisePropertyChanged("tpProfisSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tpProfisDesc() As String
            Get
                Return Me.tpProfisDescField
            End Get
            Set
                Me.tpProfisDescField = value
                Me.RaisePropertyChanged("tpProfisDesc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property ufDocIdent() As String
            Get
                Return Me.ufDocIdentField
            End Get
            Set
                Me.ufDocIdentField = value
                Me.RaisePropertyChanged("ufDocIdent")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Works the same way as the foneED method: a local copy of the handler list, a check for
        ''' Nothing, then one call carrying the property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the same two arguments as listaCredenciadoEProfissionaisRequest, a
    ''' credenciadoPesqArq3ED and a propriedadesLista, but as a serializable type with notifying
    ''' properties rather than a message wrapper. Both members are references, so either can be
    ''' Nothing and is then left out of the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/")>  _
    Public Class listaCredenciadoEProfissionais
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As credenciadoPesqArq3ED
        
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As credenciadoPesqArq3ED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped True makes the message body a single element named consultaSimples in the given
    ''' namespace, with arg0 as its child. The wrapper name and namespace must match the service's
    ''' operation exactly, or the reply cannot be matched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        ''' <summary>
        ''' Unqualified form writes the child element as plain arg0 without a namespace prefix, even
        ''' though the wrapper element is namespaced.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoArq3ED
        
        ''' <summary>
        ''' The parameterless constructor leaves arg0 as Nothing. The caller must assign it before
        ''' sending, or no arg0 element is written.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's reference as it is, with no validation, so Nothing is accepted here
        ''' too.
        ''' </summary>
        Public Sub New(ByVal arg0 As credenciadoArq3ED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reads the consultaSimplesResponse wrapper element and places its single child into [return].
    ''' The brackets escape the Visual Basic keyword Return, while the XML element is still named
    ''' return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As credenciadoArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As credenciadoArq3ED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as consultaSimplesRequest but wrapped as consulta and taking a
    ''' credenciadoPesqArq3ED. The reply, consultaResponse1, still carries one credenciadoArq3ED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class consultaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoPesqArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As credenciadoPesqArq3ED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As credenciadoArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As credenciadoArq3ED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The conta call uses the same argument type as consulta and lista, but its reply is a single
    ''' count-like Long instead of records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="conta", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class contaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoPesqArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As credenciadoPesqArq3ED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaResponse", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class contaResponse1
        
        ''' <summary>
        ''' A Long cannot be Nothing, and this member has no Specified flag, so if the reply lacks a
        ''' return element the field keeps the 0 from construction and that cannot be told apart
        ''' from a real 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends two body parts in a fixed order, arg0 (Order 0) and then arg1 (Order 1), inside a
    ''' lista wrapper. Swapping the Order values changes the element sequence the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoPesqArq3ED
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As credenciadoPesqArq3ED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' Putting XmlElement("return") on an array writes each item as its own return element
        ''' directly inside the wrapper, with no container element. For example, an array of three
        ''' records reads and writes as three sibling return elements inside listaResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As credenciadoArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the caller's array rather than a copy, so changing its elements
        ''' afterwards changes what this response holds.
        ''' </summary>
        Public Sub New(ByVal [return]() As credenciadoArq3ED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same two arguments and Order values as listaRequest. Only the wrapper name differs,
    ''' and that name selects the operation on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCredenciadoEProfissionais", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class listaCredenciadoEProfissionaisRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoPesqArq3ED
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As credenciadoPesqArq3ED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the same flattened array of return elements as listaResponse, with credenciadoArq3ED
    ''' items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCredenciadoEProfissionaisResponse", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class listaCredenciadoEProfissionaisResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As credenciadoArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As credenciadoArq3ED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps a single validaCredenciadoED as arg0. Its reply, validaCredenciadoResponse1, carries
    ''' one credenciadoArq3ED rather than an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaCredenciado", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class validaCredenciadoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As validaCredenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As validaCredenciadoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaCredenciadoResponse", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class validaCredenciadoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As credenciadoArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As credenciadoArq3ED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Takes the same validaCredenciadoED argument as validaCredenciadoRequest. Only the wrapper
    ''' name validaCredenciadoAtividades tells the two calls apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaCredenciadoAtividades", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class validaCredenciadoAtividadesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As validaCredenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As validaCredenciadoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns one credenciadoArq3ED. The reply element must be named
    ''' validaCredenciadoAtividadesResponse for the body to be mapped into [return].
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaCredenciadoAtividadesResponse", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class validaCredenciadoAtividadesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As credenciadoArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As credenciadoArq3ED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The argument and each returned item are both tipoCredenciadoED, so the same type serves as
    ''' the query sent and as the rows received.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoCredenciado", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class listaTipoCredenciadoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoCredenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoCredenciadoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoCredenciadoResponse", WrapperNamespace:="http://credenciado.soldaren.procergs.com/", IsWrapped:=true)>  _
    Public Class listaTipoCredenciadoResponse
        
        ''' <summary>
        ''' The array is flattened the same way as listaResponse: each tipoCredenciadoED is a
        ''' separate return element directly under listaTipoCredenciadoResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.soldaren.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoCredenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference without copying or checking it, so an array of
        ''' length 0 and Nothing are both kept exactly as passed.
        ''' </summary>
        Public Sub New(ByVal [return]() As tipoCredenciadoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
