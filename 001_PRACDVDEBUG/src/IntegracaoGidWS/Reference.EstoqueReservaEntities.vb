Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace IntegracaoGidWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
    Public Class X509DataType
        
        ''' <summary>
        ''' The certificate bytes are held by reference. The getter hands out this same array and
        ''' the setter keeps the caller's array, so changing its bytes after assignment changes what
        ''' gets serialized; no copy is made in either direction. Binary serialization, enabled by
        ''' SerializableAttribute, also reads this private field by its name.
        ''' </summary>
        Private x509CertificateField() As Byte
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property X509Certificate() As Byte()
            Get
                ' When this returns Nothing, XmlSerializer writes no X509Certificate element. A
                ' non-null array is written as base64 text under the XML Digital Signature
                ' namespace of the type, so three bytes become four characters and an empty array
                ' becomes an empty element.
                Return Me.x509CertificateField
            End Get
            Set
                ' During deserialization XmlSerializer decodes the element's base64 text and
                ' assigns the resulting array through this setter, replacing any array held
                ' before.
                Me.x509CertificateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class cdvXML
        
        ''' <summary>
        ''' These seven fields make up one credential block. Every request class in this namespace
        ''' reaches it through a CDV property of type cdvXML, so one instance can be attached to
        ''' several requests, and a later change to it shows in all of them.
        ''' </summary>
        Private cOD_CREDENCIADOField As String
        
        ''' <summary>
        ''' Like every String field here, Nothing makes XmlSerializer leave the element out entirely
        ''' instead of writing an empty one. A receiver therefore sees a missing SENHA_CREDENCIADO,
        ''' not a blank one.
        ''' </summary>
        Private sENHA_CREDENCIADOField As String
        
        ''' <summary>
        ''' The value is kept as a String, so whatever characters the caller supplies, including
        ''' leading zeros, are written unchanged. A numeric type would drop those zeros.
        ''' </summary>
        Private cNPJ_CREDENCIADOField As String
        
        ''' <summary>
        ''' Long fields in this class have no matching Specified flag, so XmlSerializer always
        ''' writes them. An instance that was never assigned sends 0, and on reading, a missing
        ''' element and an explicit 0 both leave 0.
        ''' </summary>
        Private cOD_AMBIENTEField As Long
        
        ''' <summary>
        ''' The same always-written rule as COD_AMBIENTE applies: the default 0 goes out whenever
        ''' the caller never sets it.
        ''' </summary>
        Private mATR_OPERField As Long
        
        ''' <summary>
        ''' Unlike the Long fields beside it, this String lets the element be omitted: Nothing means
        ''' no VERSAO_LEIAUTE element is written at all.
        ''' </summary>
        Private vERSAO_LEIAUTEField As String
        
        ''' <summary>
        ''' This field is always serialized, and it is 0 unless it is assigned.
        ''' </summary>
        Private oPER_HOMOLOGACAOField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COD_CREDENCIADO() As String
            Get
                ' The element name is the property name itself, because the attribute gives no
                ' ElementName. Unqualified form writes the child element without a namespace, even
                ' though the type declares one. Renaming a public property therefore changes the
                ' XML, while renaming its private field changes only binary serialization.
                Return Me.cOD_CREDENCIADOField
            End Get
            Set
                Me.cOD_CREDENCIADOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SENHA_CREDENCIADO() As String
            Get
                Return Me.sENHA_CREDENCIADOField
            End Get
            Set
                Me.sENHA_CREDENCIADOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property CNPJ_CREDENCIADO() As String
            Get
                Return Me.cNPJ_CREDENCIADOField
            End Get
            Set
                Me.cNPJ_CREDENCIADOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COD_AMBIENTE() As Long
            Get
                Return Me.cOD_AMBIENTEField
            End Get
            Set
                Me.cOD_AMBIENTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property MATR_OPER() As Long
            Get
                Return Me.mATR_OPERField
            End Get
            Set
                Me.mATR_OPERField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property VERSAO_LEIAUTE() As String
            Get
                Return Me.vERSAO_LEIAUTEField
            End Get
            Set
                Me.vERSAO_LEIAUTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property OPER_HOMOLOGACAO() As Long
            Get
                Return Me.oPER_HOMOLOGACAOField
            End Get
            Set
                Me.oPER_HOMOLOGACAOField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class infEstoque
        
        ''' <summary>
        ''' When this is Nothing, the CDV element is left out and the request carries only
        ''' COD_ESTOQUE. No check here forces a credential block to be present.
        ''' </summary>
        Private cDVField As cdvXML
        
        ''' <summary>
        ''' This value is always written, and 0 is sent when it is unset, because there is no
        ''' Specified companion to suppress it.
        ''' </summary>
        Private cOD_ESTOQUEField As Long
        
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
        Public Property COD_ESTOQUE() As Long
            Get
                Return Me.cOD_ESTOQUEField
            End Get
            Set
                Me.cOD_ESTOQUEField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class infCancelarReserva
        
        ''' <summary>
        ''' The credential block is held by reference, so setting the same cdvXML on this and
        ''' another request object shares one instance between them.
        ''' </summary>
        Private cDVField As cdvXML
        
        ''' <summary>
        ''' The String is written as is, and Nothing omits the element. No length or format is
        ''' enforced by this setter.
        ''' </summary>
        Private cHAVE_ACESSO_NFEField As String
        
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
        Public Property CHAVE_ACESSO_NFE() As String
            Get
                Return Me.cHAVE_ACESSO_NFEField
            End Get
            Set
                Me.cHAVE_ACESSO_NFEField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class infCancelarVenda
        
        Private cDVField As cdvXML
        
        Private cHAVE_ACESSO_NFEField As String
        
        ''' <summary>
        ''' This Long is always written, unlike the key String before it. A cancellation built
        ''' without assigning it sends 0.
        ''' </summary>
        Private pROTOCOLO_CANCELAMENTO_NFEField As Long
        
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
        Public Property PROTOCOLO_CANCELAMENTO_NFE() As Long
            Get
                Return Me.pROTOCOLO_CANCELAMENTO_NFEField
            End Get
            Set
                Me.pROTOCOLO_CANCELAMENTO_NFEField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class infPesquisarEstoque
        
        ''' <summary>
        ''' This is the credential block for the search request. As in the other request types,
        ''' Nothing drops the CDV element from the output.
        ''' </summary>
        Private cDVField As cdvXML
        
        Private nOME_COMPONENTEField As String
        
        Private nOME_MARCAField As String
        
        Private nOME_MODELOField As String
        
        ''' <summary>
        ''' The year is kept as a String, so it is written exactly as given and left out when it is
        ''' Nothing.
        ''' </summary>
        Private aNO_MODELOField As String
        
        ''' <summary>
        ''' This value is paired with the Specified flag below. XmlSerializer writes the
        ''' ULTIMO_ITEM_PESQUISADO element only while that flag is True, whatever this field holds.
        ''' </summary>
        Private uLTIMO_ITEM_PESQUISADOField As Long
        
        ''' <summary>
        ''' XmlSerializer recognises the companion flag by its name, the property name plus
        ''' Specified. It is False by default, so a new search request omits ULTIMO_ITEM_PESQUISADO.
        ''' </summary>
        Private uLTIMO_ITEM_PESQUISADOFieldSpecified As Boolean
        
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
        Public Property NOME_COMPONENTE() As String
            Get
                Return Me.nOME_COMPONENTEField
            End Get
            Set
                Me.nOME_COMPONENTEField = value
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
        Public Property ANO_MODELO() As String
            Get
                Return Me.aNO_MODELOField
            End Get
            Set
                Me.aNO_MODELOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ULTIMO_ITEM_PESQUISADO() As Long
            Get
                Return Me.uLTIMO_ITEM_PESQUISADOField
            End Get
            Set
                ' Setting this value does not raise the flag. If the value is set to 25 while
                ' ULTIMO_ITEM_PESQUISADOSpecified stays False, no element is sent, so callers must
                ' set both.
                Me.uLTIMO_ITEM_PESQUISADOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ULTIMO_ITEM_PESQUISADOSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer reads it to decide
                ' whether to write ULTIMO_ITEM_PESQUISADO, and sets it True while deserializing
                ' when that element is present.
                Return Me.uLTIMO_ITEM_PESQUISADOFieldSpecified
            End Get
            Set
                Me.uLTIMO_ITEM_PESQUISADOFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class infPesquisaComponente
        
        Private cDVField As cdvXML
        
        ''' <summary>
        ''' The component is written as a nested COMPONENTE element containing componenteXML's own
        ''' children, and Nothing omits it. It is stored by reference, so later edits to the same
        ''' componenteXML affect this request.
        ''' </summary>
        Private cOMPONENTEField As componenteXML
        
        ''' <summary>
        ''' INICIO_LISTA and FIM_LISTA are plain Integers with no Specified flag, so both are always
        ''' written, defaulting to 0. Nothing relates them here: a start of 10 and an end of 5 are
        ''' sent unchanged.
        ''' </summary>
        Private iNICIO_LISTAField As Integer
        
        Private fIM_LISTAField As Integer
        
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
        Public Property COMPONENTE() As componenteXML
            Get
                Return Me.cOMPONENTEField
            End Get
            Set
                Me.cOMPONENTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property INICIO_LISTA() As Integer
            Get
                Return Me.iNICIO_LISTAField
            End Get
            Set
                Me.iNICIO_LISTAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FIM_LISTA() As Integer
            Get
                Return Me.fIM_LISTAField
            End Get
            Set
                Me.fIM_LISTAField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class componenteXML
        
        ''' <summary>
        ''' This value follows the same optional pattern as the search request. It appears in the
        ''' XML only when NRO_ESTOQUESpecified is True, so a reply without it can be told apart from
        ''' one carrying 0.
        ''' </summary>
        Private nRO_ESTOQUEField As Long
        
        Private nRO_ESTOQUEFieldSpecified As Boolean
        
        Private nOME_REDUZIDOField As String
        
        Private nOME_COMPLETOField As String
        
        Private nOME_MARCAField As String
        
        Private nOME_MODELOField As String
        
        ''' <summary>
        ''' The year is kept as a String, like ANO_MODELO in the search request, and it is omitted
        ''' when it is Nothing.
        ''' </summary>
        Private nR_ANOField As String
        
        ''' <summary>
        ''' Every remaining String field in this class follows one rule: Nothing means the element
        ''' is absent, and any other value is written verbatim as element text.
        ''' </summary>
        Private iND_ACOPLADOField As String
        
        Private cOD_SIT_COMPONENTEField As String
        
        Private tXT_OBSERVACAOField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NRO_ESTOQUE() As Long
            Get
                Return Me.nRO_ESTOQUEField
            End Get
            Set
                Me.nRO_ESTOQUEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NRO_ESTOQUESpecified() As Boolean
            Get
                ' After deserialization, a True flag means NRO_ESTOQUE was actually present in the
                ' XML. A False flag leaves NRO_ESTOQUE at 0, so readers should check it before
                ' trusting the value.
                Return Me.nRO_ESTOQUEFieldSpecified
            End Get
            Set
                Me.nRO_ESTOQUEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NOME_REDUZIDO() As String
            Get
                Return Me.nOME_REDUZIDOField
            End Get
            Set
                Me.nOME_REDUZIDOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NOME_COMPLETO() As String
            Get
                Return Me.nOME_COMPLETOField
            End Get
            Set
                Me.nOME_COMPLETOField = value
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
        Public Property NR_ANO() As String
            Get
                Return Me.nR_ANOField
            End Get
            Set
                Me.nR_ANOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property IND_ACOPLADO() As String
            Get
                Return Me.iND_ACOPLADOField
            End Get
            Set
                Me.iND_ACOPLADOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COD_SIT_COMPONENTE() As String
            Get
                Return Me.cOD_SIT_COMPONENTEField
            End Get
            Set
                Me.cOD_SIT_COMPONENTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property TXT_OBSERVACAO() As String
            Get
                Return Me.tXT_OBSERVACAOField
            End Get
            Set
                Me.tXT_OBSERVACAOField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class infIncluirReservaEstoque
        
        ''' <summary>
        ''' This credential block is shared by reference, like the CDV of every other request type
        ''' here.
        ''' </summary>
        Private cDVField As cdvXML
        
        ''' <summary>
        ''' The items are serialized as an ITENS wrapper element with one ITEM child per array
        ''' entry. Because IsNullable is False, entries that are Nothing produce no ITEM element. A
        ''' Nothing array removes the ITENS wrapper altogether.
        ''' </summary>
        Private iTENSField() As itemXML
        
        ''' <summary>
        ''' The element is written as NRO_CHAVE_ACESSO_Nfe with exactly this mixed casing, because
        ''' XML names are case-sensitive and the property name is used unchanged.
        ''' </summary>
        Private nRO_CHAVE_ACESSO_NfeField As String
        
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
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("ITEM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property ITENS() As itemXML()
            Get
                ' The getter returns the stored array itself, so replacing an element of the
                ' returned array changes what this request will send.
                Return Me.iTENSField
            End Get
            Set
                Me.iTENSField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NRO_CHAVE_ACESSO_Nfe() As String
            Get
                Return Me.nRO_CHAVE_ACESSO_NfeField
            End Get
            Set
                Me.nRO_CHAVE_ACESSO_NfeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://nfe.cdv.teltalix.com/")>  _
    Public Class itemXML
        
        ''' <summary>
        ''' This is the only data an ITEM carries. If NRO_ESTOQUESpecified is left False, the item
        ''' is still written, but as an empty ITEM element with no NRO_ESTOQUE inside.
        ''' </summary>
        Private nRO_ESTOQUEField As Long
        
        ''' <summary>
        ''' The flag starts False, so a new itemXML has to have it set to True before its
        ''' NRO_ESTOQUE reaches the XML.
        ''' </summary>
        Private nRO_ESTOQUEFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NRO_ESTOQUE() As Long
            Get
                Return Me.nRO_ESTOQUEField
            End Get
            Set
                ' Assigning a value here leaves the Specified flag untouched, so setting 7 alone
                ' still yields an empty ITEM.
                Me.nRO_ESTOQUEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NRO_ESTOQUESpecified() As Boolean
            Get
                Return Me.nRO_ESTOQUEFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this flag True when it reads an NRO_ESTOQUE element inside an
                ' ITEM. Items without that element keep both the flag False and the value 0.
                Me.nRO_ESTOQUEFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
