' Designer-side part of a partial Windows Form that declares its grid, panels, tab pages, combos,
' date pickers, check boxes and selector controls as WithEvents fields. It also holds a private
' SOAP client and a list-property object, a public event, and the Dispose override that releases
' the components container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmEstoqueListaRT
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so whenever the field is reassigned, any Handles clause bound to it
    ''' detaches from the old control and attaches to the new one.
    ''' </summary>
    Friend WithEvents dtgEstoque As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents pnRT As System.Windows.Forms.Panel
    Friend WithEvents gpbRt As System.Windows.Forms.GroupBox
    Friend WithEvents cbValidadoRT As NorteNix.Controls.Gerais.prCombo
    ''' <summary>
    ''' Despite its prefix, this field is typed as a prCombo, like the combo above it.
    ''' </summary>
    Friend WithEvents txtRgRT As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents dhValidadoInicio As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents dhValidadoAte As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents pnFiltros As System.Windows.Forms.Panel
    Friend WithEvents chkMarcarTodos As System.Windows.Forms.CheckBox
    Friend WithEvents tabPesquisa As System.Windows.Forms.TabControl
    Friend WithEvents tpPadrao As System.Windows.Forms.TabPage
    Friend WithEvents gbEstoque As System.Windows.Forms.GroupBox
    Friend WithEvents cbOriginarioSequencial As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtEstoqueComponente As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cbSituacaoEtiqueta As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbAcoplado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbEstoqueSequencial As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbEstoqueComponente As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents CdvVeiculo As SELTETOR.CdvVeiculo
    Friend WithEvents tpNotaFiscal As System.Windows.Forms.TabPage
    Friend WithEvents CdvNotaFiscalCompra As SELTETOR.CdvNotaFiscalCompra
    Friend WithEvents tpMaisFiltros As System.Windows.Forms.TabPage
    Friend WithEvents CdvNotaFiscalVenda As SELTETOR.CdvNotaFiscalVenda
    Friend WithEvents CdvFornecedor As SELTETOR.CdvFornecedor
    Friend WithEvents gbOutrasOpcoes As System.Windows.Forms.GroupBox
    Friend WithEvents cbDesmontado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents chkReservado As System.Windows.Forms.CheckBox
    Friend WithEvents dhEstoquePeriodoEntrada As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents dhEstoqueAte As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents chkNomeReduzido As System.Windows.Forms.CheckBox
    Friend WithEvents cbNFVBaixado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbEstoqueSituacao As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbInservivel As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbRecond As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbInaptas As NorteNix.Controls.Gerais.prCombo

    ''' <summary>
    ''' Private and not WithEvents, so it is not in the components container and the Dispose below
    ''' does not release it.
    ''' </summary>
    Private mEstoqueRN As SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient
    ''' <summary>
    ''' Nothing in this class assigns it, so it stays Nothing until set.
    ''' </summary>
    Private mPropLista As SELTETOR.CdvEstoqueSoapWS.propLista

    ''' <summary>
    ''' Handlers must match the signature of clickMaisFiltrosEventHandler. RaiseEvent with no
    ''' subscribers does nothing.
    ''' </summary>
    Public Event clickMaisFiltros As clickMaisFiltrosEventHandler

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only when disposing is True, meaning an explicit Dispose
            ' rather than finalization. The Nothing check covers a form whose container was never
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base Form still runs its own cleanup even if disposing a
            ' component throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
