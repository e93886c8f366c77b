Imports SELTETOR
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmConsultaVeiculo
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Form dispose its handle and child controls even when
        ' disposing the component container throws.
        Try
            ' Components are released only on an explicit Dispose. When disposing is False the
            ' call comes from the finalizer, and other managed objects may already be finalized.
            ' The container field stays Nothing unless something assigns it, so the check prevents
            ' a null reference.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This holds Nothing and the flags below hold False until code assigns them, so readers must
    ''' allow for those starting values.
    ''' </summary>
    Private m_veiPedido As SisVeiculoSoapWS.veiculoPedido
    Private m_bInfoCarregada As Boolean
    Private m_bPlaca As Boolean
    Private m_bChassi As Boolean
    Private m_bMotor As Boolean
    Private m_bCaixa As Boolean

End Class
