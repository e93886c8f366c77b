''' <summary>
''' Stock entry of passive components, typed in or read by barcode, in the grid of
''' SELTETOR.CdvTVGComponentePassivo, which validates and saves the rows itself.
''' </summary>
Public Class FrmComponentePassivo

    Public Sub New()

        InitializeComponent()

        Try
            ' The grid is built in the mode of the barcode checkbox.
            CdvComponentePassivo.Inicializar(chkCodBarras.Checked)
            CdvComponentePassivo.ControleFocarPrimeiro()
        Catch ex As Exception
            ' Unlike the handlers below, a failure here is rethrown with the same message, so the
            ' form is not created and the caller gets the error.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' The grid is built again for the chosen entry mode, so rows already typed are dropped.
    ''' </summary>
    Private Sub chkCodBarras_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCodBarras.CheckedChanged
        Try
            ' Rebuilding the grid in the new mode drops rows already typed.
            CdvComponentePassivo.Inicializar(chkCodBarras.Checked)
            CdvComponentePassivo.ControleFocarPrimeiro()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub btnAdicionar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnAdicionar.Click
        Try
            CdvComponentePassivo.AddRow()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub btnRemover_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnRemover.Click
        Try
            CdvComponentePassivo.RemoveCheckedRows()
            ' Disabled after removal, since no rows remain checked. EstadoAlterado enables the
            ' button again when a selection exists.
            btnRemover.Enabled = False
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub CdvComponentePassivo_EstadoAlterado(ByVal bExisteSelecao As Boolean) Handles CdvComponentePassivo.EstadoAlterado
        ' The grid reports whether any row is checked, and this keeps Remover in step with that.
        btnRemover.Enabled = bExisteSelecao
    End Sub

    Private Sub btnLimpar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        Try
            ' Clear is followed by Inicializar, so the grid comes back empty in the current mode.
            CdvComponentePassivo.Clear()
            CdvComponentePassivo.Inicializar(chkCodBarras.Checked)
            CdvComponentePassivo.ControleFocarPrimeiro()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' OK saves the grid. The rows saved stay on screen, read-only, until Limpar.
    ''' </summary>
    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            Cursor = Cursors.WaitCursor

            ' The grid's own validation decides. Nothing is sent while any error is shown.
            If CdvComponentePassivo.ErroExiste Then
                NorteNix.Util.FunGen.Aviso("Há erros na seleção de componentes que devem ser corrigidos antes de salvar.")
            Else
                ' The flag is set only for the length of the save. Finally resets it even when
                ' Salvar throws.
                CdvComponentePassivo.SalvarEmAndamento = True
                If CdvComponentePassivo.Salvar Then
                    ' Salvar can succeed without saving anything. In that case the count is 0 and
                    ' the user is told no component was given.
                    If CdvComponentePassivo.QtdRegSalvosJava > 0 Then
                        MsgBox("Componente(s) incluído(s) com sucesso.", MsgBoxStyle.Information)
                    Else
                        NorteNix.Util.FunGen.Aviso("Nenhum Componente foi informado.")
                    End If
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        Finally
            CdvComponentePassivo.SalvarEmAndamento = False
            ' Restored in Finally, so the wait cursor never stays after an error.
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub FrmComponentePassivo_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Try
            ' The form's wheel events are passed to the grid.
            CdvComponentePassivo.MouseWheelHandler(sender, e)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
