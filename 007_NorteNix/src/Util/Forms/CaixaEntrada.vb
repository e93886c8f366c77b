' Shows the operator's workflow inbox in a list form. Building it with a ListaTrabalho sets the
' title from the operator name and loads the items, which AtualizaLista fetches from the workflow
' web service. Menu events from the list control trigger a refresh, open the selected activity
' through the stored ListaTrabalho, or run a confirmed acquire command. The menu-enable event
' keeps the open command available only while an item is selected.
Imports NorteNix.Util.Workflow
Imports NorteNix.Util.Relatorios
Imports NorteNix.Controls.Listas
Imports System.Management
Imports System.Drawing.Printing

Namespace Util.Forms
Friend Class CaixaEntrada

#Region " Variaveis "
    ''' <summary>
    ''' Set only by the overloaded constructor; the open command calls ExecutaAtividadeSelecionada
    ''' on it.
    ''' </summary>
    Private moListaTrabalho As ListaTrabalho
#End Region

#Region " Construtor "
    Friend Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            moListaTrabalho = Nothing
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try

    End Sub

    Public Sub New(ByVal oListaTrabalho As ListaTrabalho)
        ' Chaining to the parameterless constructor runs InitializeComponent first, so the list
        ' control exists before AtualizaLista fills it.
        Me.New()
        moListaTrabalho = oListaTrabalho
        Try
            Me.Text = "Lista de Trabalho de " & Servidor.FunServ.getMTM.NomeOperador

            AtualizaLista()

        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try

    End Sub


#End Region

    Private Sub AtualizaLista()
        Try
            Dim objWf As Servidor.Webservices.WorkflowWS.GfcDocumentumRNImplClient = CType(Servidor.FunServ.CreateObjWebService(GetType(Servidor.Webservices.WorkflowWS.GfcDocumentumRNImplClient)), Servidor.Webservices.WorkflowWS.GfcDocumentumRNImplClient)
            Dim objAtividade As New Servidor.Webservices.WorkflowWS.atividadeED

            Dim atividadesWF() As Servidor.Webservices.WorkflowWS.atividadeED

            ' The service is called with a newly built atividadeED whose fields are never set.
            atividadesWF = objWf.listaCaixaEntrada(objAtividade)

            ' Clearing before adding stops a refresh from duplicating rows. If the service returns
            ' Nothing or an empty array, the list stays empty but its columns are still resized.
            prlListaTrabalho.ListClear()

            If (Not atividadesWF Is Nothing) AndAlso atividadesWF.Length > 0 Then
                prlListaTrabalho.AddElemento(atividadesWF)
            End If

            prlListaTrabalho.AjustaTamanhoColunas()
        Catch ex As System.Exception
            ' Failures are rethrown wrapped with the same message, so the constructor, and in turn
            ' its caller, sees the error.
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub prlListaTrabalho_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles prlListaTrabalho.HabilitaItensMenuLista
        Try
            Dim mValor As Boolean
            mValor = Not (prlListaTrabalho.ItemEDSelecionado Is Nothing)
            prlListaTrabalho.getItemMenu("mnuPRLObjAbrir").Enabled = mValor
        Catch ex As System.Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prlListaTrabalho_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles prlListaTrabalho.ItemMenuClicado

        Try

            Select Case e.sToolName
                Case "mnuPRLObjAtualizar"
                    AtualizaLista()
                Case "mnuPRLObjAbrir"

                    Dim objAtividade As Servidor.Webservices.WorkflowWS.atividadeED
                    objAtividade = CType(prlListaTrabalho.ItemEDSelecionado, Servidor.Webservices.WorkflowWS.atividadeED)

                    ' The list is reloaded only when the workflow reports AcaoExecutada. Any other
                    ' result leaves the current rows as they are.
                    If moListaTrabalho.ExecutaAtividadeSelecionada(objAtividade) = ListaTrabalho.RetornoAcaoWorkflow.AcaoExecutada Then
                        AtualizaLista()
                    End If

                Case "mnuPRLObjAdquirir"
                    ' DefaultButton2 makes No the default, so pressing Enter does not confirm.
                    If MsgBox("Deseja adiquirir a atividade selecionada?", vbYesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then

                        Dim objWf As Servidor.Webservices.WorkflowWS.GfcDocumentumRNImplClient = CType(Servidor.FunServ.CreateObjWebService(GetType(Servidor.Webservices.WorkflowWS.GfcDocumentumRNImplClient)), Servidor.Webservices.WorkflowWS.GfcDocumentumRNImplClient)
                        MsgBox("Atividade adquirida com sucesso!", MsgBoxStyle.Information)
                        AtualizaLista()
                    End If
            End Select

        Catch ex As System.Exception
            ' Errors in event handlers go to FunGen.TrataErro instead of being rethrown, which
            ' keeps the form open.
            FunGen.TrataErro(ex)
        End Try
    End Sub


End Class
End Namespace
