' Switches the indRespeitaBloqueio flag of the selected hierarchical components between the Sim
' and Nao descriptions through the component SOAP service. The constructor keeps the selection and
' creates the client. Each of the Ativar and Inativar buttons passes its status to
' alteraComponente. That method sends the list and raises componenteAtualizado when the service
' returns True.
Imports SELTETOR
Imports SELTETOR.CdvComponenteSoapWS
Imports NorteNix.Util

Public Class FrmAlteraBloqueioComponente

    Private mComponenteRN As ComponenteSoapClient
    Private mListaComponentes As List(Of componenteHierarquicoVO)

#Region "Declaração de eventos"
    Public Event componenteAtualizado()
#End Region

    Public Sub New(ByVal listaComponentes As List(Of componenteHierarquicoVO))

        InitializeComponent()
        ' Verifica se existem componentes na seleção
        If Not listaComponentes Is Nothing AndAlso
            listaComponentes.Count > 0 Then

            ' Adiciona à lista de componentes
            mListaComponentes = listaComponentes

            ' Caso tenha apenas um componente selecionado,
            ' só pode-se acionar a ação oposta ao parâmetro
            If listaComponentes.Count = 1 Then
                ' With one component, a Nothing flag leaves both buttons enabled. A flag equal to
                ' the Sim description disables Ativar, and any other value disables Inativar. With
                ' several components, both buttons stay enabled.
                If Not listaComponentes(0).indRespeitaBloqueio Is Nothing Then
                    If listaComponentes(0).indRespeitaBloqueio.Equals(CCdvGen.EnumDescription(tpIndSimNao.Sim)) Then
                        btnAtivar.Enabled = False
                    Else
                        btnInativar.Enabled = False
                    End If
                End If
            End If
        Else
            ' For a Nothing or empty list, construction ends here, before the web service client
            ' is created.
            CCdvGen.Aviso("Nenhum componente selecionado", Me.Text, MsgBoxStyle.Information)
            Return
        End If

        ' Cria os objetos de acesso ao WebService
        mComponenteRN = CCdvGen.CreateWS(GetType(ComponenteSoapClient))

    End Sub

    ''' <summary>
    ''' Função utilizada para alterar os dados dos componentes
    ''' no servidor
    ''' </summary>
    Private Sub alteraComponente(ByVal sStatus As String)
        Try

            ' The whole selection goes in one call, so the Boolean covers all components together.
            Dim bRetorno As Boolean = mComponenteRN.alteraRespeitaBloqueio(mListaComponentes.ToArray, sStatus)

            If bRetorno Then
                CCdvGen.Aviso("Componentes alterados com sucesso!", Me.Text, MsgBoxStyle.OkOnly)
                ' Raised only on True, so the owner can reload its data.
                RaiseEvent componenteAtualizado()
            Else
                CCdvGen.Aviso("Erro ao alterar componentes!", Me.Text, MsgBoxStyle.OkOnly)
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)

        End Try
    End Sub

    Private Sub btnAtivar_Click(sender As Object, e As EventArgs) Handles btnAtivar.Click
        Try
            Me.alteraComponente(CCdvGen.EnumDescription(tpIndSimNao.Sim))
            ' alteraComponente catches its own exceptions, so the form closes after a failed
            ' update too.
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnInativar_Click(sender As Object, e As EventArgs) Handles btnInativar.Click
        Try
            Me.alteraComponente(CCdvGen.EnumDescription(tpIndSimNao.Nao))
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub
End Class
