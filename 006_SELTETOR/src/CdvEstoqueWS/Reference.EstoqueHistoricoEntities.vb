' Defines XML-serializable data classes: three classes holding arg0/arg1/arg2 values, three reply
' classes, a history record and a session record. XmlSerializer maps each public property to an
' unqualified child element, in the sequence given by its Order value, under the XML namespace set
' on the class. Every property setter stores into a private backing field and then calls
' RaisePropertyChanged with the property's name, so bound views see each assignment. Value-type
' properties that may be absent are paired with an XmlIgnore'd Specified flag, which the caller
' must set along with the value for the element to be written. Option Strict Off allows implicit
' narrowing conversions and late binding anywhere in this file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvEstoqueWS

    ''' <summary>
    ''' Holds three values that serialize in the order arg0, arg1, arg2. XmlType puts the type in
    ''' the class's namespace, while Form Unqualified leaves the child elements with none.
    ''' DebuggerStepThrough makes the debugger step over these accessors rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class baixaItensEstoque
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Because XmlElement sits on an array, each item becomes its own sibling arg0 element with
        ''' no wrapping list element. A Nothing array and an empty array both produce no arg0
        ''' element at all.
        ''' </summary>
        Private arg0Field() As estoqueED

        ''' <summary>
        ''' Written only when arg1FieldSpecified is True. With that flag False the XML carries no
        ''' arg1 element, rather than an arg1 of False.
        ''' </summary>
        Private arg1Field As Boolean

        ''' <summary>
        ''' XmlSerializer sets this to True when a parsed document contains arg1. A caller building
        ''' an instance to send must set it explicitly, because assigning arg1 does not touch it.
        ''' </summary>
        Private arg1FieldSpecified As Boolean

        ''' <summary>
        ''' When this is Nothing the arg2 element is left out entirely, since the element is not
        ''' marked nullable.
        ''' </summary>
        Private arg2Field As notaFiscalED

        ''' <summary>
        ''' The getter hands back the stored array itself. Changing its items in place therefore
        ''' alters what gets serialized, without going through the setter or raising
        ''' PropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED()
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Fires on every assignment, even when the same array is assigned again, because
                ' nothing compares the old and new values.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places arg1 between the arg0 items and arg2. Example: two estoqueED items, arg1
        ''' True with arg1Specified True, and a non-Nothing arg2 serialize as arg0, arg0, arg1,
        ''' arg2. With arg1Specified False the same object gives arg0, arg0, arg2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As Boolean
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer recognizes the
        ''' member-name-plus-Specified pattern and reads the flag to decide whether arg1 is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property arg1Specified() As Boolean
            Get
                Return Me.arg1FieldSpecified
            End Get
            Set
                Me.arg1FieldSpecified = value
                Me.RaisePropertyChanged("arg1Specified")
            End Set
        End Property

        ''' <summary>
        ''' Order 2 makes arg2 the last child element. Its nested contents are laid out by the
        ''' notaFiscalED type's own serialization attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property arg2() As notaFiscalED
            Get
                Return Me.arg2Field
            End Get
            Set
                Me.arg2Field = value
                Me.RaisePropertyChanged("arg2")
            End Set
        End Property

        ''' <summary>
        ''' RaiseEvent with no handlers attached does nothing in Visual Basic, so setters behave the
        ''' same before any binding exists.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can report its own changes through the same event. The
        ''' name passed in goes into PropertyChangedEventArgs unchecked, so a misspelled name
        ''' reaches handlers exactly as given.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no data members, so it serializes as an empty element. Reading XML into it only shows
    ''' that the element was present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class montaEstoqueResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Wraps a single estoqueHistoricoED under an element named return. Because return is a Visual
    ''' Basic keyword, the property name has to be bracketed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class incluiHistoricoResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing when the parsed XML has no return element.
        ''' </summary>
        Private returnField As estoqueHistoricoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As estoqueHistoricoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The brackets are only escaping syntax, so the name reported to handlers is
                ' return, matching the XML element name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Partial Public Class estoqueHistoricoED
        Inherits baseOrgCdvED

        ''' <summary>
        ''' The four Long and Date values here each come with a Specified flag. Because the class
        ''' inherits baseOrgCdvED, XmlSerializer writes the base class's elements first, then these
        ''' four in Order 0 to 3. This type uses a different XML namespace from the wrapper classes
        ''' that carry it.
        ''' </summary>
        Private codSitPecaEstoqueField As Long

        ''' <summary>
        ''' Without this flag a Long of 0 could not be told apart from an absent element. For
        ''' example, codSitPecaEstoque = 0 with the flag True writes a codSitPecaEstoque element
        ''' holding 0, while the flag False writes nothing.
        ''' </summary>
        Private codSitPecaEstoqueFieldSpecified As Boolean

        ''' <summary>
        ''' Serialized as an xs:dateTime string. If its Specified flag is False when written, the
        ''' element is omitted. If the element is absent when read, the property keeps Date's
        ''' default of midnight, 1 January of year 1.
        ''' </summary>
        Private dthInclusaoHistoricoField As Date

        Private dthInclusaoHistoricoFieldSpecified As Boolean

        ''' <summary>
        ''' Same presence rule as codSitPecaEstoque: a reader cannot trust a 0 here unless
        ''' nroIntEstoqueFieldSpecified is True.
        ''' </summary>
        Private nroIntEstoqueField As Long

        Private nroIntEstoqueFieldSpecified As Boolean

        ''' <summary>
        ''' Fourth and last element of this type (Order 3). It follows the same value-plus-flag rule
        ''' as the other Long fields.
        ''' </summary>
        Private nroIntEstoqueHistoricoField As Long

        Private nroIntEstoqueHistoricoFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codSitPecaEstoque() As Long
            Get
                Return Me.codSitPecaEstoqueField
            End Get
            Set
                Me.codSitPecaEstoqueField = value
                ' Assigning a value leaves codSitPecaEstoqueSpecified unchanged, so code building
                ' a record to send must set both, or the value is silently left out of the XML.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthInclusaoHistorico() As Date
            Get
                Return Me.dthInclusaoHistoricoField
            End Get
            Set
                Me.dthInclusaoHistoricoField = value
                ' The value and its Specified flag raise separate notifications, so a handler may
                ' see the date change while the flag is still False.
                Me.RaisePropertyChanged("dthInclusaoHistorico")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInclusaoHistoricoSpecified() As Boolean
            Get
                Return Me.dthInclusaoHistoricoFieldSpecified
            End Get
            Set
                Me.dthInclusaoHistoricoFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoHistoricoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntEstoque() As Long
            Get
                Return Me.nroIntEstoqueField
            End Get
            Set
                ' Changes only the stored number. Whether it is serialized still depends on
                ' nroIntEstoqueSpecified.
                Me.nroIntEstoqueField = value
                Me.RaisePropertyChanged("nroIntEstoque")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntEstoqueHistorico() As Long
            Get
                Return Me.nroIntEstoqueHistoricoField
            End Get
            Set
                Me.nroIntEstoqueHistoricoField = value
                Me.RaisePropertyChanged("nroIntEstoqueHistorico")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueHistoricoSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueHistoricoFieldSpecified
            End Get
            Set
                Me.nroIntEstoqueHistoricoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueHistoricoSpecified")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries one estoqueHistoricoED as its only child, arg0. The same record type comes back in
    ''' incluiHistoricoResponse under the return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class incluiHistorico
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' When this is Nothing, no arg0 element is written, because the element is not marked
        ''' nullable.
        ''' </summary>
        Private arg0Field As estoqueHistoricoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueHistoricoED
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
    ''' Like montaEstoqueResponse, it declares no data and serializes as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class validaNaoAceitosResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Takes a repeated list and a single item of the same type, estoqueEntradaED. In the XML, all
    ''' arg0 items come first, followed by at most one arg1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class validaNaoAceitos
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Written unwrapped, so three entries give three consecutive arg0 elements. A Nothing or
        ''' empty array gives none.
        ''' </summary>
        Private arg0Field() As estoqueEntradaED

        ''' <summary>
        ''' When this is Nothing, no arg1 element is written, so a reader cannot tell Nothing apart
        ''' from "not sent".
        ''' </summary>
        Private arg1Field As estoqueEntradaED

        ''' <summary>
        ''' The explicit element name arg0 on the array attribute names each item element. There is
        ''' no separate container element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED()
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As estoqueEntradaED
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
    ''' Holds 21 serialized properties in Order 0 to 20, plus four XmlIgnore'd Specified flags.
    ''' Element names come from the public property names, not from the lower-case backing fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class sessionED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Every String here is omitted from the XML when Nothing, because none of these string
        ''' elements is marked nullable.
        ''' </summary>
        Private sES_MensagemField As String

        Private sES_Nro_IPField As String

        ''' <summary>
        ''' Because the item type is Object, each item is written with an xsi:type attribute naming
        ''' its runtime type. XmlSerializer can only write item types it knows; IsNullable True
        ''' makes a Nothing item appear as an element with xsi:nil.
        ''' </summary>
        Private sOE_AcoesField() As Object

        ''' <summary>
        ''' Has no Specified flag, so this Integer is always written and an unset instance sends 0.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer

        Private sOE_CodRetornoField As Integer

        ''' <summary>
        ''' Controls whether SOE_CodRetorno is written. After reading, it shows whether the element
        ''' was actually present.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean

        Private sOE_EmailLogonField As String

        Private sOE_IdeDocLogonField As String

        Private sOE_ListaField() As Object

        ''' <summary>
        ''' Like SOE_CodOrganizacao, this Long has no flag and is always serialized, with 0 when
        ''' never assigned.
        ''' </summary>
        Private sOE_MatriculaField As Long

        Private sOE_MsgPrazoOpeField As String

        Private sOE_Nome_UsuarioField As String

        Private sOE_NrDiasPrazoOpeField As Integer

        ''' <summary>
        ''' Paired with sOE_NrDiasPrazoOpeField. Leaving it False omits the day count even if a
        ''' number was assigned.
        ''' </summary>
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean

        ''' <summary>
        ''' Date value whose presence is governed by sOE_PrazoSisFieldSpecified. When absent it
        ''' reads as the default Date, midnight of 1 January, year 1.
        ''' </summary>
        Private sOE_PrazoSisField As Date

        Private sOE_PrazoSisFieldSpecified As Boolean

        Private sOE_SetorField As String

        Private sOE_SiglaOrganizacaoField As String

        Private sOE_SistemaField As String

        Private sOE_TicketField As String

        ''' <summary>
        ''' Written on every serialization, since it has no Specified companion.
        ''' </summary>
        Private sOE_TipoAutenticacaoField As Integer

        Private sOE_TipoDocLogonField As String

        Private sOE_UsuarioField As Integer

        ''' <summary>
        ''' Without this flag set, SOE_Usuario is not written, so a nonzero user number assigned
        ''' alone never leaves the object.
        ''' </summary>
        Private sOE_UsuarioFieldSpecified As Boolean

        ''' <summary>
        ''' A Boolean with no flag: it always appears in the XML, as False unless it was set.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean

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
        ''' Each array item becomes a separate SOE_Acoes element. Example: an array of {1, Nothing}
        ''' gives two SOE_Acoes elements, the second marked xsi:nil.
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
        ''' Order 4 slot. It is skipped entirely on output when SOE_CodRetornoSpecified is False.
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
        ''' Same unwrapped, nullable Object-array layout as SOE_Acoes, placed at Order 7 between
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

        ''' <summary>
        ''' Paired with SOE_NrDiasPrazoOpeSpecified. Setting only this property changes the object
        ''' but not the serialized output.
        ''' </summary>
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
        ''' Written as xs:dateTime when SOE_PrazoSisSpecified is True. The setter leaves that flag
        ''' as it was.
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

        ''' <summary>
        ''' Order 19 value. It reaches the XML only if SOE_UsuarioSpecified is also True.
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
        ''' Last element (Order 20), always written because it has no Specified flag.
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
        ''' Every setter in sessionED routes through here, so one assignment raises exactly one
        ''' PropertyChanged, named after the public property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
