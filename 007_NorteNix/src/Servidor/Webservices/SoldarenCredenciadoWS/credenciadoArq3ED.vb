' Describes a record that travels as literal XML in the namespace declared on the type, built from
' nested session, address, professional, activity-type, phone and credentialed-type records. The
' Order values fix element order from 0 to 15. The value-type fields codMunic, seqAtu, situacao
' and tipoEmpresa each pair with a Specified flag that decides whether their element is written.
' Array properties are written as repeated sibling elements with no wrapper element.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Servidor.Webservices.SoldarenCredenciadoWS

    ''' <summary>
    ''' XmlInclude lets XmlSerializer accept a credenciadoPesqArq3ED wherever this type is declared,
    ''' marking it with xsi:type. Without it, serializing that subtype through this type throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://credenciado.soldaren.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(credenciadoPesqArq3ED))>  _
    Public Class credenciadoArq3ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private cnpjField As String

        Private codClienteField As String

        Private codMunicField As Integer

        ''' <summary>
        ''' Every Specified field starts as False, so a new instance omits its paired value until
        ''' the flag is set to True.
        ''' </summary>
        Private codMunicFieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        Private emailCredenField As String

        Private enderecoCredenciadoField As enderecoED

        Private inscrEstadualField As String

        Private lstProfissionalField() As profissionalED

        Private lstTipoAtividadeField() As tipoAtividadeCredenciadoED

        Private nomeFantasiaField As String

        Private razaoSocialField As String

        Private seqAtuField As Long

        Private seqAtuFieldSpecified As Boolean

        Private situacaoField As SByte

        Private situacaoFieldSpecified As Boolean

        Private telefoneCredenciadoField() As foneED

        Private tipoCredenciadoEDField As tipoCredenciadoED

        Private tipoEmpresaField As SByte

        Private tipoEmpresaFieldSpecified As Boolean

        ''' <summary>
        ''' Form Unqualified writes child elements with no namespace. Once any property uses Order,
        ''' XmlSerializer requires Order on every element property, so a new property needs one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cnpj() As String
            Get
                Return Me.cnpjField
            End Get
            Set
                Me.cnpjField = value
                Me.RaisePropertyChanged("cnpj")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCliente() As String
            Get
                Return Me.codClienteField
            End Get
            Set
                Me.codClienteField = value
                Me.RaisePropertyChanged("codCliente")
            End Set
        End Property

        ''' <summary>
        ''' Example: setting codMunic to 3550 alone leaves codMunicSpecified False, and no codMunic
        ''' element is written. Setting codMunicSpecified to True as well writes it. On reading, the
        ''' flag is True only if the element was present, so 0 with False means absent, not zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer only reads it when writing
        ''' and sets it when reading.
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
        ''' Reference-typed elements without IsNullable, like this one, are left out entirely when
        ''' Nothing.
        ''' </summary>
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
        Public Property emailCreden() As String
            Get
                Return Me.emailCredenField
            End Get
            Set
                Me.emailCredenField = value
                Me.RaisePropertyChanged("emailCreden")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property enderecoCredenciado() As enderecoED
            Get
                Return Me.enderecoCredenciadoField
            End Get
            Set
                Me.enderecoCredenciadoField = value
                Me.RaisePropertyChanged("enderecoCredenciado")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property inscrEstadual() As String
            Get
                Return Me.inscrEstadualField
            End Get
            Set
                Me.inscrEstadualField = value
                Me.RaisePropertyChanged("inscrEstadual")
            End Set
        End Property

        ''' <summary>
        ''' Each profissionalED becomes its own lstProfissional element directly under this record.
        ''' IsNullable lets a Nothing entry appear as an xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lstProfissional", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property lstProfissional() As profissionalED()
            Get
                Return Me.lstProfissionalField
            End Get
            Set
                ' Raised when the array is replaced; changing an entry inside the array raises
                ' nothing on this record.
                Me.lstProfissionalField = value
                Me.RaisePropertyChanged("lstProfissional")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("lstTipoAtividade", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property lstTipoAtividade() As tipoAtividadeCredenciadoED()
            Get
                Return Me.lstTipoAtividadeField
            End Get
            Set
                Me.lstTipoAtividadeField = value
                Me.RaisePropertyChanged("lstTipoAtividade")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nomeFantasia() As String
            Get
                Return Me.nomeFantasiaField
            End Get
            Set
                Me.nomeFantasiaField = value
                Me.RaisePropertyChanged("nomeFantasia")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property razaoSocial() As String
            Get
                Return Me.razaoSocialField
            End Get
            Set
                Me.razaoSocialField = value
                Me.RaisePropertyChanged("razaoSocial")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property seqAtu() As Long
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An SByte holds only -128 to 127, so a larger value fails when converted to SByte before
        ''' it ever reaches this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property situacao() As SByte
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
        ''' Same repeated-element layout as lstProfissional. Order 13 places the phones after
        ''' situacao and before tipoCredenciadoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("telefoneCredenciado", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=13)>  _
        Public Property telefoneCredenciado() As foneED()
            Get
                Return Me.telefoneCredenciadoField
            End Get
            Set
                Me.telefoneCredenciadoField = value
                Me.RaisePropertyChanged("telefoneCredenciado")
            End Set
        End Property

        ''' <summary>
        ''' The element name comes from the property name, so renaming this property changes the XML
        ''' and the other side would no longer match it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tipoCredenciadoED() As tipoCredenciadoED
            Get
                Return Me.tipoCredenciadoEDField
            End Get
            Set
                Me.tipoCredenciadoEDField = value
                Me.RaisePropertyChanged("tipoCredenciadoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tipoEmpresa() As SByte
            Get
                Return Me.tipoEmpresaField
            End Get
            Set
                Me.tipoEmpresaField = value
                Me.RaisePropertyChanged("tipoEmpresa")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoEmpresaSpecified() As Boolean
            Get
                Return Me.tipoEmpresaFieldSpecified
            End Get
            Set
                Me.tipoEmpresaFieldSpecified = value
                Me.RaisePropertyChanged("tipoEmpresaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Specified flags raise this event too, so setting a value and its flag gives a listener
        ''' two separate notifications.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raised after the store, so a handler that reads the property sees the value just
        ''' assigned.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
