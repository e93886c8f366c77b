' Defines the XML data types and asynchronous result wrappers used by a SOAP client that relies on
' XmlSerializer. Each class maps its private fields to unqualified child elements inside the
' service namespace. teltalixED and appED are base types whose XmlInclude lists let derived
' records travel polymorphically, tagged with xsi:type. restricaoED joins appED's propLista block
' (with its ordem entries) to a code, a description and campoDTO name/value pairs, while
' listaCompleta and listaBaseNacional each wrap one arg0 argument. The four CompletedEventArgs
' classes keep the raw result array of an asynchronous call and expose its first element, cast to
' the matching array type, after rethrowing any failure or cancellation.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SisRestricaoSoapWS
    
    ''' <summary>
    ''' Base type for records that carry audit stamps, paging flags and a session. The XmlInclude
    ''' lets the serializer accept and write campoED wherever this type is declared, tagging it with
    ''' xsi:type. A subclass not listed here fails when serialized through a teltalixED reference.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(campoED)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class teltalixED
        
        ''' <summary>
        ''' Written as an xs:dateTime element only when ctrDthAltFieldSpecified is True. Without the
        ''' flag, an unset Date (01/01/0001) would otherwise look like a real stamp on the wire.
        ''' </summary>
        Private ctrDthAltField As Date
        
        ''' <summary>
        ''' Presence flag for ctrDthAltField. XmlSerializer sets it to True when the element is
        ''' read, and checks it before writing. A caller who assigns ctrDthAlt but leaves this False
        ''' sends nothing.
        ''' </summary>
        Private ctrDthAltFieldSpecified As Boolean
        
        ''' <summary>
        ''' Follows the same rule as ctrDthAltField: the value is emitted only while
        ''' ctrDthAtuFieldSpecified is True.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Follows the same rule as the other two stamps: the value is dropped on write unless
        ''' ctrDthIncFieldSpecified is True.
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three IP strings have no presence flag because a reference type can signal absence
        ''' itself. Nothing omits the element, while an empty string still writes an empty element.
        ''' </summary>
        Private ctrNroIpAltField As String
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' Integer stamps need a paired flag because 0 cannot otherwise be told apart from a
        ''' missing element.
        ''' </summary>
        Private ctrOpeAltField As Integer
        
        Private ctrOpeAltFieldSpecified As Boolean
        
        Private ctrOpeIncField As Integer
        
        Private ctrOpeIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The same Integer-plus-flag pattern applies to both user stamps below.
        ''' </summary>
        Private ctrUsuAtuField As Integer
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Integer
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' This Boolean has no presence flag, so it is always written, as false when it was never
        ''' set.
        ''' </summary>
        Private indMaxLinhasField As Boolean
        
        ''' <summary>
        ''' Items are written as repeated lista elements directly under the parent, with no wrapping
        ''' element. A Nothing item becomes an element marked xsi:nil, and any other item carries an
        ''' xsi:type naming its runtime type, so that type must be known to the serializer.
        ''' </summary>
        Private listaField() As Object
        
        ''' <summary>
        ''' Long value paired with nroRequisicaoFieldSpecified. For example, 0 with the flag True
        ''' writes an element holding 0, while the flag False writes no element.
        ''' </summary>
        Private nroRequisicaoField As Long
        
        Private nroRequisicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' UShort maps to xs:unsignedShort, range 0 to 65535. With no presence flag, 0 is sent
        ''' whenever it is left unset.
        ''' </summary>
        Private operacaoField As UShort
        
        ''' <summary>
        ''' Nested sessionED element. When left Nothing, it is omitted from the output.
        ''' </summary>
        Private sessionEDField As sessionED
        
        ''' <summary>
        ''' Unqualified form means child elements carry no namespace even though the type sits in
        ''' the service namespace. Changing Form here would change the element names the other side
        ''' must match.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrDthAlt() As Date
            Get
                Return Me.ctrDthAltField
            End Get
            Set
                Me.ctrDthAltField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with ctrDthAlt
        ''' purely by the name pattern member plus Specified, so renaming either side silently
        ''' breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAltSpecified() As Boolean
            Get
                Return Me.ctrDthAltFieldSpecified
            End Get
            Set
                Me.ctrDthAltFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrNroIpAlt() As String
            Get
                Return Me.ctrNroIpAltField
            End Get
            Set
                Me.ctrNroIpAltField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrOpeAlt() As Integer
            Get
                Return Me.ctrOpeAltField
            End Get
            Set
                Me.ctrOpeAltField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, ctrOpeAlt = 0 with this flag True writes an element holding 0. With the
        ''' flag False nothing is written, and a reader gets 0 and False back.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeAltSpecified() As Boolean
            Get
                Return Me.ctrOpeAltFieldSpecified
            End Get
            Set
                Me.ctrOpeAltFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrOpeInc() As Integer
            Get
                Return Me.ctrOpeIncField
            End Get
            Set
                Me.ctrOpeIncField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeIncSpecified() As Boolean
            Get
                Return Me.ctrOpeIncFieldSpecified
            End Get
            Set
                Me.ctrOpeIncFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrUsuAtu() As Integer
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrUsuInc() As Integer
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always serialized; a reader cannot distinguish an explicit false from a sender that
        ''' never set it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indMaxLinhas() As Boolean
            Get
                Return Me.indMaxLinhasField
            End Get
            Set
                Me.indMaxLinhasField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable True is what allows Nothing entries inside the array to round-trip as nil
        ''' elements instead of vanishing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)>  _
        Public Property lista() As Object()
            Get
                Return Me.listaField
            End Get
            Set
                Me.listaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroRequisicao() As Long
            Get
                Return Me.nroRequisicaoField
            End Get
            Set
                Me.nroRequisicaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequisicaoSpecified() As Boolean
            Get
                Return Me.nroRequisicaoFieldSpecified
            End Get
            Set
                Me.nroRequisicaoFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Value type without a Specified companion, so the element is always present in the
        ''' output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property operacao() As UShort
            Get
                Return Me.operacaoField
            End Get
            Set
                Me.operacaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sessionED() As sessionED
            Get
                Return Me.sessionEDField
            End Get
            Set
                Me.sessionEDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Name/value pair that also inherits every audit and session member of teltalixED. Those base
    ''' elements are written before nome and valor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class campoED
        Inherits teltalixED
        
        ''' <summary>
        ''' Both members are plain strings. Nothing omits the element and an empty string writes an
        ''' empty one, so the two cases differ on the wire.
        ''' </summary>
        Private nomeField As String
        
        Private valorField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property valor() As String
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Abstract base for records that carry a propLista member. The XmlInclude entries let the
    ''' serializer map the listed derived types onto an appED-typed member, each identified by
    ''' xsi:type. Because the class is MustInherit, an element declared as appED must name a
    ''' concrete derived type to be read back into an object.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(restricaoOldED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(restricaoOldPesqED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(restricaoED)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public MustInherit Class appED
        
        ''' <summary>
        ''' Inherited by every derived type and serialized before the derived type's own elements.
        ''' When Nothing, the propLista element is left out.
        ''' </summary>
        Private propListaField As propLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property propLista() As propLista
            Get
                Return Me.propListaField
            End Get
            Set
                Me.propListaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds two Integers and an array of ordem entries. inicio and tamanho have no presence flags,
    ''' so both are always written, as 0 when unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class propLista
        
        Private inicioField As Integer
        
        Private ordemField() As ordem
        
        Private tamanhoField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property inicio() As Integer
            Get
                Return Me.inicioField
            End Get
            Set
                Me.inicioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each array entry becomes its own ordem element directly under propLista, in array order.
        ''' Nothing entries are written as nil elements because of IsNullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)>  _
        Public Property ordem() As ordem()
            Get
                Return Me.ordemField
            End Get
            Set
                Me.ordemField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tamanho() As Integer
            Get
                Return Me.tamanhoField
            End Get
            Set
                Me.tamanhoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Entry of propLista.ordem. asc has no presence flag and is therefore always written, as false
    ''' by default. propriedade, being a string, is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class ordem
        
        Private ascField As Boolean
        
        Private propriedadeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property asc() As Boolean
            Get
                Return Me.ascField
            End Get
            Set
                Me.ascField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Derives from appED, so its XML starts with propLista and then continues with nroRestr,
    ''' codigo, descricao and campos in declaration order. It is also one of the types appED's
    ''' XmlInclude list names, which lets it be carried through an appED-typed member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class restricaoED
        Inherits appED
        
        ''' <summary>
        ''' Long with a presence flag. A value assigned without setting nroRestrSpecified never
        ''' reaches the XML.
        ''' </summary>
        Private nroRestrField As Long
        
        Private nroRestrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer with a presence flag; on read, a missing codigo leaves 0 here and
        ''' codigoSpecified False.
        ''' </summary>
        Private codigoField As Integer
        
        Private codigoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String member; Nothing omits the element.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Holds campoDTO entries rather than campoED, so these pairs carry no audit or session
        ''' members.
        ''' </summary>
        Private camposField() As campoDTO
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroRestr() As Long
            Get
                Return Me.nroRestrField
            End Get
            Set
                Me.nroRestrField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRestrSpecified() As Boolean
            Get
                Return Me.nroRestrFieldSpecified
            End Get
            Set
                Me.nroRestrFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codigo() As Integer
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoSpecified() As Boolean
            Get
                Return Me.codigoFieldSpecified
            End Get
            Set
                Me.codigoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated campos elements directly inside restricaoED, with no wrapper. Nothing entries
        ''' are written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("campos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)>  _
        Public Property campos() As campoDTO()
            Get
                Return Me.camposField
            End Get
            Set
                Me.camposField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same two members as campoED but without the teltalixED base, so it carries no audit stamps or
    ''' session. The two types are not interchangeable in XML, because the element type and xsi:type
    ''' differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class campoDTO
        
        Private nomeField As String
        
        Private valorField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property valor() As String
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a single restricaoPesqED as an unqualified arg0 element. listaBaseNacional below has
    ''' the same member but is a distinct XML type, so the two do not substitute for each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class listaCompleta
        
        Private arg0Field As restricaoPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As restricaoPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same one-member shape as listaCompleta; only the type name differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class listaBaseNacional
        
        Private arg0Field As restricaoPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As restricaoPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Standalone record that does not inherit appED or teltalixED, so it has no propLista, audit
    ''' or session members. Its three Integer members each have a presence flag, and descricao is a
    ''' plain string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class restricaoBinED
        
        Private codigoField As Integer
        
        Private codigoFieldSpecified As Boolean
        
        Private descricaoField As String
        
        ''' <summary>
        ''' When this flag is False, the Integer is dropped on write, and a reader sees 0 with
        ''' indComunicadoVendaBinSpecified False.
        ''' </summary>
        Private indComunicadoVendaBinField As Integer
        
        Private indComunicadoVendaBinFieldSpecified As Boolean
        
        ''' <summary>
        ''' Uses the same Integer-plus-Specified pattern, so assigning indRenajudBin alone sends
        ''' nothing.
        ''' </summary>
        Private indRenajudBinField As Integer
        
        Private indRenajudBinFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codigo() As Integer
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoSpecified() As Boolean
            Get
                Return Me.codigoFieldSpecified
            End Get
            Set
                Me.codigoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indComunicadoVendaBin() As Integer
            Get
                Return Me.indComunicadoVendaBinField
            End Get
            Set
                Me.indComunicadoVendaBinField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indComunicadoVendaBinSpecified() As Boolean
            Get
                Return Me.indComunicadoVendaBinFieldSpecified
            End Get
            Set
                Me.indComunicadoVendaBinFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indRenajudBin() As Integer
            Get
                Return Me.indRenajudBinField
            End Get
            Set
                Me.indRenajudBinField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indRenajudBinSpecified() As Boolean
            Get
                Return Me.indRenajudBinFieldSpecified
            End Get
            Set
                Me.indRenajudBinFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data handed to the handler of the asynchronous listaSimples operation. The base
    ''' class holds the error, the cancellation flag and the caller's user state. The results array
    ''' holds the values the call produced, and Result reads element 0 of it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listaSimplesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, so only code in this assembly builds these arguments. exception and
        ''' cancelled go to the base class, which Result checks before touching results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As restricaoED()
            Get
                ' RaiseExceptionIfNecessary throws InvalidOperationException when the call was
                ' cancelled, or a TargetInvocationException wrapping Error when it failed. As a
                ' result, results is read only after a successful completion.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is the call's return value. CType throws InvalidCastException if it
                ' holds a different array type, and a Nothing element makes Result return Nothing.
                Return CType(Me.results(0),restricaoED())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same structure and result type (restricaoED()) as listaSimplesCompletedEventArgs, but used
    ''' for the listaCompleta operation's completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listaCompletaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores results without copying, so the handler sees the same array object the caller
        ''' passed in.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As restricaoED()
            Get
                ' Handlers must expect an exception here if Error is set or Cancelled is True,
                ' before any result is returned.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),restricaoED())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for listaBaseNacional, whose first result is a restricaoBinED array rather
    ''' than restricaoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listaBaseNacionalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As restricaoBinED()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds only when element 0 is a restricaoBinED array or Nothing; any
                ' other type throws InvalidCastException.
                Return CType(Me.results(0),restricaoBinED())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the lista operation. Its result is an array of restricaoOldED, one of
    ''' the types appED's XmlInclude list names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Like the other Result properties, this rethrows a failure or cancellation first and only
        ''' then casts element 0, so reading Result after an error never returns partial data.
        ''' </summary>
        Public ReadOnly Property Result() As restricaoOldED()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),restricaoOldED())
            End Get
        End Property
    End Class
End Namespace
