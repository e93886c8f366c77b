Option Strict Off
Option Explicit On

Namespace CdvEstoqueWS
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CdvEstoqueRNImplClient
        Inherits System.ServiceModel.ClientBase(Of SELTETOR.CdvEstoqueWS.CdvEstoqueRNImpl)
        Implements SELTETOR.CdvEstoqueWS.CdvEstoqueRNImpl
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CdvEstoqueWS_CdvEstoqueRNImpl_excluiEstoqueEntrada(ByVal request As SELTETOR.CdvEstoqueWS.excluiEstoqueEntradaRequest) As SELTETOR.CdvEstoqueWS.excluiEstoqueEntradaResponse1 Implements SELTETOR.CdvEstoqueWS.CdvEstoqueRNImpl.excluiEstoqueEntrada
            Return MyBase.Channel.excluiEstoqueEntrada(request)
        End Function
        Public Sub excluiEstoqueEntrada(ByVal arg0 As SELTETOR.CdvEstoqueWS.estoqueEntradaED)
            Dim inValue As SELTETOR.CdvEstoqueWS.excluiEstoqueEntradaRequest = New SELTETOR.CdvEstoqueWS.excluiEstoqueEntradaRequest()
            inValue.arg0 = arg0
            Dim retVal As SELTETOR.CdvEstoqueWS.excluiEstoqueEntradaResponse1 = CType(Me,SELTETOR.CdvEstoqueWS.CdvEstoqueRNImpl).excluiEstoqueEntrada(inValue)
        End Sub
    End Class
End Namespace
