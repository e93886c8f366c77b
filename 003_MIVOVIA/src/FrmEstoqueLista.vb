' Designer half of a stock list form: it frees designer components before the base form and
' declares shared state, a stock SOAP client, list parameters, loaded estoqueED items, three
' Permissao values and sCodCredenciado.
Imports NorteNix.Servidor.Permissoes
Imports SELTETOR.CdvNotaFiscalSoapWS
Imports NorteNix.Controls.Wizards
Imports SELTETOR.CdvEstoqueSoapWS

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmEstoqueLista
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are freed only on an explicit dispose and only when the designer created
            ' any.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is disposed even if freeing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private mEstoqueRN As SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient
    Private mPropLista As SELTETOR.CdvEstoqueSoapWS.propLista
    Private mListaEstoques As List(Of SELTETOR.CdvEstoqueSoapWS.estoqueED)

    'Define o evento de clique no mais filtros
    Public Event clickMaisFiltros As clickMaisFiltrosEventHandler

    Private mPermissaoIdentificar As Permissao
    Private mPermissaoIdentificarAcoplada As Permissao
    Private mPermissaoRecondicionar As Permissao
    Private sCodCredenciado As String

End Class
