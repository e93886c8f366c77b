' Client proxy for the GrupoSoap service contract, built on WCF's ClientBase, which creates the
' channel that carries each call. Every operation appears twice. An interface member with a
' prefixed name passes a request message object straight to the channel. A public method of the
' same name as the operation wraps its single argument in that request object, calls through the
' interface, and returns the response's return field. The constructor chosen decides which binding
' and address the channel uses.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace CdvGrupoSoapWS
    
    ''' <summary>
    ''' Because the class implements GrupoSoap as well as inheriting the channel from ClientBase,
    ''' callers can hold it as the contract interface. The message-level members are marked
    ''' Advanced, so editors hide them from ordinary completion lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GrupoSoapClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvGrupoSoapWS.GrupoSoap)
        Implements SELTETOR.CdvGrupoSoapWS.GrupoSoap
        
        ''' <summary>
        ''' Uses the one endpoint configured for this contract in the application configuration;
        ''' ClientBase throws if none or several match.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a configured endpoint element by its name.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding settings from the named endpoint but replaces its address with the given
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry, since binding and address both come from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvGrupoSoapWS_GrupoSoap_alteraGrupo(ByVal request As SELTETOR.CdvGrupoSoapWS.alteraGrupo) As SELTETOR.CdvGrupoSoapWS.alteraGrupoResponse Implements SELTETOR.CdvGrupoSoapWS.GrupoSoap.alteraGrupo
            Return MyBase.Channel.alteraGrupo(request)
        End Function
        
        ''' <summary>
        ''' Builds an alteraGrupo request holding the given grupoED and sends it through the
        ''' interface member above. It then unwraps the group object that the service sends back.
        ''' </summary>
        Public Function alteraGrupo(ByVal grupoED As SELTETOR.CdvGrupoSoapWS.grupoED) As SELTETOR.CdvGrupoSoapWS.grupoED
            Dim inValue As SELTETOR.CdvGrupoSoapWS.alteraGrupo = New SELTETOR.CdvGrupoSoapWS.alteraGrupo()
            inValue.grupoED = grupoED
            ' The cast is needed because the name alteraGrupo on the class itself means this
            ' wrapper; the interface member is reached only through GrupoSoap. If the call throws,
            ' retVal is never read.
            Dim retVal As SELTETOR.CdvGrupoSoapWS.alteraGrupoResponse = CType(Me,SELTETOR.CdvGrupoSoapWS.GrupoSoap).alteraGrupo(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvGrupoSoapWS_GrupoSoap_listaComponentesDisponiveis(ByVal request As SELTETOR.CdvGrupoSoapWS.listaComponentesDisponiveis) As SELTETOR.CdvGrupoSoapWS.listaComponentesDisponiveisResponse Implements SELTETOR.CdvGrupoSoapWS.GrupoSoap.listaComponentesDisponiveis
            Return MyBase.Channel.listaComponentesDisponiveis(request)
        End Function
        
        ''' <summary>
        ''' Wraps the vehicle-type object in a request and returns the component array carried by
        ''' the response.
        ''' </summary>
        Public Function listaComponentesDisponiveis(ByVal tipoVeiculoED As SELTETOR.CdvGrupoSoapWS.tipoVeiculoED) As SELTETOR.CdvGrupoSoapWS.componenteED()
            Dim inValue As SELTETOR.CdvGrupoSoapWS.listaComponentesDisponiveis = New SELTETOR.CdvGrupoSoapWS.listaComponentesDisponiveis()
            inValue.tipoVeiculoED = tipoVeiculoED
            Dim retVal As SELTETOR.CdvGrupoSoapWS.listaComponentesDisponiveisResponse = CType(Me,SELTETOR.CdvGrupoSoapWS.GrupoSoap).listaComponentesDisponiveis(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvGrupoSoapWS_GrupoSoap_listaGrupo(ByVal request As SELTETOR.CdvGrupoSoapWS.listaGrupo) As SELTETOR.CdvGrupoSoapWS.listaGrupoResponse Implements SELTETOR.CdvGrupoSoapWS.GrupoSoap.listaGrupo
            Return MyBase.Channel.listaGrupo(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named grupoED but has the search type grupoPesqED. It fills the request
        ''' field of the same name and yields an array of matching groups.
        ''' </summary>
        Public Function listaGrupo(ByVal grupoED As SELTETOR.CdvGrupoSoapWS.grupoPesqED) As SELTETOR.CdvGrupoSoapWS.grupoED()
            Dim inValue As SELTETOR.CdvGrupoSoapWS.listaGrupo = New SELTETOR.CdvGrupoSoapWS.listaGrupo()
            inValue.grupoED = grupoED
            Dim retVal As SELTETOR.CdvGrupoSoapWS.listaGrupoResponse = CType(Me,SELTETOR.CdvGrupoSoapWS.GrupoSoap).listaGrupo(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvGrupoSoapWS_GrupoSoap_exclui(ByVal request As SELTETOR.CdvGrupoSoapWS.exclui) As SELTETOR.CdvGrupoSoapWS.excluiResponse Implements SELTETOR.CdvGrupoSoapWS.GrupoSoap.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other wrappers this is a Sub: the response is received but ignored. The call
        ''' still waits for the reply and propagates any fault as an exception.
        ''' </summary>
        Public Sub exclui(ByVal grupoED As SELTETOR.CdvGrupoSoapWS.grupoED)
            Dim inValue As SELTETOR.CdvGrupoSoapWS.exclui = New SELTETOR.CdvGrupoSoapWS.exclui()
            inValue.grupoED = grupoED
            Dim retVal As SELTETOR.CdvGrupoSoapWS.excluiResponse = CType(Me,SELTETOR.CdvGrupoSoapWS.GrupoSoap).exclui(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvGrupoSoapWS_GrupoSoap_incluiGrupo(ByVal request As SELTETOR.CdvGrupoSoapWS.incluiGrupo) As SELTETOR.CdvGrupoSoapWS.incluiGrupoResponse Implements SELTETOR.CdvGrupoSoapWS.GrupoSoap.incluiGrupo
            Return MyBase.Channel.incluiGrupo(request)
        End Function
        
        ''' <summary>
        ''' Sends the group to be included and returns the grupoED from the response rather than the
        ''' argument passed in.
        ''' </summary>
        Public Function incluiGrupo(ByVal grupoED As SELTETOR.CdvGrupoSoapWS.grupoED) As SELTETOR.CdvGrupoSoapWS.grupoED
            Dim inValue As SELTETOR.CdvGrupoSoapWS.incluiGrupo = New SELTETOR.CdvGrupoSoapWS.incluiGrupo()
            inValue.grupoED = grupoED
            Dim retVal As SELTETOR.CdvGrupoSoapWS.incluiGrupoResponse = CType(Me,SELTETOR.CdvGrupoSoapWS.GrupoSoap).incluiGrupo(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvGrupoSoapWS_GrupoSoap_listaComponentesGrupo(ByVal request As SELTETOR.CdvGrupoSoapWS.listaComponentesGrupo) As SELTETOR.CdvGrupoSoapWS.listaComponentesGrupoResponse Implements SELTETOR.CdvGrupoSoapWS.GrupoSoap.listaComponentesGrupo
            Return MyBase.Channel.listaComponentesGrupo(request)
        End Function
        
        ''' <summary>
        ''' Uses the same search type as listaGrupo but returns components of the matching group
        ''' instead of groups.
        ''' </summary>
        Public Function listaComponentesGrupo(ByVal grupoED As SELTETOR.CdvGrupoSoapWS.grupoPesqED) As SELTETOR.CdvGrupoSoapWS.componenteED()
            Dim inValue As SELTETOR.CdvGrupoSoapWS.listaComponentesGrupo = New SELTETOR.CdvGrupoSoapWS.listaComponentesGrupo()
            inValue.grupoED = grupoED
            Dim retVal As SELTETOR.CdvGrupoSoapWS.listaComponentesGrupoResponse = CType(Me,SELTETOR.CdvGrupoSoapWS.GrupoSoap).listaComponentesGrupo(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvGrupoSoapWS_GrupoSoap_consultaGrupo(ByVal request As SELTETOR.CdvGrupoSoapWS.consultaGrupo) As SELTETOR.CdvGrupoSoapWS.consultaGrupoResponse Implements SELTETOR.CdvGrupoSoapWS.GrupoSoap.consultaGrupo
            Return MyBase.Channel.consultaGrupo(request)
        End Function
        
        ''' <summary>
        ''' Sends a grupoED as the lookup key and returns the grupoED found in the response's return
        ''' field.
        ''' </summary>
        Public Function consultaGrupo(ByVal grupoED As SELTETOR.CdvGrupoSoapWS.grupoED) As SELTETOR.CdvGrupoSoapWS.grupoED
            Dim inValue As SELTETOR.CdvGrupoSoapWS.consultaGrupo = New SELTETOR.CdvGrupoSoapWS.consultaGrupo()
            inValue.grupoED = grupoED
            Dim retVal As SELTETOR.CdvGrupoSoapWS.consultaGrupoResponse = CType(Me,SELTETOR.CdvGrupoSoapWS.GrupoSoap).consultaGrupo(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
