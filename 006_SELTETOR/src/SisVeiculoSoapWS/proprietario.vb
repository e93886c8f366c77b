' Holds one owner record as plain data that XmlSerializer maps to and from an XML element in a
' SOAP message, with each public property becoming a child element. Every property only reads or
' writes its private backing field and does no checks, so any value passes through unchanged,
' including Nothing or an empty string. Each of the four value-type properties is paired with a
' Boolean Specified flag, and that flag decides whether the serializer writes the element at all.
' Callers therefore set both the value and its flag. String properties need no flag, because a
' Nothing string is simply left out of the output.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SisVeiculoSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Partial Public Class proprietario
        
        Private nomeField As String
        
        ''' <summary>
        ''' Defaults to 0 until assigned. The element is only written when tipoPessoaFieldSpecified
        ''' is True, so a stored 0 means nothing on its own without that flag.
        ''' </summary>
        Private tipoPessoaField As SByte
        
        ''' <summary>
        ''' False by default, which keeps tipoPessoa out of the written XML even after a value is
        ''' assigned. When reading, the serializer sets it True only if the element was present.
        ''' </summary>
        Private tipoPessoaFieldSpecified As Boolean
        
        Private cpfCnpjField As String
        
        ''' <summary>
        ''' Same value-plus-flag pairing as tipoPessoaField: its 0 default is only sent when
        ''' tipoIdentFieldSpecified is True.
        ''' </summary>
        Private tipoIdentField As Short
        
        Private tipoIdentFieldSpecified As Boolean
        
        Private descIdentField As String
        
        Private nroIdentField As String
        
        Private orgaoIdentField As String
        
        Private ufIdentField As String
        
        Private enderecoField As String
        
        Private cepField As String
        
        ''' <summary>
        ''' codMunicipioField and codMunicipioRenavamField are separate values, each with its own
        ''' flag. Setting one flag does not cause the other element to be written.
        ''' </summary>
        Private codMunicipioField As Integer
        
        ''' <summary>
        ''' Must be True for codMunicipio to appear in the output, even when the code is a nonzero
        ''' number such as 3550308.
        ''' </summary>
        Private codMunicipioFieldSpecified As Boolean
        
        Private codMunicipioRenavamField As Integer
        
        Private codMunicipioRenavamFieldSpecified As Boolean
        
        Private municipioField As String
        
        Private msgField As String
        
        Private codLogradouroField As String
        
        Private numeroField As String
        
        Private complementoField As String
        
        Private bairroField As String
        
        Private ufEnderecoField As String
        
        ''' <summary>
        ''' Unqualified form writes this element with no namespace prefix and outside the type's
        ''' namespace. A peer that expects it namespace-qualified will not match it. The same form
        ''' applies to every element of the class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SByte maps to the schema byte type, so only -128 through 127 can be stored or read back.
        ''' A received value outside that range makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoPessoa() As SByte
            Get
                Return Me.tipoPessoaField
            End Get
            Set
                Me.tipoPessoaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore stops the flag from being serialized as its own element. XmlSerializer still
        ''' finds it by the name pattern of the property name followed by Specified, and uses it to
        ''' decide whether tipoPessoa is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoPessoaSpecified() As Boolean
            Get
                Return Me.tipoPessoaFieldSpecified
            End Get
            Set
                Me.tipoPessoaFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cpfCnpj() As String
            Get
                Return Me.cpfCnpjField
            End Get
            Set
                Me.cpfCnpjField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short maps to the schema short type, range -32768 through 32767.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoIdent() As Short
            Get
                Return Me.tipoIdentField
            End Get
            Set
                Me.tipoIdentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether tipoIdent is emitted. If it is left False, an assigned tipoIdent is
        ''' silently dropped on the way out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoIdentSpecified() As Boolean
            Get
                Return Me.tipoIdentFieldSpecified
            End Get
            Set
                Me.tipoIdentFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descIdent() As String
            Get
                Return Me.descIdentField
            End Get
            Set
                Me.descIdentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIdent() As String
            Get
                Return Me.nroIdentField
            End Get
            Set
                Me.nroIdentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property orgaoIdent() As String
            Get
                Return Me.orgaoIdentField
            End Get
            Set
                Me.orgaoIdentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ufIdent() As String
            Get
                Return Me.ufIdentField
            End Get
            Set
                Me.ufIdentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cep() As String
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer maps to the schema int type. Only the number itself is carried here, separately
        ''' from the municipio name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' After reading a message, check this before trusting codMunicipio. When it is False, the
        ''' element was absent and codMunicipio holds 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                Me.codMunicipioFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codMunicipioRenavam() As Integer
            Get
                Return Me.codMunicipioRenavamField
            End Get
            Set
                Me.codMunicipioRenavamField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Paired flag for codMunicipioRenavam. It works the same way as codMunicipioSpecified but
        ''' is set independently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioRenavamSpecified() As Boolean
            Get
                Return Me.codMunicipioRenavamFieldSpecified
            End Get
            Set
                Me.codMunicipioRenavamFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                Me.municipioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text value that is sent and received like the other strings. A Nothing value is
        ''' omitted rather than written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codLogradouro() As String
            Get
                Return Me.codLogradouroField
            End Get
            Set
                Me.codLogradouroField = value
            End Set
        End Property
        
        ''' <summary>
        ''' numero is held as text, so values with letters or leading zeros, such as "012A", keep
        ''' their exact form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property numero() As String
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set
                Me.complementoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set
                Me.bairroField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of ufIdent. The class does not keep the two values consistent, so either one
        ''' may be set without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ufEndereco() As String
            Get
                Return Me.ufEnderecoField
            End Get
            Set
                Me.ufEnderecoField = value
            End Set
        End Property
    End Class
    
End Namespace
