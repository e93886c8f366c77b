Imports SELTETOR
Imports SELTETOR.CCdvGen
Imports SELTETOR.CdvVeiculoSoapWS
Imports System.Text

Public Class FrmTeste

#Region "Rotinas Gerais"

    ''' <summary>
    ''' Looks up the plate typed in TextBox1 and writes its restrictions to TextBox2, each on its
    ''' own line, followed by the messages that were collected in serr; any exception's message
    ''' replaces this output.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim veic As New veiculoED
            veic.txtPlaca = TextBox1.Text
            Dim serr As New StringBuilder
            Dim veiculo As veiculoED = registraVeiculo(veic)
            ' If registraVeiculo returns Nothing, the not-found message is written to TextBox2.
            If veiculo IsNot Nothing Then
                ' Restrictions are fetched before the model and brand checks, so an error thrown
                ' here reaches the Catch even for a vehicle with no model.
                Dim aRestr As tipoRestricoes() = verificaRestricoesVeiculo(veiculo, serr)
                If veiculo Is Nothing Then
                    TextBox2.Text = "Veículo Não Encontrado (1)."
                ElseIf veiculo.modelo Is Nothing Then
                    TextBox2.Text = "Veículo Não Encontrado (2)."
                ElseIf veiculo.modelo.marcaED Is Nothing Then
                    TextBox2.Text = "Veículo Não Encontrado (3)."
                Else
                    ' String.Join uses each restriction's ToString result as one line.
                    TextBox2.Text = String.Join(Environment.NewLine, aRestr) & Environment.NewLine & serr.ToString
                End If

            Else
                TextBox2.Text = "Veículo Não Encontrado (1)."
            End If
        Catch ex As Exception
            TextBox2.Text = ex.Message
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Calls lista but discards its result, so the only visible outcome is the error box.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            ' If CreateWS returns some other type, CType throws, and the Catch below shows that
            ' error.
            Dim estoqueWS As CdvEstoqueSoapWS.EstoqueSoapClient = CType(SELTETOR.CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient)), CdvEstoqueSoapWS.EstoqueSoapClient)
            Dim estoque As New CdvEstoqueSoapWS.estoquePesqED
            ' The list is always requested for this one fixed accredited party code.
            estoque.codCredenciado = "CDV00830"
            estoqueWS.lista(estoque)
        Catch ex As Exception
            ' These errors open a message box with the stack trace.
            MessageBox.Show("Erro: " & ex.Message & System.Environment.NewLine & ex.StackTrace)
        End Try

    End Sub
End Class
