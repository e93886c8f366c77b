Option Strict Off
Option Explicit On 

Imports System.Object
Imports NorteNix.Util.Infracoes
Imports NorteNix.Controls.Listas

Namespace Util.Forms
Friend Class LocalizaOatOtr

    ''' <summary>
    ''' Set to True only by the OK handler, and only when a row is selected.
    ''' </summary>
    Private m_bOk As Boolean = False '-> O sistema entrará em Ok?
    Private m_iTipoOrgao As TiposDeOrgao = TiposDeOrgao.OAT '-> Tipo do Órgão que está sendo "selecionado"
    Private m_lCodOrgao As Integer = 0 '-> Código do Órgão selecionado

    '- Aqui o programador deve informar o Tipo do Órgão a ser "selecionado".
    Public Function CarregaForm(ByVal iTipoOrgao As TiposDeOrgao, ByVal lCodOrgao As Integer) As Integer
        Try
            '[ Atribuições obrigatórias ]
            m_iTipoOrgao = iTipoOrgao
            m_lCodOrgao = lCodOrgao
            cboUF.Value = "RS"
            ' Any type other than OAT gets the "de Trânsito" title.
            Me.Text = "Localizar Órgão " & IIf(m_iTipoOrgao = TiposDeOrgao.OAT, "Autuador", "de Trânsito")

            '-> Criando Objeto da Barra de Critérios.
            prLista.BarraCriteriosSSTab = sstDados

            '-> Opcional. Se já vier o código, coloca ele na txt.
            If m_lCodOrgao > 0 Then
                ' The code tab is already selected by default. Otherwise the name tab is shown
                ' first.
                txtCodigo.Text = CStr(m_lCodOrgao)
            Else
                '-- Inicializando começando com Nome do Órgão.
                sstDados.SelectedIndex = 1
            End If

            '-> Exibindo o Form.
            Me.ShowDialog()

            '-> Retornando o código do órgão.
            If m_bOk Then
                Return m_lCodOrgao
            Else
                ' -1 means the dialog was closed without confirming a row, so callers must test
                ' for it before using the result as a code.
                Return -1
            End If
        Catch e As Exception
            Throw New Exception(e.Message, e)
        End Try
    End Function

    '-> LOCALIZAR, Ou seja, pesquisar...
    Private Sub prLista_BotaoLocalizarEnvia() Handles prLista.BotaoLocalizarEnvia
        Try
            '---------[ Variáveis usadas para pesquisas ]
            Dim lTotal As Long = 0
            '---------[ Variáveis usadas na montagem da String]
            Dim sCodOAT As String = ""
            Dim alItem(,) As String = Nothing '-> Usada para Inserir item a item no grid.
            Dim sNome As String = ""
            Dim sCodigoUF As String = ""

            '------------------------------------------------------------------------
            '-> SEMPRE inicializar o Total em 0, quando for fazer o método Validar!
            '-> Caso contrário, após a primeira busca, TODAS as outras buscas vão falhar. 
            lTotal = 0
            '------------------------------------------------------------------------

            '-----------------------------------------------------------------
            '-> EFETUANDO A BUSCA dos dados que serão exibidos no GRID.
            '
            If sstDados.SelectedIndex = 0 Then

                sCodOAT = Trim(txtCodigo.Text)
                If sCodOAT = "" Then
                    MsgBox("Informe o código do órgão!", MsgBoxStyle.Information)
                    txtCodigo.Focus()
                    Exit Sub
                End If

                ' txtCodigo accepts at most 6 digits, so the value fits in an Integer (999999 at
                ' most).
                lTotal = FunSit.LocalizarOrgaoPorCodigo(m_iTipoOrgao, alItem, CInt(sCodOAT))

            Else

                sNome = Trim(txtNome.Text)
                sCodigoUF = cboUF.Text
                ' Either field is enough. Because the UF starts as "RS", a blank name lists every
                ' authority of that state.
                If sNome = "" And sCodigoUF = "" Then
                    MsgBox("Você deve informar o nome do Órgão ou a UF!", MsgBoxStyle.Information)
                    Exit Sub
                End If

                lTotal = FunSit.LocalizarOrgaoPorNomeUF(m_iTipoOrgao, alItem, sNome, sCodigoUF)

            End If

            '------------[ Exibindo Dados no Grid ]-------------------------------------
            '-> Limpando o Grid antes de exibir os dados...
            Call prLista.ListClear()

            ' The grid is cleared before this check, so an empty result shows an empty grid
            ' instead of the previous matches.
            If lTotal <= 0 Then Exit Sub

            '-> Agora vou inserir o array de linhas no grid.
            Call prLista.AdicionaItens(alItem)

            '-> Depois de mostrado, ordenando pela coluna 1
            Call prLista.OrdenarColuna(1, True)

            '-> Já que é o auto-show, marcando item1.
            prLista.SelecionarLinha(1)

            '-> Ajustando tamanho do grid;
            Call prLista.AjustaTamanhoColunas()

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub sstDados_TabIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sstDados.SelectedIndexChanged
        Try
            '-> Sempre limpa o grid de respostas quando muda a parte do filtro de pesquisa.
            LimpaPesquisa()

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub cboUF_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUF.TextChanged
        LimpaPesquisa()
    End Sub

    Private Sub LimpaPesquisa() Handles txtCodigo.TextChanged, txtNome.TextChanged
        Try

            Call prLista.ListClear()

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub prLista_BotaoOkClick(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoOkClickEventArgs) Handles prLista.BotaoOkClick
        Try

            ' Rows are counted from 1 (LinhaColunaBaseZERO is False), so 0 or less means no row is
            ' selected.
            If prLista.LinhaSelecionada > 0 Then
                ' "codigo" must match the Name of the first grid column set in the designer, or
                ' the selected code cannot be read.
                m_lCodOrgao = CInt(prLista.SelectedItem("codigo"))
                m_bOk = True
            Else
                MsgBox("Selecione um registro da lista.", MsgBoxStyle.Information)
                ' Keeps the dialog open, so m_bOk stays False until a row is chosen.
                e.bCancelaUnloadAutomatico = True
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
End Namespace
