Option Strict Off
Option Explicit On

Namespace CdvPessoaSoapWS
    ''' <summary>
    ''' Request body for listaTipoLiberacao: one wrapper element with that name in the service
    ''' namespace, holding a single tipoLiberacaoED child. EditorBrowsable Advanced keeps this class
    ''' and every message class below out of default IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoLiberacao", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class listaTipoLiberacao
        ''' <summary>
        ''' Unqualified form writes the child without the namespace, so only the wrapper is
        ''' qualified; this holds for every body member here. If the value is Nothing, XmlSerializer
        ''' leaves the element out instead of writing an empty one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoLiberacaoED As tipoLiberacaoED
    End Class
    ''' <summary>
    ''' Request body for possuiLiberacaoRestricaoPlaca, with two string children written in Order
    ''' sequence: codCredenciado, then txtPlaca.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="possuiLiberacaoRestricaoPlaca", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class possuiLiberacaoRestricaoPlaca
        ''' <summary>
        ''' Here the credential code goes out as text, while consultaLiberacaoCredenciado below
        ''' sends it as a Long. The two operations do not share one field type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public codCredenciado As String
        ''' <summary>
        ''' Order 1 puts txtPlaca after codCredenciado. Changing either Order value changes the
        ''' element sequence on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public txtPlaca As String
    End Class
    ''' <summary>
    ''' Reply wrapper for possuiLiberacaoRestricaoPlaca. The whole result is the one Boolean inside
    ''' it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="possuiLiberacaoRestricaoPlacaResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class possuiLiberacaoRestricaoPlacaResponse
        ''' <summary>
        ''' Boolean is a value type, so if the reply has no return element the field stays False.
        ''' That cannot be told apart from an explicit false.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request body that carries a list of people and one date. The array elements come first
    ''' (Order 0), then the date (Order 1).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraDataLimiteLegado", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraDataLimiteLegado
        ''' <summary>
        ''' Giving the XmlElement a name on an array flattens it: each pessoaED becomes a separate
        ''' listaPessoas element directly inside the wrapper. For example, two people give two
        ''' listaPessoas elements followed by dataLimiteLegado. A Nothing array writes no
        ''' listaPessoas elements at all.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listaPessoas", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listaPessoas() As pessoaED
        ''' <summary>
        ''' Date is a value type, so it is always written. If it was never assigned, it goes out as
        ''' Date.MinValue instead of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public dataLimiteLegado As Date
    End Class
    ''' <summary>
    ''' Reply wrapper for alteraDataLimiteLegado, holding a single Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraDataLimiteLegadoResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraDataLimiteLegadoResponse
        ''' <summary>
        ''' As with the other Boolean replies, a missing element is read as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request body for geraExtratoSupervisaoTecnica. It carries one query object under the element
    ''' name arg0 instead of a name that describes it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraExtratoSupervisaoTecnica", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class geraExtratoSupervisaoTecnica
        ''' <summary>
        ''' The element is named arg0 after the field, because the XmlElement attribute gives no
        ''' explicit name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As extratoSupervisaoTecnicaPesqVO
    End Class
    ''' <summary>
    ''' Reply wrapper. Its return child is read into extratoSupervisaoTecnicaVO, and the whole
    ''' result lives in that type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraExtratoSupervisaoTecnicaResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class geraExtratoSupervisaoTecnicaResponse
        ''' <summary>
        ''' Stays Nothing if the reply has no return element, so check it before reading members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As extratoSupervisaoTecnicaVO
    End Class
    ''' <summary>
    ''' Request body for consultaLiberacaoCredenciado, with the credential code as a number.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaLiberacaoCredenciado", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class consultaLiberacaoCredenciado
        ''' <summary>
        ''' This is a Long, not a String as in the other credential-code requests, so it is written
        ''' as an XML integer. An unset field sends 0, because value types are never left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public codCredenciado As Long
    End Class
    ''' <summary>
    ''' Reply wrapper whose return is read into liberacaoManualVO.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaLiberacaoCredenciadoResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class consultaLiberacaoCredenciadoResponse
        ''' <summary>
        ''' If the reply has no return element, this stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As liberacaoManualVO
    End Class
    ''' <summary>
    ''' Request body for listaFornecedoresCredenciado, holding one pessoaED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFornecedoresCredenciado", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class listaFornecedoresCredenciado
        ''' <summary>
        ''' The element is named pessoaED after the field. The same single-pessoaED shape repeats in
        ''' lista, altera, consulta, pesquisaCredenciado and others, and only the wrapper name
        ''' differs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pessoaED As pessoaED
    End Class
    ''' <summary>
    ''' Request body for alteraExigenciaPlaca: a flattened credential list followed by a date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraExigenciaPlaca", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraExigenciaPlaca
        ''' <summary>
        ''' Each array item is written as its own listaCredenciados element, with no enclosing list
        ''' element. An empty array and Nothing both write no elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listaCredenciados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listaCredenciados() As pessoaED
        ''' <summary>
        ''' Always written, because Date is a value type. Order 1 keeps it after every
        ''' listaCredenciados element, so a reader sees all credentials before the date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public dataExigePlaca As Date
    End Class
    ''' <summary>
    ''' Reply wrapper for alteraExigenciaPlaca.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraExigenciaPlacaResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraExigenciaPlacaResponse
        ''' <summary>
        ''' False both when the service answers false and when the element is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request body whose wrapper element is named lista. The wrapper in the CdvPecaWS namespace
    ''' has the same name, but the XML namespace and the children differ (one pessoaED here, arg0
    ''' and arg1 there), so the two bodies cannot be swapped.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class lista
        ''' <summary>
        ''' The single pessoaED child, left out of the body when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pessoaED As pessoaED
    End Class
    ''' <summary>
    ''' Request body for altera. Its reply, alteraResponse below, carries a pessoaED too, so one
    ''' record goes out and one comes back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class altera
        ''' <summary>
        ''' The record to send, written as an unqualified pessoaED element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pessoaED As pessoaED
    End Class
    ''' <summary>
    ''' Reply wrapper for altera.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraResponse
        ''' <summary>
        ''' The record returned by the service. It is a new object built during deserialization, not
        ''' the instance that was sent, so changes on one do not show on the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pessoaED
    End Class
    ''' <summary>
    ''' Request body for incluiLiberacaoManual, with one liberacaoManualED child.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiLiberacaoManual", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class incluiLiberacaoManual
        ''' <summary>
        ''' inativaLiberacaoManual uses the same child element name, so only the wrapper name tells
        ''' the two operations apart in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public liberacaoManualED As liberacaoManualED
    End Class
    ''' <summary>
    ''' Reply wrapper for incluiLiberacaoManual, holding a Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiLiberacaoManualResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class incluiLiberacaoManualResponse
        ''' <summary>
        ''' A missing return element is read as False, the same as a negative answer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request body for alteraExigenciaRT: a flattened credential list followed by a status string,
    ''' where alteraExigenciaPlaca has a date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraExigenciaRT", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraExigenciaRT
        ''' <summary>
        ''' Written as repeated listaCredenciados elements, one for each array item, all placed
        ''' before status.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listaCredenciados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listaCredenciados() As pessoaED
        ''' <summary>
        ''' A String is a reference type, so a Nothing status is left out of the body. The Date
        ''' fields in the sibling requests, by contrast, are always written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public status As String
    End Class
    ''' <summary>
    ''' Reply wrapper for alteraExigenciaRT.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraExigenciaRTResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraExigenciaRTResponse
        ''' <summary>
        ''' False when the element is missing as well as when the service returns false.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request body for inativaLiberacaoManual, with one liberacaoManualED child.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativaLiberacaoManual", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class inativaLiberacaoManual
        ''' <summary>
        ''' Same element name and type as in incluiLiberacaoManual. The wrapper name alone decides
        ''' which operation it is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public liberacaoManualED As liberacaoManualED
    End Class
    ''' <summary>
    ''' Reply wrapper for inativaLiberacaoManual, holding a Boolean.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativaLiberacaoManualResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class inativaLiberacaoManualResponse
        ''' <summary>
        ''' Defaults to False when the element is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request body for consulta, with one pessoaED child. Its reply, consultaResponse, also
    ''' carries a pessoaED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class consulta
        ''' <summary>
        ''' The record sent to the service, left out of the body if it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pessoaED As pessoaED
    End Class
    ''' <summary>
    ''' Reply wrapper for consulta.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class consultaResponse
        ''' <summary>
        ''' Nothing when the reply has no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pessoaED
    End Class
    ''' <summary>
    ''' Request body for pesquisaCredenciado, holding one pessoaED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaCredenciado", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class pesquisaCredenciado
        ''' <summary>
        ''' Same element shape as the other single-pessoaED requests. Only the wrapper name
        ''' pesquisaCredenciado tells them apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pessoaED As pessoaED
    End Class
    ''' <summary>
    ''' Request body for listarPatios, keyed by a credential code sent as text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listarPatios", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class listarPatios
        ''' <summary>
        ''' Written as a string element. If it is Nothing, the element is left out entirely instead
        ''' of being sent empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public codCredenciado As String
    End Class
    ''' <summary>
    ''' Request body for possuiLiberacaoRestricaoPlacaPeca: the two fields of
    ''' possuiLiberacaoRestricaoPlaca plus nroIntPeca as a third element, written in Order 0, 1, 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="possuiLiberacaoRestricaoPlacaPeca", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class possuiLiberacaoRestricaoPlacaPeca
        ''' <summary>
        ''' First in the wrapper (Order 0), as text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public codCredenciado As String
        ''' <summary>
        ''' Second (Order 1), between codCredenciado and nroIntPeca.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public txtPlaca As String
        ''' <summary>
        ''' Long is a value type, so it is always written, and an unassigned field sends 0. Order 2
        ''' places it after txtPlaca.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public nroIntPeca As Long
    End Class
    ''' <summary>
    ''' Reply wrapper for the three-argument check.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="possuiLiberacaoRestricaoPlacaPecaResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class possuiLiberacaoRestricaoPlacaPecaResponse
        ''' <summary>
        ''' Behaves like the two-argument reply: a missing element is read as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request body for alteraCredenciado, holding one pessoaED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraCredenciado", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraCredenciado
        ''' <summary>
        ''' The record sent for the change, left out if it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pessoaED As pessoaED
    End Class
    ''' <summary>
    ''' Reply wrapper for alteraCredenciado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraCredenciadoResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraCredenciadoResponse
        ''' <summary>
        ''' A newly built pessoaED from the reply, or Nothing if the element is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pessoaED
    End Class
    ''' <summary>
    ''' Request body for inclui, with one pessoaED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class inclui
        ''' <summary>
        ''' The record sent for inclusion, as an unqualified pessoaED element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pessoaED As pessoaED
    End Class
    ''' <summary>
    ''' Reply wrapper for inclui.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class incluiResponse
        ''' <summary>
        ''' Nothing if the reply has no return element. Otherwise it is a separate object from the
        ''' one sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pessoaED
    End Class
    ''' <summary>
    ''' Request body for listaFornecedoresNaoCredenciados, holding one pessoaED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFornecedoresNaoCredenciados", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class listaFornecedoresNaoCredenciados
        ''' <summary>
        ''' Same single-pessoaED shape as listaFornecedores and listaFornecedoresCredenciado, which
        ''' differ only by wrapper name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pessoaED As pessoaED
    End Class
    ''' <summary>
    ''' Request body for listaObjetoLiberacao, with one objetoLiberacaoED child.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaObjetoLiberacao", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class listaObjetoLiberacao
        ''' <summary>
        ''' The element is named objetoLiberacaoED after the field, and it is left out when the
        ''' field is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public objetoLiberacaoED As objetoLiberacaoED
    End Class
    ''' <summary>
    ''' Request body for alteraExigenciaCertidao, shaped like alteraDataLimiteLegado: flattened
    ''' listaPessoas elements, then a date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraExigenciaCertidao", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraExigenciaCertidao
        ''' <summary>
        ''' One listaPessoas element for each array item. For example, three people give three
        ''' listaPessoas elements in a row before dataExigeCertidao.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("listaPessoas", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listaPessoas() As pessoaED
        ''' <summary>
        ''' Always written, as Date.MinValue if it was never set, because Date cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public dataExigeCertidao As Date
    End Class
    ''' <summary>
    ''' Reply wrapper for alteraExigenciaCertidao.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraExigenciaCertidaoResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class alteraExigenciaCertidaoResponse
        ''' <summary>
        ''' A missing element leaves this False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request body for listaFornecedores, holding one pessoaED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFornecedores", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class listaFornecedores
        ''' <summary>
        ''' Left out of the body when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pessoaED As pessoaED
    End Class
    ''' <summary>
    ''' Request body for inativaTipoPermissao. It carries a tipoLiberacaoED just like
    ''' listaTipoLiberacao and incluiTipoLiberacao, and only the wrapper name tells the three apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativaTipoPermissao", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class inativaTipoPermissao
        ''' <summary>
        ''' The same element name and type as in the other tipoLiberacaoED requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoLiberacaoED As tipoLiberacaoED
    End Class
    ''' <summary>
    ''' Reply wrapper for inativaTipoPermissao, holding a Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inativaTipoPermissaoResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class inativaTipoPermissaoResponse
        ''' <summary>
        ''' Reads as False when the reply has no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
    ''' <summary>
    ''' Request body for pesquisaFornecedor, holding one pessoaED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFornecedor", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class pesquisaFornecedor
        ''' <summary>
        ''' Single unqualified pessoaED child, left out when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pessoaED As pessoaED
    End Class
    ''' <summary>
    ''' Request body for listaLiberacaoManualCredenciado, keyed by a credential code sent as text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaLiberacaoManualCredenciado", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class listaLiberacaoManualCredenciado
        ''' <summary>
        ''' A String here, unlike the Long in consultaLiberacaoCredenciado, so the caller has to
        ''' pass the code in the form each operation declares.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public codCredenciado As String
    End Class
    ''' <summary>
    ''' Request body for incluiTipoLiberacao, with one tipoLiberacaoED child.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiTipoLiberacao", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class incluiTipoLiberacao
        ''' <summary>
        ''' Left out of the body when it is Nothing, like every reference-typed member here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoLiberacaoED As tipoLiberacaoED
    End Class
    ''' <summary>
    ''' Reply wrapper for incluiTipoLiberacao.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiTipoLiberacaoResponse", WrapperNamespace:="http://remote.cdv.example/", IsWrapped:=true)>  _
    Public Class incluiTipoLiberacaoResponse
        ''' <summary>
        ''' A missing return element leaves this False, so a missing answer looks the same as a
        ''' refusal.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
    End Class
End Namespace
