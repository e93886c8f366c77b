' Defines a second WCF contract, in its own namespace, with three synchronous vehicle operations
' serialized by XmlSerializer. Two of the operations declare typed faults.
Namespace VeiVeiculoSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.vei.soldaren.teltalix.com/", ConfigurationName:="VeiVeiculoSoapWS.VeiculoSoap")>  _
    Public Interface VeiculoSoap
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaVeiculo(ByVal request As consultaVeiculo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaVeiculoResponse
        
        ''' <summary>
        ''' A fault whose detail is ExceptionFault, with the element named Exception, is caught as
        ''' FaultException(Of ExceptionFault). consultaVeiculo declares no fault, so its faults stay
        ''' untyped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExceptionFault), Action:="", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function pesquisaCaracteristicas(ByVal request As pesquisaCaracteristicas) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaCaracteristicasResponse
        
        ''' <summary>
        ''' Only an SQLException detail arrives typed here. An ExceptionFault detail would arrive as
        ''' an untyped FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SQLException), Action:="", Name:="SQLException"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaVeiculo(ByVal request As listaVeiculo) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaVeiculoResponse
    End Interface
    
End Namespace
