' Shows one inventory record, handed to the constructor, in a detail form. The constructor stores
' the record and the screen mode, rejects a missing record, then MontaTela copies the record's
' fields into text boxes. Errors raised there go to TrataErro instead of being thrown again here.
Imports NorteNix.Util
Imports SELTETOR
''' <summary>
''' Formulário de detalhes dos históricos de Estoque
''' </summary>
Public Class FrmInventarioEstoqueDetalhes
    'Variáveis
    Private mTpTela As tpAcaoTela
    Private mEstoqueInventarioVO As SELTETOR.CdvEstoqueSoapWS.estoqueInventarioVO

#Region "Construtor"

    Public Sub New(ByVal tpTela As tpAcaoTela, ByVal estoqueInventario As SELTETOR.CdvEstoqueSoapWS.estoqueInventarioVO)

        'Necessário para o Windows Form Designer.
        InitializeComponent()

        Try
            'Carrega Parâmetros
            mTpTela = tpTela
            mEstoqueInventarioVO = estoqueInventario

            ' MontaTela reads the record's fields directly, so a missing record is stopped here
            ' before those reads.
            If mEstoqueInventarioVO Is Nothing Then
                Throw New Exception("Nenhuma informação a ser mostrada.")
            End If

            'Monta  tela
            MontaTela()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Métodos"

    Private Sub MontaTela()
        Try
            Me.Text = "Detalhes Inventário"

            'Campos
            Me.txtNomePeca.Text = mEstoqueInventarioVO.nomePeca.Trim()
            ' Shown in the current culture's short date format, without the time part.
            Me.txtDataInventario.Text = mEstoqueInventarioVO.dthInventario.ToShortDateString()
            Me.txtUsuario.Text = mEstoqueInventarioVO.ctrUsu.ToString()
            Me.txtQtdAcopladas.Text = mEstoqueInventarioVO.qtdAcopladaRevisao.ToString()
            Me.txtQtdAvulsas.Text = mEstoqueInventarioVO.qtdAvulsaRevisao.ToString()
            ' The total is computed rather than stored: 3 loose plus 2 coupled shows 5.
            Me.txtQtdTotal.Text = (mEstoqueInventarioVO.qtdAvulsaRevisao + mEstoqueInventarioVO.qtdAcopladaRevisao).ToString()

            'Seta tela de detalhes
            CCdvGen.SetaFormDetalhes(Me, False)

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Eventos"

    ''' <summary>
    ''' Nothing on this form is saved, so OK only closes it.
    ''' </summary>
    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        'Fecha tela
        Me.Close()
    End Sub

#End Region

End Class
