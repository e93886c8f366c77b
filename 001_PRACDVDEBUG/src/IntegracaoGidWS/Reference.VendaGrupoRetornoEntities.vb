' Defines the data shapes that XmlSerializer turns into XML elements and back for a SOAP web
' service; the classes hold fields behind properties and carry no other logic. They nest: an
' address sits inside a person, a client extends the person with a name, and a sale invoice
' extends a base invoice header and adds the client and an array of items. Two wrapper classes
' hold a CDV element, one of them together with a sale invoice. Groups hold an array of subgroups,
' and a stock record, an error pair, a status pair and a return-credentials triple stand alone.
' Long and Date members are paired with "Specified" flags, which decide whether the serializer
' writes those elements at all.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IntegracaoGidWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class enderecoXML
        
        ''' <summary>
        ''' Each String field backs a property that XmlSerializer writes as a child element. A
        ''' Nothing value leaves the element out entirely, while an empty string produces an empty
        ''' element, so callers should pick between the two on purpose.
        ''' </summary>
        Private nOME_LOGRADOUROField As String
        
        ''' <summary>
        ''' The accessors do no trimming or validation, so NUMERO takes any text, including letters
        ''' or an empty value.
        ''' </summary>
        Private nUMEROField As String
        
        ''' <summary>
        ''' The classes are also marked Serializable, and that path stores these private fields by
        ''' name. Renaming a field therefore breaks any stored data from that path, even though the
        ''' XML element names, which come from the property names, stay the same.
        ''' </summary>
        Private cOMPLEMENTOField As String
        
        ''' <summary>
        ''' Form Unqualified on each property means the child elements carry no namespace, while the
        ''' class-level XmlType places the type itself in the service namespace. Changing either
        ''' setting changes every element name the other side must match.
        ''' </summary>
        Private nOME_BAIRROField As String
        
        ''' <summary>
        ''' COD_MUNICIPIO is a Long with no companion Specified flag, so it is written on every
        ''' serialization. An address whose code was never set goes out as 0, and a document that
        ''' lacks the element also reads back as 0.
        ''' </summary>
        Private cOD_MUNICIPIOField As Long
        
        Private ufField As String
        
        ''' <summary>
        ''' CEP is held as text, so leading zeros and any punctuation survive a round trip
        ''' unchanged. No length or format is checked here.
        ''' </summary>
        Private cEPField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NOME_LOGRADOURO() As String
            Get
                ' The getters and setters only return and store the field, with no copying. The
                ' serializer reads and writes through these same properties, so any logic added
                ' here changes what travels over the wire.
                Return Me.nOME_LOGRADOUROField
            End Get
            Set
                Me.nOME_LOGRADOUROField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NUMERO() As String
            Get
                Return Me.nUMEROField
            End Get
            Set
                Me.nUMEROField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COMPLEMENTO() As String
            Get
                Return Me.cOMPLEMENTOField
            End Get
            Set
                Me.cOMPLEMENTOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NOME_BAIRRO() As String
            Get
                Return Me.nOME_BAIRROField
            End Get
            Set
                Me.nOME_BAIRROField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COD_MUNICIPIO() As Long
            Get
                ' Because the default of 0 cannot be told apart from a real 0 here, a caller that
                ' needs to know whether a code was supplied must check it before serializing.
                Return Me.cOD_MUNICIPIOField
            End Get
            Set
                Me.cOD_MUNICIPIOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property UF() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property CEP() As String
            Get
                ' Whatever text is stored is returned unchanged, and the same text is written out.
                Return Me.cEPField
            End Get
            Set
                Me.cEPField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(clienteXML))>  _
    Public Class pessoaXML
        
        ''' <summary>
        ''' pessoaXML carries XmlInclude for clienteXML, so a serializer built for the base type can
        ''' also handle the derived one. A clienteXML placed where a pessoaXML is declared is
        ''' written with an xsi:type attribute that names the derived type.
        ''' </summary>
        Private cNPJ_CPFField As String
        
        ''' <summary>
        ''' TIPO is free text, and no set of allowed values is enforced in this class.
        ''' </summary>
        Private tIPOField As String
        
        Private iNSC_ESTADUALField As String
        
        ''' <summary>
        ''' The registration fields INSC_ESTADUAL and RG are separate Strings. Both may be present,
        ''' both absent, or either one alone, because nothing here makes them exclusive.
        ''' </summary>
        Private rgField As String
        
        Private nOME_FANTASIAField As String
        
        Private eMAILField As String
        
        Private tELEFONEField As String
        
        Private cELULARField As String
        
        ''' <summary>
        ''' ENDERECO holds a reference to an enderecoXML. When it is Nothing the ENDERECO element is
        ''' omitted; when it is set, the address members become child elements of ENDERECO, in their
        ''' declaration order.
        ''' </summary>
        Private eNDERECOField As enderecoXML
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property CNPJ_CPF() As String
            Get
                Return Me.cNPJ_CPFField
            End Get
            Set
                ' The value is stored as given, so formatting digits, separators or padding is up
                ' to the caller.
                Me.cNPJ_CPFField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property TIPO() As String
            Get
                Return Me.tIPOField
            End Get
            Set
                Me.tIPOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property INSC_ESTADUAL() As String
            Get
                Return Me.iNSC_ESTADUALField
            End Get
            Set
                Me.iNSC_ESTADUALField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property RG() As String
            Get
                Return Me.rgField
            End Get
            Set
                Me.rgField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NOME_FANTASIA() As String
            Get
                Return Me.nOME_FANTASIAField
            End Get
            Set
                Me.nOME_FANTASIAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property EMAIL() As String
            Get
                Return Me.eMAILField
            End Get
            Set
                Me.eMAILField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property TELEFONE() As String
            Get
                Return Me.tELEFONEField
            End Get
            Set
                Me.tELEFONEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property CELULAR() As String
            Get
                Return Me.cELULARField
            End Get
            Set
                Me.cELULARField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ENDERECO() As enderecoXML
            Get
                ' The setter stores the reference and does not copy it. One enderecoXML assigned
                ' to two people is shared, and a later change to it shows up under both.
                Return Me.eNDERECOField
            End Get
            Set
                Me.eNDERECOField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class clienteXML
        Inherits pessoaXML
        
        ''' <summary>
        ''' Because clienteXML inherits pessoaXML, the serializer writes all inherited members
        ''' first, in their order, and then NOME_CLIENTE. In a client element, NOME_CLIENTE
        ''' therefore follows ENDERECO.
        ''' </summary>
        Private nOME_CLIENTEField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NOME_CLIENTE() As String
            Get
                ' NOME_CLIENTE is separate from the inherited NOME_FANTASIA. Both may be written,
                ' and neither is filled in from the other.
                Return Me.nOME_CLIENTEField
            End Get
            Set
                Me.nOME_CLIENTEField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(nfVendaXML))>  _
    Public Class nfxml
        
        ''' <summary>
        ''' nfxml carries XmlInclude for nfVendaXML, so serializers for the base type also accept
        ''' the sale subclass. DTH_EMISSAO_NFE is a String, so the emission timestamp passes through
        ''' as whatever text is supplied, with no xs:dateTime parsing or time-zone handling.
        ''' </summary>
        Private dTH_EMISSAO_NFEField As String
        
        Private nAT_OPERACAO_NFEField As String
        
        ''' <summary>
        ''' The digest, protocol and access-key values are opaque Strings. Nothing here checks their
        ''' length or content before they are written.
        ''' </summary>
        Private dIGEST_VALUE_NFEField As String
        
        Private pROTOCOLO_NFEField As String
        
        Private cHAVE_ACESSO_NFEField As String
        
        ''' <summary>
        ''' SERIE_NFE is text while NUMERO_NFE is numeric. A series such as "001" keeps its leading
        ''' zeros, but an invoice number loses any it had.
        ''' </summary>
        Private sERIE_NFEField As String
        
        ''' <summary>
        ''' NUMERO_NFE pairs with NUMERO_NFESpecified. On writing, the element is emitted only when
        ''' the flag is True; on reading, the serializer sets the flag True when the element is
        ''' present. For example, NUMERO_NFE = 123 with the flag left False produces no NUMERO_NFE
        ''' element at all.
        ''' </summary>
        Private nUMERO_NFEField As Long
        
        ''' <summary>
        ''' The flag defaults to False, so a newly created instance omits the number until a caller
        ''' sets the flag explicitly.
        ''' </summary>
        Private nUMERO_NFEFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property DTH_EMISSAO_NFE() As String
            Get
                Return Me.dTH_EMISSAO_NFEField
            End Get
            Set
                Me.dTH_EMISSAO_NFEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NAT_OPERACAO_NFE() As String
            Get
                Return Me.nAT_OPERACAO_NFEField
            End Get
            Set
                Me.nAT_OPERACAO_NFEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property DIGEST_VALUE_NFE() As String
            Get
                Return Me.dIGEST_VALUE_NFEField
            End Get
            Set
                Me.dIGEST_VALUE_NFEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property PROTOCOLO_NFE() As String
            Get
                Return Me.pROTOCOLO_NFEField
            End Get
            Set
                Me.pROTOCOLO_NFEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property CHAVE_ACESSO_NFE() As String
            Get
                Return Me.cHAVE_ACESSO_NFEField
            End Get
            Set
                Me.cHAVE_ACESSO_NFEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SERIE_NFE() As String
            Get
                Return Me.sERIE_NFEField
            End Get
            Set
                Me.sERIE_NFEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NUMERO_NFE() As Long
            Get
                ' After reading a document without NUMERO_NFE, this returns 0 and the flag stays
                ' False. Check the flag before treating 0 as a real number.
                Return Me.nUMERO_NFEField
            End Get
            Set
                Me.nUMERO_NFEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NUMERO_NFESpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. The serializer links the flag to
                ' its value only through the name pattern of member name plus "Specified", so
                ' renaming either property silently breaks the link.
                Return Me.nUMERO_NFEFieldSpecified
            End Get
            Set
                Me.nUMERO_NFEFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class nfVendaXML
        Inherits nfxml
        
        ''' <summary>
        ''' As a subclass of nfxml, its element lists the inherited invoice members first and then
        ''' CLIENTE and ITENS. CLIENTE is declared as clienteXML, so the pessoaXML members appear
        ''' inside it, followed by NOME_CLIENTE, with no xsi:type needed.
        ''' </summary>
        Private cLIENTEField As clienteXML
        
        ''' <summary>
        ''' XmlArray with XmlArrayItem makes ITENS a wrapper element holding one ITEM child per
        ''' array entry. A Nothing array omits the wrapper and reads back as Nothing, and IsNullable
        ''' False means Nothing entries are skipped rather than written as nil. For example, three
        ''' entries with a Nothing middle entry write two ITEM children and read back as a
        ''' two-element array, so indexes shift.
        ''' </summary>
        Private iTENSField() As itemXML
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property CLIENTE() As clienteXML
            Get
                Return Me.cLIENTEField
            End Get
            Set
                Me.cLIENTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("ITEM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property ITENS() As itemXML()
            Get
                ' The getter returns the stored array itself. Changing its elements changes this
                ' invoice's items without calling the setter.
                Return Me.iTENSField
            End Get
            Set
                Me.iTENSField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class infConfirmaVenda
        
        ''' <summary>
        ''' CDV and NOTA_FISCAL_VENDA are independent references, written in that order. Either one
        ''' left as Nothing is simply omitted, because nothing in this class requires both.
        ''' </summary>
        Private cDVField As cdvXML
        
        ''' <summary>
        ''' The member is declared as the derived nfVendaXML, so the written element includes the
        ''' inherited invoice fields plus CLIENTE and ITENS.
        ''' </summary>
        Private nOTA_FISCAL_VENDAField As nfVendaXML
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property CDV() As cdvXML
            Get
                Return Me.cDVField
            End Get
            Set
                Me.cDVField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NOTA_FISCAL_VENDA() As nfVendaXML
            Get
                ' The sale invoice is returned by reference, so edits made through it after
                ' assignment are part of what gets serialized.
                Return Me.nOTA_FISCAL_VENDAField
            End Get
            Set
                Me.nOTA_FISCAL_VENDAField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class infGrupoSubgrupo
        
        ''' <summary>
        ''' infGrupoSubgrupo has only a CDV element, of the same type used in infConfirmaVenda, so
        ''' one instance can be assigned to both wrappers and is shared rather than copied.
        ''' </summary>
        Private cDVField As cdvXML
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property CDV() As cdvXML
            Get
                Return Me.cDVField
            End Get
            Set
                Me.cDVField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class subGrupoXML
        
        ''' <summary>
        ''' Subgroups follow the same pattern as groups: Strings become optional by being Nothing,
        ''' and the Long and Date members become optional through their Specified flags.
        ''' </summary>
        Private nOME_SUBGRUPOField As String
        
        ''' <summary>
        ''' When a SUBGRUPO element without COD_SUBGRUPO is read, this stays 0 and
        ''' COD_SUBGRUPOSpecified stays False. Only the flag tells a missing code apart from a real
        ''' 0.
        ''' </summary>
        Private cOD_SUBGRUPOField As Long
        
        Private cOD_SUBGRUPOFieldSpecified As Boolean
        
        ''' <summary>
        ''' SITUACAO_SUBGRUPO is text, so any status code is compared as a string; "1" and "01"
        ''' differ.
        ''' </summary>
        Private sITUACAO_SUBGRUPOField As String
        
        ''' <summary>
        ''' COD_CREDENCIADO is a String even though COD_SUBGRUPO is a Long, so its value keeps
        ''' leading zeros and any non-digit characters as sent.
        ''' </summary>
        Private cOD_CREDENCIADOField As String
        
        ''' <summary>
        ''' DTH_ATUALIZACAO is written as xs:dateTime text, not in a culture-dependent format, and
        ''' only when DTH_ATUALIZACAOSpecified is True. Without the flag, an unset Date would go out
        ''' as its default value.
        ''' </summary>
        Private dTH_ATUALIZACAOField As Date
        
        Private dTH_ATUALIZACAOFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NOME_SUBGRUPO() As String
            Get
                Return Me.nOME_SUBGRUPOField
            End Get
            Set
                Me.nOME_SUBGRUPOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COD_SUBGRUPO() As Long
            Get
                ' A non-numeric COD_SUBGRUPO in incoming XML makes deserialization throw rather
                ' than producing 0, because the element must parse as a Long.
                Return Me.cOD_SUBGRUPOField
            End Get
            Set
                Me.cOD_SUBGRUPOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property COD_SUBGRUPOSpecified() As Boolean
            Get
                Return Me.cOD_SUBGRUPOFieldSpecified
            End Get
            Set
                Me.cOD_SUBGRUPOFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SITUACAO_SUBGRUPO() As String
            Get
                Return Me.sITUACAO_SUBGRUPOField
            End Get
            Set
                Me.sITUACAO_SUBGRUPOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COD_CREDENCIADO() As String
            Get
                Return Me.cOD_CREDENCIADOField
            End Get
            Set
                Me.cOD_CREDENCIADOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property DTH_ATUALIZACAO() As Date
            Get
                ' When the element was absent on reading, this returns the Date default and the
                ' flag is False. Callers should test the flag first.
                Return Me.dTH_ATUALIZACAOField
            End Get
            Set
                Me.dTH_ATUALIZACAOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DTH_ATUALIZACAOSpecified() As Boolean
            Get
                Return Me.dTH_ATUALIZACAOFieldSpecified
            End Get
            Set
                Me.dTH_ATUALIZACAOFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class grupoXML
        
        ''' <summary>
        ''' grupoXML repeats the subgroup field set with group-named elements and adds the SUBGRUPOS
        ''' array, so a group and its subgroups travel in one element tree.
        ''' </summary>
        Private nOME_GRUPOField As String
        
        Private cOD_GRUPOField As Long
        
        Private cOD_GRUPOFieldSpecified As Boolean
        
        Private sITUACAO_GRUPOField As String
        
        Private cOD_CREDENCIADOField As String
        
        Private dTH_ATUALIZACAOField As Date
        
        Private dTH_ATUALIZACAOFieldSpecified As Boolean
        
        ''' <summary>
        ''' SUBGRUPOS becomes a wrapper element with one SUBGRUPO child per entry. Nothing entries
        ''' are skipped, as with ITENS, and a Nothing array omits the wrapper entirely.
        ''' </summary>
        Private sUBGRUPOSField() As subGrupoXML
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NOME_GRUPO() As String
            Get
                Return Me.nOME_GRUPOField
            End Get
            Set
                Me.nOME_GRUPOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COD_GRUPO() As Long
            Get
                ' Setting COD_GRUPO alone does not put it on the wire; COD_GRUPOSpecified must
                ' also be True. For example, COD_GRUPO = 5 with the flag False writes no COD_GRUPO
                ' element.
                Return Me.cOD_GRUPOField
            End Get
            Set
                Me.cOD_GRUPOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property COD_GRUPOSpecified() As Boolean
            Get
                Return Me.cOD_GRUPOFieldSpecified
            End Get
            Set
                Me.cOD_GRUPOFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SITUACAO_GRUPO() As String
            Get
                Return Me.sITUACAO_GRUPOField
            End Get
            Set
                Me.sITUACAO_GRUPOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COD_CREDENCIADO() As String
            Get
                Return Me.cOD_CREDENCIADOField
            End Get
            Set
                Me.cOD_CREDENCIADOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property DTH_ATUALIZACAO() As Date
            Get
                Return Me.dTH_ATUALIZACAOField
            End Get
            Set
                Me.dTH_ATUALIZACAOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DTH_ATUALIZACAOSpecified() As Boolean
            Get
                Return Me.dTH_ATUALIZACAOFieldSpecified
            End Get
            Set
                Me.dTH_ATUALIZACAOFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("SUBGRUPO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property SUBGRUPOS() As subGrupoXML()
            Get
                ' The array is returned by reference, so adding subgroups means assigning a new,
                ' larger array, because .NET arrays have a fixed length.
                Return Me.sUBGRUPOSField
            End Get
            Set
                Me.sUBGRUPOSField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class estoqueXML
        
        ''' <summary>
        ''' All four Long members of estoqueXML (COD_ESTOQUE, ANO_MODELO, NRO_GRUPO and
        ''' SITUACAO_PECA) have Specified flags. Each one is therefore written only when its flag is
        ''' True, and each flag shows on reading whether the element was present.
        ''' </summary>
        Private cOD_ESTOQUEField As Long
        
        Private cOD_ESTOQUEFieldSpecified As Boolean
        
        Private nOME_PECAField As String
        
        Private nOME_MARCAField As String
        
        Private nOME_MODELOField As String
        
        ''' <summary>
        ''' ANO_MODELO is numeric, so an incoming value such as "2010a" fails deserialization
        ''' instead of being kept as text.
        ''' </summary>
        Private aNO_MODELOField As Long
        
        Private aNO_MODELOFieldSpecified As Boolean
        
        ''' <summary>
        ''' The plate, part and model names are plain Strings with no format check, written exactly
        ''' as stored.
        ''' </summary>
        Private pLACA_VEICULOField As String
        
        Private nRO_GRUPOField As Long
        
        Private nRO_GRUPOFieldSpecified As Boolean
        
        ''' <summary>
        ''' SITUACAO_PECA is a Long, while SITUACAO_GRUPO and SITUACAO_SUBGRUPO are Strings. A
        ''' non-numeric status in this element makes reading throw rather than landing as text.
        ''' </summary>
        Private sITUACAO_PECAField As Long
        
        Private sITUACAO_PECAFieldSpecified As Boolean
        
        Private pECA_ACOPLADAField As String
        
        Private oBSERVACAOField As String
        
        Private tXT_TIPO_VEICULOField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COD_ESTOQUE() As Long
            Get
                ' A stock record read without COD_ESTOQUE returns 0 here with COD_ESTOQUESpecified
                ' False, so check the flag before using 0 as a key.
                Return Me.cOD_ESTOQUEField
            End Get
            Set
                Me.cOD_ESTOQUEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property COD_ESTOQUESpecified() As Boolean
            Get
                Return Me.cOD_ESTOQUEFieldSpecified
            End Get
            Set
                Me.cOD_ESTOQUEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NOME_PECA() As String
            Get
                Return Me.nOME_PECAField
            End Get
            Set
                Me.nOME_PECAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NOME_MARCA() As String
            Get
                Return Me.nOME_MARCAField
            End Get
            Set
                Me.nOME_MARCAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NOME_MODELO() As String
            Get
                Return Me.nOME_MODELOField
            End Get
            Set
                Me.nOME_MODELOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ANO_MODELO() As Long
            Get
                Return Me.aNO_MODELOField
            End Get
            Set
                Me.aNO_MODELOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ANO_MODELOSpecified() As Boolean
            Get
                Return Me.aNO_MODELOFieldSpecified
            End Get
            Set
                Me.aNO_MODELOFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property PLACA_VEICULO() As String
            Get
                Return Me.pLACA_VEICULOField
            End Get
            Set
                Me.pLACA_VEICULOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NRO_GRUPO() As Long
            Get
                ' Reading NRO_GRUPO gives a value only where NRO_GRUPOSpecified is True; otherwise
                ' the 0 returned is the field's default.
                Return Me.nRO_GRUPOField
            End Get
            Set
                Me.nRO_GRUPOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NRO_GRUPOSpecified() As Boolean
            Get
                Return Me.nRO_GRUPOFieldSpecified
            End Get
            Set
                Me.nRO_GRUPOFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SITUACAO_PECA() As Long
            Get
                Return Me.sITUACAO_PECAField
            End Get
            Set
                Me.sITUACAO_PECAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SITUACAO_PECASpecified() As Boolean
            Get
                Return Me.sITUACAO_PECAFieldSpecified
            End Get
            Set
                Me.sITUACAO_PECAFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property PECA_ACOPLADA() As String
            Get
                Return Me.pECA_ACOPLADAField
            End Get
            Set
                Me.pECA_ACOPLADAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property OBSERVACAO() As String
            Get
                ' OBSERVACAO is free text; any characters that are special in XML are escaped by
                ' the serializer on writing and restored on reading.
                Return Me.oBSERVACAOField
            End Get
            Set
                Me.oBSERVACAOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property TXT_TIPO_VEICULO() As String
            Get
                Return Me.tXT_TIPO_VEICULOField
            End Get
            Set
                Me.tXT_TIPO_VEICULOField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class erroXML
        
        ''' <summary>
        ''' Both the error code and its description are Strings, so codes compare as text, and an
        ''' absent element leaves the property Nothing rather than empty.
        ''' </summary>
        Private cOD_ERROField As String
        
        Private nOME_ERROField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COD_ERRO() As String
            Get
                Return Me.cOD_ERROField
            End Get
            Set
                Me.cOD_ERROField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NOME_ERRO() As String
            Get
                Return Me.nOME_ERROField
            End Get
            Set
                Me.nOME_ERROField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class statusXML
        
        ''' <summary>
        ''' statusXML has the same two-String shape as erroXML but is a separate XML type. An
        ''' instance of one cannot be assigned or deserialized where the other is declared.
        ''' </summary>
        Private cOD_STATUSField As String
        
        Private nOME_STATUSField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COD_STATUS() As String
            Get
                Return Me.cOD_STATUSField
            End Get
            Set
                Me.cOD_STATUSField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NOME_STATUS() As String
            Get
                Return Me.nOME_STATUSField
            End Get
            Set
                Me.nOME_STATUSField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class cdvRetornoXML
        
        ''' <summary>
        ''' All three return members are Strings with no Specified flags. Each is written only when
        ''' it is not Nothing, and each comes back as Nothing when its element is missing.
        ''' </summary>
        Private iDT_SISTEMA_RETORNOField As String
        
        Private sENHA_RETORNOField As String
        
        ''' <summary>
        ''' COD_AMBIENTE is kept as text, so comparisons against it must use the exact string the
        ''' service sends, not a number.
        ''' </summary>
        Private cOD_AMBIENTEField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property IDT_SISTEMA_RETORNO() As String
            Get
                Return Me.iDT_SISTEMA_RETORNOField
            End Get
            Set
                Me.iDT_SISTEMA_RETORNOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SENHA_RETORNO() As String
            Get
                Return Me.sENHA_RETORNOField
            End Get
            Set
                Me.sENHA_RETORNOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COD_AMBIENTE() As String
            Get
                Return Me.cOD_AMBIENTEField
            End Get
            Set
                ' The setter stores the value unchanged, with no check against any list of
                ' environments.
                Me.cOD_AMBIENTEField = value
            End Set
        End Property
    End Class
    
End Namespace
