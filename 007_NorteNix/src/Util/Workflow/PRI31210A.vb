' Runs workflow activities and opens the work list. ExecutaAtividadeSelecionada passes an activity
' to AbreWorkflow on the object returned by FunGen.getManutAM. Only when that call reports
' NenhumaAcaoExecutada does it open the AtividadeWkf form for the same activity. Show opens the
' CaixaEntrada form and hands it this instance. AtividadeSelecionadaEventArgs carries one activity
' plus a Handled flag.
Imports NorteNix.Servidor.Webservices.WorkflowWS
Imports NorteNix.Servidor
Imports NorteNix.Servidor.Webservices

Namespace Util.Workflow
    Public Class AtividadeSelecionadaEventArgs
        Inherits System.EventArgs

        Public Atividade As atividadeED = Nothing
        Public Handled As Boolean = False
    End Class

    Public Class ListaTrabalho
        Public Enum RetornoAcaoWorkflow
            NaoPertence_Ao_AutoModulo = 0
            AcaoExecutada = 1
            AcaoCancelada = 2
            NenhumaAcaoExecutada = 3
        End Enum

        Public Event AtividadeSelecionada(ByVal sender As Object, ByVal e As AtividadeSelecionadaEventArgs)

        ''' <summary>
        ''' The value from AbreWorkflow is returned unchanged, even after the fallback form has been
        ''' shown. ShowDialog is modal, so in that case the return waits until the form closes.
        ''' </summary>
        Friend Function ExecutaAtividadeSelecionada(ByVal atividade As atividadeED) As RetornoAcaoWorkflow
            Try
                Dim retorno As RetornoAcaoWorkflow = FunGen.getManutAM.AbreWorkflow(atividade)
                Select Case retorno
                    Case RetornoAcaoWorkflow.NenhumaAcaoExecutada
                        Dim frmAtividadewkf As Forms.AtividadeWkf = New Forms.AtividadeWkf(atividade)
                        frmAtividadewkf.ShowDialog()
                End Select
                Return retorno
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        Public Sub Show()
            Dim lista As Forms.CaixaEntrada
            lista = New Forms.CaixaEntrada(Me)
            FunGen.ShowForm(lista, True)
        End Sub
    End Class

End Namespace
