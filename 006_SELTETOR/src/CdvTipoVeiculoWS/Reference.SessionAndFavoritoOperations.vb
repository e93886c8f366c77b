' Defines the XML message bodies that XmlSerializer and WCF read and write when talking to the
' remote service whose namespace these types declare. The classes with arg0 and arg1 properties
' carry call arguments, and the classes with a single [return] property carry results. sessionED
' is a flat record of session fields, and consultaSimplesRequest is a WCF message contract that
' wraps a tipoVeiculoED in a consultaSimples element for an outgoing call. Every class apart from
' consultaSimplesRequest keeps one private backing field per property. Every setter stores the
' value and then raises PropertyChanged with the property's name, so listeners see each change
' after it is applied. Element order in the XML comes from the Order values on the attributes, not
' from declaration order.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvTipoVeiculoWS
    
    ''' <summary>
    ''' Body with one argument, arg0, holding a tipoVeiculoED. The XmlType namespace puts the type
    ''' in the service namespace, while the Unqualified form below keeps its child element without a
    ''' prefix. Changing either attribute changes the XML the serializer reads and writes.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class consultaSimples
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for arg0. It stays Nothing until the setter runs, and XmlSerializer leaves
        ''' out a Nothing arg0 element entirely because the element is not marked nullable.
        ''' </summary>
        Private arg0Field As tipoVeiculoED
        
        ''' <summary>
        ''' Order:=0 makes arg0 the first child element. Once any member of a type has an Order,
        ''' XmlSerializer requires every serialized member of that type to have one, so a new
        ''' property added here needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoVeiculoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads arg0
                ' back sees the new value. The event fires on every set, even when the new value
                ' equals the old one.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements binds this event to INotifyPropertyChanged, which is the interface
        ''' data-binding code subscribes through. Subscribers receive the name string passed to
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this. VB's RaiseEvent does nothing when no handler is attached. When
        ''' handlers are attached, they run synchronously inside the setter, so an exception from a
        ''' handler surfaces from the property assignment after the field has already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Two-argument body: arg0 carries a tipoVeiculoFavoritoED and arg1 a propriedadesLista,
    ''' written in that order.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class listaNaoFavoritos
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As tipoVeiculoFavoritoED
        
        ''' <summary>
        ''' Backing field for arg1. Like arg0, it is omitted from the XML while it is Nothing.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoVeiculoFavoritoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 places arg1 after arg0 in the XML. Swapping the two Order values would reverse
        ''' the element sequence without touching the declaration order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                ' This literal must match the property name exactly, because listeners compare it
                ' against property names. Renaming the property without updating the literal would
                ' send notifications under the old name.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Body whose only content is a numeric return element of type Long.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class contaFavoritoResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Long is a value type, so this field starts at 0 and has no Specified flag. The return
        ''' element is therefore always written. When a received message lacks the element, the
        ''' property still reads 0, which looks the same as an explicit zero.
        ''' </summary>
        Private returnField As Long
        
        ''' <summary>
        ''' The brackets let a VB keyword serve as the property name. The XML element and the
        ''' notified name are both plain return, without brackets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Long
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-argument body holding one tipoVeiculoFavoritoED as arg0. It has the same shape as
    ''' consultaSimplesFavorito and alteraFavorito; they differ only in class name, and therefore in
    ''' the XML type name each maps to.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class contaFavorito
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As tipoVeiculoFavoritoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoVeiculoFavoritoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Body pairing a pecaED (arg0) with a String (arg1).
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class listaTipoVeiculoComponentesAdicionais
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As pecaED
        
        ''' <summary>
        ''' For arg1, Nothing leaves the element out of the XML, while an empty string is still
        ''' written as an empty arg1 element. The two cases can therefore be told apart in the XML.
        ''' </summary>
        Private arg1Field As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pecaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As String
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Body with one return element holding a tipoVeiculoFavoritoED.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class consultaSimplesFavoritoResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Because this is a reference type, the field stays Nothing when the incoming XML has no
        ''' return element. Readers of [return] must handle Nothing rather than expect an empty
        ''' object.
        ''' </summary>
        Private returnField As tipoVeiculoFavoritoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As tipoVeiculoFavoritoED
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a single tipoVeiculoFavoritoED under an unqualified arg0 element at Order 0.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class consultaSimplesFavorito
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As tipoVeiculoFavoritoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoVeiculoFavoritoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same single-return shape as consultaSimplesFavoritoResponse, mapped to its own XML type
    ''' name.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class alteraFavoritoResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As tipoVeiculoFavoritoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As tipoVeiculoFavoritoED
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-argument body for a tipoVeiculoFavoritoED. As with the other arg0 holders, setting
    ''' arg0 to Nothing removes the element from the output.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class alteraFavorito
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As tipoVeiculoFavoritoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoVeiculoFavoritoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Flat record of 21 serialized elements, numbered Order 0 through 20. Four XmlIgnore flags
    ''' decide whether the optional numeric and date elements are written. The class holds nothing
    ''' beyond storage and change notification.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/")>  _
    Public Class sessionED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Untyped item array. XmlSerializer writes each item with an xsi:type attribute naming its
        ''' runtime type, so the receiver can tell the items apart.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Companion flag for a value-type field. It starts False, which keeps the matching element
        ''' out of the XML whatever its value.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_ListaField() As Object
        
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Date field defaults to Date.MinValue. It reaches the XML only when
        ''' sOE_PrazoSisFieldSpecified is True.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        Private sOE_VerificaAutorizacaoField As Boolean
        
        ''' <summary>
        ''' Order 0 and 1 put the two SES_ elements before every SOE_ element in the serialized
        ''' record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property
        
        ''' <summary>
        ''' Because XmlElement rather than XmlArray is applied to an array, items are written as
        ''' repeated sibling SOE_Acoes elements with no wrapping element; two items, for example,
        ''' give two consecutive SOE_Acoes elements. IsNullable:=true makes a Nothing item appear as
        ''' an element marked xsi:nil instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with no Specified companion, so it is always serialized, as 0 when never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Optional element: SOE_CodRetorno is written only while SOE_CodRetornoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag itself out of the XML, but XmlSerializer still consults it
        ''' through the name-plus-Specified convention. On output it decides whether SOE_CodRetorno
        ''' is emitted. On input it is set True when the element arrives, so False after reading
        ''' means the element was absent and the 0 in SOE_CodRetorno was not received.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same repeated-element layout as SOE_Acoes, placed at Order 7 between
        ''' SOE_IdeDocLogon and SOE_Matricula.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        ''' <summary>
        ''' Long without a Specified flag, so it is always sent, defaulting to 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls SOE_NrDiasPrazoOpe in the same way SOE_CodRetornoSpecified controls
        ''' SOE_CodRetorno. Setting only the number leaves the element unsent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' When received XML lacks this element, the property keeps Date.MinValue and
        ''' SOE_PrazoSisSpecified stays False. Check the flag before relying on the date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        ''' <summary>
        ''' Always serialized, like the other unflagged Integers; 0 is written when nothing was
        ''' assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' Optional, like SOE_CodRetorno. Assigning SOE_Usuario = 42 while SOE_UsuarioSpecified is
        ''' still False sends no SOE_Usuario element at all, so both must be set for 42 to appear in
        ''' the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean without a Specified flag, so it is always written, as false when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Handlers run synchronously with whatever literal the setter passes. The Specified flags
        ''' also notify here, even though they are not serialized.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF message contract rather than an XmlSerializer data type. IsWrapped with WrapperName
    ''' consultaSimples places the body members inside a consultaSimples element in the service
    ''' namespace, the same element name the consultaSimples class maps to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://tipoveiculo.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        ''' <summary>
        ''' A public field, not a property, so assigning it raises no change notification.
        ''' MessageBodyMember Order:=0 makes it the first child of the wrapper, and the Unqualified
        ''' form writes it as a bare arg0 element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoveiculo.cdv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoVeiculoED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing until a caller assigns the field directly.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Overload that stores the caller's tipoVeiculoED in the field, so a request can be built
        ''' in one expression. Me.arg0 separates the field from the parameter of the same name.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoVeiculoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
End Namespace
