' Defines the data classes that System.Xml.Serialization maps to and from XML message elements: a
' session record, an owner record, a paging record, a one-argument wrapper, a response wrapper,
' and a subclass that adds session data to a restrictions record. Each property has one private
' backing field, and every setter stores the value and then calls RaisePropertyChanged, which
' raises PropertyChanged with the property name as a literal string. The classes nest: an owner or
' restrictions record carries a sessionED, and the response wrapper carries a restrictions record,
' so serialization walks down through these properties. Optional value-typed members are paired
' with an XmlIgnore'd ...Specified Boolean that decides whether their element is written at all.
' Option Strict Off lets callers assign wider numeric types into these properties, so an
' out-of-range value fails at run time, not compile time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Diagnostics


Namespace VeiVeiculoWS
    
    ''' <summary>
    ''' Holds session and login data as 21 serialized elements, written in the sequence given by
    ''' their Order values 0 through 20, plus four Specified flags that never become elements
    ''' themselves. It travels nested inside other messages as dadosSessao. XmlSerializer does not
    ''' preserve object identity: one instance assigned to two parents is written as two identical
    ''' elements and read back as two separate objects.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Items are typed Object, so XmlSerializer writes each one with an xsi:type naming its
        ''' runtime type, and an item whose type the serializer does not know makes serialization
        ''' throw.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        ''' <summary>
        ''' No Specified companion exists for this field, so SOE_CodOrganizacao is always written;
        ''' an instance nobody filled in sends 0 rather than leaving the element out.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes SOE_CodRetorno only while this flag is True, and sets the flag to
        ''' True when it reads the element. Assigning SOE_CodRetorno never touches it.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_IdeDocLogonField As String
        
        ''' <summary>
        ''' Same layout as sOE_AcoesField: Object items, each tagged with its runtime type when
        ''' written.
        ''' </summary>
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' Always serialized because it has no Specified flag; the Long range lets values above
        ''' Integer.MaxValue (2147483647) pass through unchanged.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        ''' <summary>
        ''' Controls whether SOE_NrDiasPrazoOpe is emitted; left False, a stored value such as 30 is
        ''' silently dropped from the output.
        ''' </summary>
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date is a value type, so until it is assigned this holds Date.MinValue; it reaches the
        ''' XML only when sOE_PrazoSisFieldSpecified is True.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        ''' <summary>
        ''' Flag that gates serialization of SOE_PrazoSis, and the only way to tell "no date sent"
        ''' apart from Date.MinValue after reading.
        ''' </summary>
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        ''' <summary>
        ''' Written on every serialization because it has no Specified flag, as 0 when unset.
        ''' </summary>
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        ''' <summary>
        ''' Gates SOE_Usuario; without it the Integer default 0 could not be told apart from an
        ''' absent user code.
        ''' </summary>
        Private sOE_UsuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Always written, as false by default, since a Boolean element here has no Specified
        ''' companion.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        ''' <summary>
        ''' Order fixes this element's position in the output sequence, and Unqualified writes the
        ''' child element without a namespace. The serializer requires Order on every element of a
        ''' class once any one has it, so a new property here needs its own Order value.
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
        ''' Placing XmlElement on an array writes each item directly as a repeated SOE_Acoes
        ''' element, with no wrapping element. IsNullable makes a Nothing item appear as an element
        ''' marked xsi:nil. A Nothing array writes no elements, so readers must expect Nothing when
        ''' none arrive.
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
        ''' Because this Integer cannot be Nothing, whether the element is sent depends only on
        ''' SOE_CodRetornoSpecified, not on the value stored.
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
        ''' Example: setting SOE_CodRetorno = 5 while this stays False produces no SOE_CodRetorno
        ''' element. Setting it to True as well produces the element with 5. The flag raises its own
        ''' change notification, separate from the value's.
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
        ''' Serialized the same way as SOE_Acoes: one unwrapped SOE_Lista element per item, with nil
        ''' elements for Nothing entries.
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
        ''' Written as an XML dateTime, but only when SOE_PrazoSisSpecified is True; otherwise the
        ''' element is omitted whatever date is stored.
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
        
        ''' <summary>
        ''' Handlers see a notification on every property assignment, including the ones
        ''' XmlSerializer makes while reading a message, so a handler attached before
        ''' deserialization fires once per element read.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter after the field is assigned, so handlers already see the new
        ''' value. No equality check is made, so assigning the same value again still notifies.
        ''' RaiseEvent does nothing when no handler is attached. The name passed is a literal, so
        ''' renaming a property needs the matching string changed too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Owner record with ten serialized elements (Order 0 through 9) and two Specified flags. It
    ''' nests the controle types, a sessionED and an enderecoArq3ED as child elements. Child
    ''' references that are Nothing are left out of the output.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class proprietarioArq3ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backs controle. It has the same type as controlePropriedadesField but is a separate
        ''' element written first (Order 0), so the two can hold different instances.
        ''' </summary>
        Private controleField As controlePropriedades
        
        ''' <summary>
        ''' Backs the controlePropriedades property, which shares its name with its own type and is
        ''' written at Order 1.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades
        
        Private cpfCnpjField As String
        
        ''' <summary>
        ''' The session data nested in this record. It is serialized as a full sessionED element
        ''' tree, with that class's own element order and Specified rules.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private designacaoField As String
        
        Private enderecoField As enderecoArq3ED
        
        ''' <summary>
        ''' SByte holds -128 to 127. Under Option Strict Off, assigning an Integer such as 200 into
        ''' fisJur compiles but throws OverflowException at run time when VB's integer overflow
        ''' checks are on.
        ''' </summary>
        Private fisJurField As SByte
        
        ''' <summary>
        ''' Gates fisJur; without it a stored 0 and "not sent" look the same to the receiver.
        ''' </summary>
        Private fisJurFieldSpecified As Boolean
        
        Private nomeProprietarioField As String
        
        Private nroIdentField As String
        
        ''' <summary>
        ''' Also SByte, so the same -128 to 127 range and run-time overflow on wider assignments
        ''' apply.
        ''' </summary>
        Private tipoPosseField As SByte
        
        ''' <summary>
        ''' The tipoPosse element is written only while this is True; reading a message that
        ''' contains tipoPosse sets it to True.
        ''' </summary>
        Private tipoPosseFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controle() As controlePropriedades
            Get
                Return Me.controleField
            End Get
            Set
                Me.controleField = value
                Me.RaisePropertyChanged("controle")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cpfCnpj() As String
            Get
                Return Me.cpfCnpjField
            End Get
            Set
                Me.cpfCnpjField = value
                Me.RaisePropertyChanged("cpfCnpj")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property designacao() As String
            Get
                Return Me.designacaoField
            End Get
            Set
                Me.designacaoField = value
                Me.RaisePropertyChanged("designacao")
            End Set
        End Property
        
        ''' <summary>
        ''' The nested address object; when Nothing, no endereco element is produced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property endereco() As enderecoArq3ED
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property fisJur() As SByte
            Get
                Return Me.fisJurField
            End Get
            Set
                Me.fisJurField = value
                Me.RaisePropertyChanged("fisJur")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property fisJurSpecified() As Boolean
            Get
                Return Me.fisJurFieldSpecified
            End Get
            Set
                Me.fisJurFieldSpecified = value
                Me.RaisePropertyChanged("fisJurSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeProprietario() As String
            Get
                Return Me.nomeProprietarioField
            End Get
            Set
                Me.nomeProprietarioField = value
                Me.RaisePropertyChanged("nomeProprietario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIdent() As String
            Get
                Return Me.nroIdentField
            End Get
            Set
                Me.nroIdentField = value
                Me.RaisePropertyChanged("nroIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tipoPosse() As SByte
            Get
                Return Me.tipoPosseField
            End Get
            Set
                Me.tipoPosseField = value
                Me.RaisePropertyChanged("tipoPosse")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoPosseSpecified() As Boolean
            Get
                Return Me.tipoPosseFieldSpecified
            End Get
            Set
                Me.tipoPosseFieldSpecified = value
                Me.RaisePropertyChanged("tipoPosseSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Paging record: listaOrdem carries the ordered items, and three Integer counters sit beside
    ''' it. Each counter is written only when its Specified flag is set, so a sender can supply only
    ''' some of them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class propListaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Object items, each written with an xsi:type naming its runtime type; every such type
        ''' must be known to the serializer.
        ''' </summary>
        Private listaOrdemField() As Object
        
        Private qtdeRegField As Integer
        
        Private qtdeRegFieldSpecified As Boolean
        
        Private regInicialField As Integer
        
        Private regInicialFieldSpecified As Boolean
        
        Private totalRegField As Integer
        
        Private totalRegFieldSpecified As Boolean
        
        ''' <summary>
        ''' Writes each array item as its own listaOrdem element with no wrapper, and a Nothing item
        ''' as an xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaOrdem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property listaOrdem() As Object()
            Get
                Return Me.listaOrdemField
            End Get
            Set
                Me.listaOrdemField = value
                Me.RaisePropertyChanged("listaOrdem")
            End Set
        End Property
        
        ''' <summary>
        ''' With qtdeRegSpecified False this value is not sent at all, even if it is nonzero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property qtdeReg() As Integer
            Get
                Return Me.qtdeRegField
            End Get
            Set
                Me.qtdeRegField = value
                Me.RaisePropertyChanged("qtdeReg")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: qtdeReg = 50 with this False sends no qtdeReg element; setting it to True sends
        ''' qtdeReg with 50.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdeRegSpecified() As Boolean
            Get
                Return Me.qtdeRegFieldSpecified
            End Get
            Set
                Me.qtdeRegFieldSpecified = value
                Me.RaisePropertyChanged("qtdeRegSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A start index of 0 is only sent when regInicialSpecified is True; otherwise 0 and absent
        ''' are indistinguishable on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property regInicial() As Integer
            Get
                Return Me.regInicialField
            End Get
            Set
                Me.regInicialField = value
                Me.RaisePropertyChanged("regInicial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property regInicialSpecified() As Boolean
            Get
                Return Me.regInicialFieldSpecified
            End Get
            Set
                Me.regInicialFieldSpecified = value
                Me.RaisePropertyChanged("regInicialSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Read back from a message, this stays 0 and totalRegSpecified stays False when the
        ''' element was missing, so check the flag before trusting a 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property totalReg() As Integer
            Get
                Return Me.totalRegField
            End Get
            Set
                Me.totalRegField = value
                Me.RaisePropertyChanged("totalReg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRegSpecified() As Boolean
            Get
                Return Me.totalRegFieldSpecified
            End Get
            Set
                Me.totalRegFieldSpecified = value
                Me.RaisePropertyChanged("totalRegSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps a single veiculoPesqArq3ED as its only child element, arg0, so the message body has
    ''' exactly one element under the wrapper.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaPessoasPosseVeiculo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The wrapped argument; when Nothing the wrapper is written empty.
        ''' </summary>
        Private arg0Field As veiculoPesqArq3ED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoPesqArq3ED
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
    ''' Holds one restricoesArq3ED under a child element named return. Readers get the result
    ''' through the [return] property and should expect Nothing when the element was absent.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pesquisaRestricoesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As restricoesArq3ED
        
        ''' <summary>
        ''' Square brackets let the VB keyword Return serve as the property name. The XML element
        ''' name follows the property name, which gives return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As restricoesArq3ED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification uses "return" without brackets, matching the name listeners see
                ' for this property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds a sessionED element to the members it inherits from restricoesED. It does not declare
    ''' its own event or RaisePropertyChanged, so its setter relies on the one it inherits.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class restricoesArq3ED
        Inherits restricoesED
        
        ''' <summary>
        ''' Session data carried with the restrictions record, serialized as a nested sessionED
        ''' element tree.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Order 0 applies within this derived class's own elements. XmlSerializer writes the
        ''' inherited base-class elements before this one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' Calls the RaisePropertyChanged that restricoesED provides, so the notification
                ' goes through the base class's PropertyChanged event.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
    End Class
    
End Namespace
