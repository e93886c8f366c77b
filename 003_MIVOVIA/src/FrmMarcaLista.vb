Imports System.Text
Imports NorteNix.Util
Imports NorteNix.Controls.Listas
Imports SELTETOR.CCdvGen
Imports SELTETOR

''' <summary>
''' List of brands with paged search, opening of the brand form, and switching between active and
''' inactive.
''' </summary>
Public Class FrmMarcaLista

    Private mMarcaRN As CdvMarcaSoapWS.MarcaSoapClient 'Cliente de comunicação com o serviço manutenidor de dados
    Private mPropLista As CdvMarcaSoapWS.propLista 'Objeto de propriedades da lista dos objetos tipo ED
    Private mPermEditar As NorteNix.Servidor.Permissoes.Permissao
    Private WithEvents oFormEditar As FrmMarca

    Public Sub New()
        InitializeComponent()
        Try

            'Configurando infra manutenção de dados
            Me.dtgMarca.SetTrataBD(goTrataBD)

            'Criando o cliente do serviço de marcas
            mMarcaRN = CCdvGen.CreateWS(GetType(CdvMarcaSoapWS.MarcaSoapClient))

            'Criando objeto de propriedades da lista
            mPropLista = New CdvMarcaSoapWS.propLista
            ' Page size is 50 rows per request, and results are ordered by brand name ascending.
            mPropLista.tamanho = 50
            mPropLista.inicio = 0

            Dim oOrdem As New CdvMarcaSoapWS.ordem
            oOrdem.propriedade = "nomeMarca"
            oOrdem.asc = True
            mPropLista.ordem = New CdvMarcaSoapWS.ordem() {oOrdem}

            'Eventos disparados pela infra com base no Permissionamento 
            mPermEditar = goPermObjAcao("CDV").getPermissao("MARCAMODELO", "ALTERAR")
            ' Editar follows the user's permission to change brands.
            dtgMarca.getItemMenu("mnuPRLObjEditar").SetaPermissao(mPermEditar)

            ' Desabilita os botoes pertencentes a lista
            dtgMarca.getItemMenu("mnuPRLObjDetalhes").Enabled = False
            ' These stay disabled until a single item is selected.
            dtgMarca.getItemMenu("mnuPRLObjAtivar").Enabled = False
            dtgMarca.getItemMenu("mnuPRLObjInativar").Enabled = False

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#Region " Métodos "

    'Método de localização dos dados
    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            Dim mEDFiltro As New CdvMarcaSoapWS.marcaED
            ' A new search clears the grid and restarts at offset 0. "Mais" keeps both, so the new
            ' page is appended to the rows already shown.
            If Not bMais Then 'Quando clicado o botão "Mais", repete-se a última consulta, alterando-se apenas o início
                If dtgMarca.ContaItens > 0 Then
                    dtgMarca.ListClear()
                End If
                'Reiniciando a paginação
                mPropLista.inicio = 0
            End If

            Dim vEDLista() As CdvMarcaSoapWS.marcaED
            Dim sb As New StringBuilder()
            ' A blank or whitespace-only field sends no name filter, so the service is asked for
            ' every brand.
            If Not String.IsNullOrEmpty(Me.txtMarca.Text.Trim) Then
                mEDFiltro.nomeMarca = Me.txtMarca.Text.Trim
                sb.Append("Marca: ")
                sb.Append(Me.txtMarca.Text.Trim)
                sb.AppendLine()
            End If
            ' The criteria text always ends with a blank line, even when no filter was given.
            sb.AppendLine()
            'Mostrando o critério da pesquisa
            Me.dtgMarca.BarraCriteriosInfoMsg = sb.ToString

            'Adicionando propriedades da lista
            mEDFiltro.propLista = mPropLista

            vEDLista = mMarcaRN.lista(mEDFiltro)
            If vEDLista IsNot Nothing AndAlso vEDLista.Length > 0 Then
                Me.dtgMarca.AddElemento(vEDLista)
                Me.dtgMarca.AjustaTamanhoColunas()

                'Incrementando o inicio da paginação
                mPropLista.inicio += mPropLista.tamanho

                'Verificando se existem mais dados 
                Me.dtgMarca.BotaoRodapeEnabled = (mPropLista.tamanho = vEDLista.Length) 'Habilitando o botão "RODAPE ou MAIS"  
            Else 'Caso não existam dados, o botão "MAIS" é desabilitado
                ' Only a new search warns about no results. An empty "Mais" page just disables the
                ' button.
                If Not bMais Then
                    CCdvGen.Aviso("Nenhuma Marca encontrada.", "Pesquisar Marca", MsgBoxStyle.OkOnly)
                End If
                dtgMarca.BotaoRodapeEnabled = False
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    'Método que abre formulário para a inclusão de dados
    Private Sub Novo()
        ' A new brand is opened with id 0, as it has no id yet.
        oFormEditar = New FrmMarca(tpAcaoTela.Novo, 0L)
        FunGen.ShowForm(oFormEditar, False)
    End Sub

    'Método que abre formulário para visualizar os detalhes
    Private Sub Detalhes(ByVal itemSelecionado As CdvMarcaSoapWS.marcaED)
        Try
            If Not itemSelecionado Is Nothing Then
                oFormEditar = New FrmMarca(tpAcaoTela.Consulta, itemSelecionado.nroIntMarca)
                FunGen.ShowForm(oFormEditar, False)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    'Abrindo o formulário para edição
    Private Sub Editar()
        Try
            If Not dtgMarca.ItemEDSelecionado Is Nothing Then
                Dim mEDEditar = CType(dtgMarca.ItemEDSelecionado, CdvMarcaSoapWS.marcaED)
                oFormEditar = New FrmMarca(tpAcaoTela.Edita, mEDEditar.nroIntMarca)
                FunGen.ShowForm(oFormEditar, True)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    'Ativando ou inativando o item selecionado
    Private Sub AtivarInativar()
        Try
            Dim sMsg As String = ""
            Dim obj As New CdvMarcaSoapWS.marcaED
            obj.nroIntMarca = dtgMarca.ItemEDSelecionado.nroIntMarca
            ' The SOAP client only serializes the optional numeric id when this flag is set.
            obj.nroIntMarcaSpecified = True
            ' The record is read again from the service so the toggle uses its stored situation
            ' rather than the row loaded in the grid.
            obj = mMarcaRN.consulta(obj)

            If obj.tpSituacao = "A" Then
                obj.tpSituacao = "I"
                sMsg = "Marca inativada com sucesso."
            ElseIf obj.tpSituacao = "I" Then
                obj.tpSituacao = "A"
                sMsg = "Marca ativada com sucesso."
            End If

            mMarcaRN.altera(obj)
            CCdvGen.Aviso(sMsg, "Marca", MsgBoxStyle.Information)
            ' Reloading starts again from the first page, so any pages loaded with "Mais" are
            ' dropped.
            Localizar(False)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " Eventos "

    'Evento de click do botão Limpar. Apaga os critérios quando resultado da pesquisa não foi encontrado
    Private Sub dtgMarca_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgMarca.BotaoLimparClick
        Try
            'Apaga o grid quando o mesmo estiver preenchido
            If Me.dtgMarca.ContaItens > 0 Then
                dtgMarca.ListClear()
            End If
            'Reseta o formulário
            CCdvGen.ResetaCamposPesquisa(Me.Controls)
            'Não executar a limpeza automática
            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    'Evento disparado ao se clicar o botão "Localizar"
    Private Sub dtgMarca_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgMarca.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    'Evento chamado ao clicar o botão "MAIS"
    Private Sub dtgMarca_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgMarca.BotaoMaisClick
        Try
            Localizar(True)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    'Evento responsável por preencher as células com informações que não existem diretamente no objeto 
    Private Sub dtgMarca_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgMarca.CellAddValue
        Try
            Dim oMarcaED As CdvMarcaSoapWS.marcaED = e.ObjetoED
            Select Case e.ColunaED.Name
                Case "tpSituacao"
                    ' The situation column is filled by this event, which turns the stored code
                    ' into its description.
                    e.ValorCelula = CCdvGen.BuscaDescricaoSituacao(oMarcaED.tpSituacao)
            End Select
            oMarcaED = Nothing
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    'Quando o usuário solicita edição (START ou Mais Detalhes)
    Private Sub dtgMarca_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgMarca.DoubleClick
        Try
            ' Double-click edits only with a single selection and the edit permission.
            If dtgMarca.ContaItensSelecionados = 1 AndAlso mPermEditar.Autorizado Then 'Só é permitido editar quando existe apenas um item selecionado e se o usuário possui permissão de editar
                Editar()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    'Este evento é disparado pelo componente de listas antes do menu ser exibido. Abaixo damos a oportunidade
    Private Sub dtgMarca_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgMarca.HabilitaItensMenuLista
        Try
            dtgMarca.getItemMenu("mnuPRLObjEditar").Enabled = ((dtgMarca.ContaItensSelecionados = 1) AndAlso Not dtgMarca.ItemEDSelecionado() Is Nothing)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    'Evento disparado pelo click no menu da lista (Status bar ou Botões da Esquerda)
    Private Sub dtgMarca_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgMarca.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjNovo"
                    Novo()
                Case "mnuPRLObjEditar"
                    Editar()
                Case "mnuPRLObjDetalhes"
                    Detalhes(dtgMarca.ItemEDSelecionado())
                Case "mnuPRLObjAtivar"
                    AtivarInativar()
                Case "mnuPRLObjInativar"
                    AtivarInativar()
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    'Evento acionado a partir da atualização de uma marca
    Private Sub oFormEditar_MarcaChanged(ByVal obj As Object) Handles oFormEditar.MarcaChanged
        Try
            If Not obj Is Nothing Then
            End If
            ' After a brand is saved, the search runs again from the first page to show the
            ' change.
            Localizar(False)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    'Evento de mudança de texto do campo txtMarca. Limpando o grid quando se edita o campo de texto
    Private Sub txtMarca_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMarca.TextChanged
        Try
            ' The grid is cleared so the rows shown always match the current filter text.
            Me.dtgMarca.ListClear()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With exactly one selected item, the menus follow its situation. An active brand allows
    ''' Editar and Inativar, and an inactive one allows only Ativar. Selecting more than one
    ''' disables all four.
    ''' </summary>
    Private Sub HabilitaMenus() Handles dtgMarca.HabilitaItensMenuLista, dtgMarca.ItemCheckBoxChanged, dtgMarca.SelectionChanged
        Dim bHabilitaMenu As Boolean = ((dtgMarca.ContaItensSelecionados = 1) AndAlso (Not dtgMarca.ItemEDSelecionado() Is Nothing))

        If Not CCdvGen.CDVLogado AndAlso bHabilitaMenu Then
            'True quando itens selecionados possuem situação ativa
            Dim bSituacao As Boolean = (TryCast(dtgMarca.ItemEDSelecionado, SELTETOR.CdvMarcaSoapWS.marcaED).tpSituacao = "A")

            'Detalhes
            dtgMarca.getItemMenu("mnuPRLObjDetalhes").Enabled = True
            'Editar
            dtgMarca.getItemMenu("mnuPRLObjEditar").Enabled = bSituacao
            'Ativar
            dtgMarca.getItemMenu("mnuPRLObjAtivar").Enabled = Not bSituacao
            'Inativar
            dtgMarca.getItemMenu("mnuPRLObjInativar").Enabled = bSituacao
        ElseIf dtgMarca.ContaItensSelecionados > 1 Then
            ''''Desabilitando-se os botões
            dtgMarca.getItemMenu("mnuPRLObjDetalhes").Enabled = False
            dtgMarca.getItemMenu("mnuPRLObjEditar").Enabled = False
            dtgMarca.getItemMenu("mnuPRLObjAtivar").Enabled = False
            dtgMarca.getItemMenu("mnuPRLObjInativar").Enabled = False
        End If
    End Sub

#End Region

End Class
