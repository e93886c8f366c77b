' Creating this form prompts for and runs the table load from inside its constructor, but only
' when CarregamentoCompleto is still False. On Yes it shows itself and runs the same three loads
' as FrmAvisoCarga with the same progress steps, setting CarregamentoCompleto from the result.
' LembrarDecisao is not consulted here.
Imports NorteNix.Util

Public Class FrmCarregamento

    Public Sub New()

        Try
            ' This call is required by the designer.
            InitializeComponent()

            'Oferta o carregamento local das tabelas
            If Not CarregamentoCompleto Then
                Dim mensagemConfirmacao As String = "Deseja realizar a carga das tabelas de TIPO/MARCA/MODELO/COMPONENTE neste momento?"
                Dim resultado As MsgBoxResult = MsgBox(mensagemConfirmacao, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Carregamento local de tabelas")
                If resultado = MsgBoxResult.Yes Then
                    ' The form is shown before loading so the progress bar is visible while the
                    ' loads run.
                    Me.Show()
                    Try
                        CarregaListaTiposVeiculo()
                        pgbCarregamento.Value = 70
                        CarregarListaModelos()
                        pgbCarregamento.Value = 90
                        CarregarListaComponentes()
                        pgbCarregamento.Value = 100
                        CarregamentoCompleto = True
                    Catch ex As Exception
                        ' Load errors are reported here and never reach the outer handler, which
                        ' only sees failures such as those from InitializeComponent.
                        CCdvGen.Aviso("Falha no carregamento! Tente novamente mais tarde.", "Carregamento local de tabelas", MsgBoxStyle.OkOnly)
                        CarregamentoCompleto = False
                    End Try
                Else
                    CarregamentoCompleto = False
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

End Class
