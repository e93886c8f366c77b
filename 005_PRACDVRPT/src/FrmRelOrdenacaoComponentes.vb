' A form where the user picks a vehicle type; on OK it passes that type's id and text to
' CCdvGen.GerarRelOrdenacaoComponente, or marks the combo with an error if none is chosen.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports NorteNix
Imports NorteNix.Controls
Imports NorteNix.Classes
Imports NorteNix.Util
Imports NorteNix.Controls.Gerais
Imports NorteNix.Controls.Wizards
Imports SELTETOR

Public Class FrmRelOrdenacaoComponentes

    Public Sub New()
        MyBase.New()

        'Essa chamada é exigida pelo designer do Windows Form.
        InitializeComponent()

        'Adicione qualquer inicialização após a chamada InitializeComponent().
        Try
            ' Any exception while filling the combo is passed to TrataErro, and the constructor
            ' still completes.
            Call CCdvGen.montaComboTipoVeiculo(cbTipoVeiculo, True, tpSituacao.Ativo)
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        ' A value of zero or less counts as no selection.
        If cbTipoVeiculo.Value > 0 Then
            CCdvGen.GerarRelOrdenacaoComponente(CInt(cbTipoVeiculo.Value), cbTipoVeiculo.Text)
        Else
            prValidacao.SetError(cbTipoVeiculo, "É necessário selecionar um tipo de veículo.")
        End If
    End Sub
End Class
