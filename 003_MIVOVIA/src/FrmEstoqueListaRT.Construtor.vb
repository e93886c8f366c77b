' Sets up the stock listing form when it is created. Designer controls are built first. Then come
' a stock web service client and a paging request, the filter combos with their default choices,
' the lookup controls, and the grid's context-menu permissions. The request asks for pages of 50
' rows starting at the first row, sorted ascending by the sequential number. Any exception goes to
' TrataErro, so a failure partway through leaves the later setup steps undone.
Imports NorteNix.Controls.Listas
Imports NorteNix.Util
Imports NorteNix.Servidor.Permissoes
Imports NorteNix.Controls.Gerais

Imports SELTETOR
Imports SELTETOR.CCdvGen

Partial Public Class FrmEstoqueListaRT
    Inherits System.Windows.Forms.Form

    Private m_nroIntEstoqueDesmonte As Integer = 0
    Private m_nroIntEstoqueMontagem As Integer = 0
    Private m_codVeiculo As Integer = 0

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses in this class can respond to events raised by
    ''' these child forms.
    ''' </summary>
    Private WithEvents mFrmEstoque As FrmEstoque
    Private WithEvents mFrmConfirmaAvaliacao As FrmConfirmaAvaliacao

#Region "Eventos do Form"

    Public Sub New()

        ' Cria Objeto Relacionado ao Banco
        Try
            ' Essa chamada é exigida para o Windows Form Designer.
            InitializeComponent()

            mEstoqueRN = CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient))
            mPropLista = New CdvEstoqueSoapWS.propLista()
            mPropLista.tamanho = 50
            ' Size 50 and start 0 describe the first page. The sort order is an array, so more
            ' sort keys can sit after this one.
            mPropLista.inicio = 0
            Dim ord As New CdvEstoqueSoapWS.ordem()
            ord.propriedade = "nroSequencialCdv"
            ord.asc = True
            mPropLista.ordem = New CdvEstoqueSoapWS.ordem() {ord}


            ' Component filtering starts as typed text, with the combo alternative hidden.
            Me.txtEstoqueComponente.Visible = True
            Me.cbEstoqueComponente.Visible = False
            montaComboSimNao(Me.cbNFVBaixado, True)
            montaComboSituacaoPeca(Me.cbEstoqueSituacao, True)
            montaComboSimNao(Me.cbAcoplado, True)
            montaComboSimNao(Me.cbInservivel, True)
            montaComboSimNao(Me.cbDesmontado, True)
            montaComboValidacaoRT(Me.cbValidadoRT, True, True)
            montaComboSituacaoEtiqueta(Me.cbSituacaoEtiqueta)
            montaComboSimNao(Me.cbInaptas, True)
            montaComboSimNao(Me.cbRecond, True)

            ' These defaults are positions in the lists filled above, so they depend on the order
            ' in which each montaCombo helper adds its items.
            Me.cbDesmontado.SelectedIndex = 2
            Me.cbEstoqueSituacao.SelectedIndex = 1
            Me.cbSituacaoEtiqueta.SelectedIndex = 0
            Me.cbInservivel.SelectedIndex = 2
            Me.cbInaptas.SelectedIndex = 0
            Me.cbRecond.SelectedIndex = 0

            CdvVeiculo.Inicializar()

            Me.CdvVeiculo.Modelo_TextoLivre = True

            CdvNotaFiscalCompra.Inicializar()
            CdvNotaFiscalCompra.ExibeObservacao = False
            CdvNotaFiscalCompra.ExibeTipo = True
            CdvNotaFiscalCompra.NomeTela = "Nota Fiscal Entrada"

            CdvNotaFiscalVenda.Largura = 400
            CdvNotaFiscalVenda.Altura = 50
            CdvNotaFiscalVenda.ExibeCFOP = False
            CdvNotaFiscalVenda.ExibeDataEmissao = False

            CdvFornecedor.Inicializar(False)
            CdvFornecedor.HabilitarTextoLivre(True)

            ' Each menu item's permission comes from the "CDV" permission set for one entity and
            ' action pair.
            Me.dtgEstoque.getItemMenu("mnuPRLObjDetalhes").SetaPermissao(goPermObjAcao("CDV").getPermissao("ESTOQUE", "CONSULTAR"))
            Me.dtgEstoque.getItemMenu("mnuPRLObjValidar").SetaPermissao(goPermObjAcao("CDV").getPermissao("ESTOQUEAVALIACAO", "ALTERAR"))
            Me.dtgEstoque.getItemMenu("mnuPRLObjEditar").SetaPermissao(goPermObjAcao("CDV").getPermissao("ESTOQUE", "ALTERAR"))

            Me.cbNFVBaixado.SelectedIndex = 2
            Me.cbEstoqueSequencial.Focus()

            DimensionarPaineis(False, False)

        Catch e As Exception

            TrataErro(e)
        End Try

    End Sub

#End Region

End Class
