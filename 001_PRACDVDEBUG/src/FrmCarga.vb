Imports NorteNix.Util.FunGen
Imports NorteNix.Controls.Gerais
Imports SELTETOR.CdvModeloWS
Imports SELTETOR.CdvComponenteWS
Imports SELTETOR.CCdvGen
Imports System.Convert
Public Class FrmCarga

    Private ModelosReduz() As modeloReduzED
    Private dMarcaLista As List(Of Object)

    Sub New()
        Try
            'Chama o Designer
            InitializeComponent()
            'Monta combo de Tipo de Veiculos
            montaComboTipoVeiculo(cboTipoVeiculo, True, SELTETOR.tpSituacao.tsBoth)
            'Inicializa combos
            cboMarca.ReadOnly = True
            ' Brand and model stay locked until a vehicle type is chosen; components are locked in
            ' the designer.
            cboModelo.ReadOnly = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' A Value of zero or below means no type is chosen, so the dependent lists are locked instead
    ''' of loaded.
    ''' </summary>
    Private Sub cboTipoVeiculo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoVeiculo.TextChanged
        Try
            If cboTipoVeiculo.Value > 0 Then
                'Monta combo de Marca
                montaComboMarca_Local(Me.cboMarca, True, cboTipoVeiculo.Value)
                montaComboComponente_Local(Me.cboComponente, True, cboTipoVeiculo.Value)
                'Liga combo
                cboMarca.ReadOnly = False
                cboComponente.ReadOnly = False
            Else
                'Desabilita Marca
                cboMarca.Clear()
                Me.cboMarca.ReadOnly = True
                cboComponente.ReadOnly = True
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub cboMarca_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMarca.TextChanged
        Try
            ' Models depend on both the type and the brand, so both current values are passed.
            If cboMarca.Value > 0 Then
                'Liga combo
                cboModelo.ReadOnly = False
                'Monta combo
                montaComboModelo_Local(Me.cboModelo, True, cboTipoVeiculo.Value, cboMarca.Value)
            Else
                'Desabilita Modelo
                cboModelo.Clear()
                cboModelo.ReadOnly = True
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub cboModelo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboModelo.TextChanged
        Try
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
End Class
