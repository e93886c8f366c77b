' Fills read-only labels with a stock item's component, vehicle plate or chassis, model, vehicle
' type, brand and model year, then hands the item to the CdvTVGDesmonte grid, which lists the
' pieces that can be dismounted. If the grid reports zero dismountable pieces, a warning is shown
' and the form is asked to close. The total-dismount checkbox is passed to the grid, and the OK
' button follows the grid's checked-row event. A successful save raises estoqueAtualizado and then
' closes the form.
Imports SELTETOR
Imports SELTETOR.CdvNotaFiscalSoapWS
Imports SELTETOR.CdvEstoqueSoapWS

Public Class FrmEstoqueDesmonte

    Public Sub New(ByVal estoqueED As CdvEstoqueSoapWS.estoqueED)

        ' This call is required by the designer.
        InitializeComponent()

        ' With no item, every label stays blank and the grid is never initialized.
        If estoqueED IsNot Nothing Then
            If estoqueED.componenteED IsNot Nothing Then
                If estoqueED.componenteED.pecaED IsNot Nothing Then
                    prComponente.Text = estoqueED.componenteED.pecaED.nomeReduzido
                End If
            End If
            If estoqueED.veiculoED IsNot Nothing Then
                ' The chassis is shown only when the plate is Nothing, so an empty plate string
                ' still wins over the chassis.
                If estoqueED.veiculoED.txtPlaca IsNot Nothing Then
                    prPlaca.Text = estoqueED.veiculoED.txtPlaca
                Else
                    prPlaca.Text = estoqueED.veiculoED.txtChassi
                End If
            End If
            If estoqueED.modeloED IsNot Nothing Then
                prModelo.Text = estoqueED.modeloED.nomeModelo
                If estoqueED.modeloED.tipoVeiculoED IsNot Nothing Then
                    prTpVeiculo.Text = estoqueED.modeloED.tipoVeiculoED.txtDescricao
                End If
                If estoqueED.modeloED.marcaED IsNot Nothing Then
                    prMarca.Text = estoqueED.modeloED.marcaED.nomeMarca
                End If
            End If
            If estoqueED.modeloAno IsNot Nothing Then
                prAnoModelo.Text = estoqueED.modeloAno.ano.ToString
            End If

            CdvTVGDesmonte.Inicializar(estoqueED)

            ' This runs after Inicializar, so the count reflects the item just loaded.
            If CdvTVGDesmonte.PecasDesmontaveis = 0 Then

                CCdvGen.Aviso("Peça não possui elementos acopladas para realizar o desmanche.", Me.Text, MsgBoxStyle.OkOnly)
                Me.Close()

            End If
        End If
    End Sub
    Private Sub cbDesmonteTotal_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbDesmonteTotal.CheckedChanged
        Try
            CdvTVGDesmonte.DesmonteTotal(cbDesmonteTotal.Checked)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prOk_OKClick(sender As System.Object, e As System.EventArgs) Handles prOk.OKClick
        Try

            ' Salvar gets the checkbox state; when it returns False the form stays open and no
            ' event is raised.
            If CdvTVGDesmonte.Salvar(cbDesmonteTotal.Checked) Then
                CCdvGen.Aviso("Desmonte realizado com sucesso.", "Desmonte", MsgBoxStyle.OkOnly)
                RaiseEvent estoqueAtualizado()
                Me.Close()
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub HasChecked(ByVal bHasChecked As Boolean) Handles CdvTVGDesmonte.TVGRowHasChecked
        Try
            ' OK is usable only while the grid reports at least one checked row.
            prOk.OKEnabled = bHasChecked
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub FrmEstoqueDesmonte_MouseWheel(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseWheel
        Try
            CdvTVGDesmonte.MouseWheelHandler(sender, e)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' The event carries no data, so listeners must reload the stock themselves.
    ''' </summary>
    Public Event estoqueAtualizado()

End Class
