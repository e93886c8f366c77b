Namespace Servidor.Peso

    ''' <summary>
    ''' Contract of the weighing (PESO) bridge, rebuilt from PesoWSPortClient: one RPC operation
    ''' that takes and returns an XML document as a string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="Peso.PesoWSPort")>  _
    Friend Interface PesoWSPort

        ''' <summary>
        ''' Action "" sends an empty SOAPAction, and ReplyAction "*" accepts a reply with any
        ''' action, so the call is identified by its body. In RPC style the body element takes the
        ''' operation name executa, the argument part is named string and the result part is named
        ''' return. Renaming the method or its parameter therefore changes the wire message. The XML
        ''' text goes out as one opaque string with no checks in this Friend contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function executa(ByVal [string] As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String
    End Interface
End Namespace

Namespace Servidor.Webservices.ConsGenWS

    ''' <summary>
    ''' Contract of the general query service, rebuilt from ConsGenPortClient. The operations are
    ''' RPC/encoded, as the SOAP types in the java:pConsGen namespace are.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="java:pConsGen", ConfigurationName:="ConsGenWS.ConsGenPort")>  _
    Friend Interface ConsGenPort

        ''' <summary>
        ''' The same RPC/encoded rules apply here, under the java:pConsGen namespace. The four
        ''' strings travel as the parts string, string0, string1 and string2, in that order, so
        ''' parameter names and order are part of the wire format. The reply is deserialized into an
        ''' ErroED array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function SoldarenErro_Consulta(ByVal [string] As String, ByVal string0 As String, ByVal string1 As String, ByVal string2 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> NorteNix.Servidor.Webservices.ConsGenWS.ErroED()

        ''' <summary>
        ''' Sends one RegraNegocioED as the regraNegocioED part and returns the service's Boolean.
        ''' With SupportFaults set, a SOAP fault arrives as a FaultException rather than as False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function SoldarenErroRN_Altera(ByVal regraNegocioED As NorteNix.Servidor.Webservices.ConsGenWS.RegraNegocioED) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> Boolean

        ''' <summary>
        ''' Same shape as SoldarenErroRN_Altera: one RegraNegocioED in, one Boolean out, under the
        ''' operation name SoldarenErroRN_Inclui.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function SoldarenErroRN_Inclui(ByVal regraNegocioED As NorteNix.Servidor.Webservices.ConsGenWS.RegraNegocioED) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> Boolean

        ''' <summary>
        ''' Takes a DetalhesErroED and returns a Boolean, whereas SoldarenErro_Inclui takes the same
        ''' type and returns a Long.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function SoldarenErro_Altera(ByVal detalhesErroED As NorteNix.Servidor.Webservices.ConsGenWS.DetalhesErroED) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> Boolean

        ''' <summary>
        ''' Each operation from here through listaUltTransAtu takes one string and returns one
        ''' string. Any structure inside those strings is built and parsed by the caller, not by
        ''' this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function ConsEspelhoCRVCRLV(ByVal [string] As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String

        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function ConsPedidosCRVCRLV(ByVal [string] As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String

        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function ConsultaNrosCRV(ByVal [string] As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String

        ''' <summary>
        ''' With every Action empty, the method name is the operation name written on the wire. The
        ''' mixed casing of these names, such as consultaDataUltimaReplica next to
        ''' ConsultaQtdProc105, has to stay exactly as declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function ConsultaQtdProc105(ByVal [string] As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String

        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function consultaDataUltimaReplica(ByVal [string] As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String

        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function consultaGCI(ByVal [string] As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String

        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function consultaNFEPriEmp(ByVal [string] As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String

        ''' <summary>
        ''' Same single-string signature as the other queries. The contract puts no limit on the
        ''' size or content of either string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function integracaoMainFrame(ByVal [string] As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String

        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function listaUltTransAtu(ByVal [string] As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String

        ''' <summary>
        ''' The reply's return part is read as a Long, unlike the Boolean of SoldarenErro_Altera, so
        ''' a return element that does not parse as a number makes the call fail with an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function SoldarenErro_Inclui(ByVal detalhesErroED As NorteNix.Servidor.Webservices.ConsGenWS.DetalhesErroED) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> Long

        ''' <summary>
        ''' The two strings are sent as the parts string and string0, and the reply is read as a
        ''' single DetalhesErroED.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function SoldarenErro_Detalhes_Cod(ByVal [string] As String, ByVal string0 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> NorteNix.Servidor.Webservices.ConsGenWS.DetalhesErroED

        ''' <summary>
        ''' The Integer goes out as the intVal part, so that parameter name is part of the wire
        ''' format. The reply is read as one DetalhesErroED.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function SoldarenErro_Detalhes_Nro_int(ByVal intVal As Integer) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> NorteNix.Servidor.Webservices.ConsGenWS.DetalhesErroED

    End Interface
End Namespace
