' Declares the controls and data fields of a form that extends BaseDadosControle, and disposes of
' the form's component container. The controls are text masks, a combo box, a date-time picker,
' group boxes, two list views with their column headers, and four tab pages under one tab control.
' The data fields are two SOAP clients of the same type, one estoqueED record and a tpAcaoTela
' value. The form also declares an event that notifies its subscribers. Dispose releases the
' component container before it calls the base class, and it calls the base class even if that
' release fails.
Imports NorteNix.Controls.Gerais
Imports System.Reflection.Assembly
Imports NorteNix.Controls.Wizards
Imports System.ComponentModel
Imports SELTETOR.UteGeralPRC
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmEstoque
    Inherits NorteNix.MDI.Forms.BaseDadosControle
    ''' <summary>
    ''' Holds the designer components that Dispose releases. It stays Nothing when no component was
    ''' registered, which is why Dispose tests it first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
#Region "Componentes Auto-geridos"
    Friend WithEvents txtCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents PrMask1 As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtSituacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents pnFiltros As System.Windows.Forms.Panel
    Friend WithEvents pnCredenciado As System.Windows.Forms.Panel
    Friend WithEvents prValidacao As PRErrorProvider
#End Region
#Region "Componentes - Designer"
    Friend WithEvents ilTreeView As System.Windows.Forms.ImageList
    Friend WithEvents prOk As prOkCancelarAjuda
    Friend WithEvents tcDetalhes As System.Windows.Forms.TabControl
    Friend WithEvents tpGeral As System.Windows.Forms.TabPage
    Friend WithEvents gbpResponsavel As System.Windows.Forms.GroupBox
    Friend WithEvents txtDtValidacaoResponsavel As prMask
    Friend WithEvents txtRgResponsavel As prMask
    Friend WithEvents gbVeiculo As System.Windows.Forms.GroupBox
    Friend WithEvents txtVeiculoChassi As prMask
    Friend WithEvents txtVeiculoPlaca As prMask
    Friend WithEvents txtVeiculoAnoModelo As prMask
    Friend WithEvents txtVeiculoMarcaModelo As prMask
    Friend WithEvents gbGeral As System.Windows.Forms.GroupBox
    Friend WithEvents txtSituacaoPeca As prMask
    Friend WithEvents txtGeralComponenteDesmontado As prMask
    Friend WithEvents cbSituacaoPeca As prCombo
    Friend WithEvents txtObs As prMask
    Friend WithEvents dhGeralDataEntrada As prDataHora
    Friend WithEvents txtGeralComponenteAcoplado As prMask
    Friend WithEvents txtGeralEtiquetaEmitida As prMask
    Friend WithEvents txtGeralComponente As prMask
    Friend WithEvents txtGeralSequencial As prMask
    Friend WithEvents tpNotaFiscal As System.Windows.Forms.TabPage
    Friend WithEvents gbNotaFiscal As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotaFiscalCod As prMask
    Friend WithEvents txtNotaFiscalNomeRazaoSocial As prMask
    Friend WithEvents txtNotaFiscalCPFCNPJ As prMask
    Friend WithEvents txtNotaFiscalSerieNNF As prMask
    Friend WithEvents gbNotaFiscalSaida As System.Windows.Forms.GroupBox
    Friend WithEvents txtChaveAcessoNfe As prMask
    Friend WithEvents txtNotaFiscalSaidaNomeRazaoSocial As prMask
    Friend WithEvents txtNotaFiscalSaidaCPFCNPJ As prMask
    Friend WithEvents txtNotaFiscalSaidaSerieNNF As prMask
    Friend WithEvents tpDerivados As System.Windows.Forms.TabPage
    Friend WithEvents gbxEstoqueDerivados As System.Windows.Forms.GroupBox
    Friend WithEvents lsvEstoqueDerivados As System.Windows.Forms.ListView
    Friend WithEvents nomeComponente As System.Windows.Forms.ColumnHeader
    Friend WithEvents indAcoplado As System.Windows.Forms.ColumnHeader
    Friend WithEvents tpMovimentacao As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lsvEstoqueMovimentacao As System.Windows.Forms.ListView
    Friend WithEvents colCodigoNF As System.Windows.Forms.ColumnHeader
    Friend WithEvents colNumeroSerieNF As System.Windows.Forms.ColumnHeader
    Friend WithEvents colTipoNota As System.Windows.Forms.ColumnHeader
    Friend WithEvents colTipoOperacao As System.Windows.Forms.ColumnHeader
    Friend WithEvents colData As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtTipoOperacaoSaida As prMask
    Friend WithEvents txtTipoOperacaoEntrada As prMask
    Friend WithEvents txtDataInclusao As prMask
    Friend WithEvents gbNfe As System.Windows.Forms.GroupBox
    Friend WithEvents colSituacaoNota As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtTipoValidacao As prMask
    Friend WithEvents txtVeiculoCertidao As prMask
    Friend WithEvents lbPendenteValidacao As System.Windows.Forms.Label
#End Region
    ''' <summary>
    ''' Both clients have the same EstoqueSoapClient type but are separate fields. Nothing in this
    ''' part of the class assigns either of them, so they are Nothing until other code sets them.
    ''' </summary>
    Private mEstoqueRN As SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient
    Private mEstoqueReservaRN As SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient
    Private mEstoqueED As SELTETOR.CdvEstoqueSoapWS.estoqueED
    ''' <summary>
    ''' Stores a tpAcaoTela value for the form. Nothing in this part of the class sets it or reads
    ''' it.
    ''' </summary>
    Private mTipoTela As SELTETOR.tpAcaoTela

    ''' <summary>
    ''' The handler signature comes from estoqueAtualizadoEventHandler. Raising the event with no
    ''' subscribers does nothing.
    ''' </summary>
    Public Event estoqueAtualizado As estoqueAtualizadoEventHandler

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger treat this method as non-user code, so with Just My
    ''' Code on it is stepped over.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even when components.Dispose throws, so the
        ' base class still releases its own resources.
        Try
            ' When disposing is False the call comes from finalization, and managed objects such
            ' as the container must not be touched. AndAlso also skips the call when components is
            ' Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
