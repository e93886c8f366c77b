' Lists vehicle models in a grid, filtered by vehicle type, brand, model name and association
' status, fetching them block by block from a SOAP service and opening an editor form for the
' selected row. The constructor fills the filter combos, creates the service client, sets up
' paging (blocks of 50 from offset 0, ordered by brand name ascending) and loads the edit
' permission. Localizar turns the filters into a query object and sends it with the shared paging
' state. It appends the returned rows and advances the offset, so the grid's "more" button
' continues where the last block ended. Any filter change clears the grid, and the editor's
' AtualizarLista event reruns a fresh search.
Imports System.Text
Imports NorteNix
Imports SELTETOR.CCdvGen
Imports SELTETOR.CdvModeloSoapWS
Imports NorteNix.Controls
Imports NorteNix.Controls.Listas
Imports NorteNix.Util.FunGen
Imports NorteNix.Servidor.Permissoes

Public Class FrmModeloGenericoLista
   ''' <summary>
   ''' Service client created once in the constructor and reused by every search.
   ''' </summary>
   Private mModeloRN As ModeloSoapClient
   ''' <summary>
   ''' Paging and ordering state shared between searches; Localizar resets inicio on a fresh search
   ''' and advances it after each non-empty block.
   ''' </summary>
   Private mPropLista As propLista
   ''' <summary>
   ''' Edit permission read once at construction; it gates both the context menu item and
   ''' double-click editing.
   ''' </summary>
   Private mPermEditar As Permissao
   ''' <summary>
   ''' Declared WithEvents so this form can handle the editor's AtualizarLista event.
   ''' </summary>
   Private WithEvents oFormEditar As FrmModeloGenericoEditar
   '-------------------------------------------------------------------------------------
   Sub New()
      ' This call is required by the Windows Form Designer.
      InitializeComponent()

      Try
         ' Configura RN e Grid
         montaComboTipoVeiculo(cboTipoVeiculo, True, SELTETOR.tpSituacao.TODAS)
         montaComboMarca(cboMarca, True, SELTETOR.tpSituacao.TODAS)

         dtgModeloGenerico.SetTrataBD(goTrataBD)
         mModeloRN = CreateWS(GetType(ModeloSoapClient))

         ' Inicializa variáveis de controle de paginacao e ordenacao
         mPropLista = New propLista()
         ' The block size also decides whether the "more" button stays enabled after a search.
         mPropLista.tamanho = 50
         mPropLista.inicio = 0

         Dim oOrdem As New ordem()
         ' Property path string sent to the service as the sort key.
         oOrdem.propriedade = "marcaED.nomeMarca"
         oOrdem.asc = True
         mPropLista.ordem = New ordem() {oOrdem}

         ' Permissões
         mPermEditar = goPermObjAcao("CDV").getPermissao("MODELOGENERICO", "ALTERAR")
         ' Binds the grid's edit menu item to the permission, alongside the selection check in
         ' HabilitaItensMenuLista.
         dtgModeloGenerico.getItemMenu("mnuPRLObjEditar").SetaPermissao(mPermEditar)
      Catch ex As Exception
         TrataErro(ex)
      End Try

   End Sub

   Private Sub Localizar(ByVal bMais As Boolean)
      Try
         Dim oModeloED As New modeloED

         ' A fresh search clears the rows and restarts at offset 0, while a "more" request keeps
         ' both so the next block is appended.
         If bMais = False Then
            If dtgModeloGenerico.ContaItens > 0 Then
               dtgModeloGenerico.ListClear()
            End If

            mPropLista.inicio = 0
         End If

         Dim sbCriterios = New StringBuilder

         ' > Pesquisa por critério
         If cboTipoVeiculo.Value > 0 Then
            ' A combo value of 0 or less means no filter, so the nested object stays Nothing; the
            ' Specified flag must be set or the XML serializer omits the value.
            oModeloED.tipoVeiculoED = New tipoVeiculoED
            oModeloED.tipoVeiculoED.codTipoVeiculoSpecified = True
            oModeloED.tipoVeiculoED.codTipoVeiculo = CLng(cboTipoVeiculo.Value)

            sbCriterios.Append("Tipo Veículo: ")
            sbCriterios.Append(cboTipoVeiculo.Text.Trim)
            sbCriterios.AppendLine()
         End If

         If cboMarca.Value > 0 Then
            oModeloED.marcaED = New marcaED
            oModeloED.marcaED.nroIntMarcaSpecified = True
            oModeloED.marcaED.nroIntMarca = CLng(cboMarca.Value)

            sbCriterios.Append("Marca: ")
            sbCriterios.Append(cboMarca.Text.Trim)
            sbCriterios.AppendLine()
         End If


         ' The name filter is applied only when non-blank after trimming, and it also sets
         ' comecaCom to False.
         If Not String.IsNullOrEmpty(txtModelo.Text.Trim()) Then
            oModeloED.comecaCom = False
            oModeloED.nomeModelo = txtModelo.Text.Trim()

            sbCriterios.Append("Modelo: ")
            sbCriterios.Append(txtModelo.Text.Trim)
            sbCriterios.AppendLine()
         End If

         If rbAguardando.Checked = True Then
            oModeloED.tpParametroPesquisa = 1
            oModeloED.tpParametroPesquisaSpecified = True
            sbCriterios.Append("Situação: Aguardando Associação")
         ElseIf rbAssociado.Checked Then
            oModeloED.tpParametroPesquisa = 2
            oModeloED.tpParametroPesquisaSpecified = True
            sbCriterios.Append("Situação: Associados")
         Else
            sbCriterios.Append("Situação: Todos")
         End If

         sbCriterios.AppendLine()
         ' Summary of the active filters, one per line, shown in the grid's criteria bar.
         dtgModeloGenerico.BarraCriteriosInfoMsg = sbCriterios.ToString

         ' Executa RN
         oModeloED.propLista = mPropLista
         Dim oLista() As modeloED
         ' The request carries mPropLista, so its current inicio selects which block the service
         ' returns.
         oLista = mModeloRN.lista(oModeloED)

         ' Carrega dados para o grid.
         If Not oLista Is Nothing AndAlso oLista.Length > 0 Then
            dtgModeloGenerico.AddElemento(oLista)
            dtgModeloGenerico.AjustaTamanhoColunas()

            ' Example: the first search sends inicio 0 and moves it to 50, and the next "more"
            ' click sends 50 and moves it to 100.
            mPropLista.inicio += mPropLista.tamanho

            'Habilita o botão mais, quando a quantidade de dados retornados for igual ao tamanho do bloco de dados, significando que talvez existam mais dados para trazer.
            dtgModeloGenerico.BotaoRodapeEnabled = (mPropLista.tamanho = oLista.Length)
         Else
            ' An empty result shows a message only on a fresh search. If exactly 50 rows remained,
            ' the button stays enabled and the following "more" click just disables it silently.
            If Not bMais Then
               SELTETOR.CCdvGen.Aviso("Nenhuma Modelo encontrado.", "Pesquisar Modelo Genérico")
            End If

            dtgModeloGenerico.BotaoRodapeEnabled = False
         End If
      Catch ex As Exception
         TrataErro(ex)
      End Try

   End Sub
   '-------------------------------------------------------------------------------------
   Private Sub Editar()
      Try
         ' Does nothing without a selected object; otherwise opens the editor for that row's
         ' nroIntModelo.
         If dtgModeloGenerico.ItemEDSelecionado IsNot Nothing Then
            Dim item As modeloED = CType(dtgModeloGenerico.ItemEDSelecionado, modeloED)

            ' Assigning the WithEvents field here is what connects the new editor's AtualizarLista
            ' to FrmModeloGenericoEditar_AtualizarLista.
            oFormEditar = New FrmModeloGenericoEditar(item.nroIntModelo)
            ShowForm(oFormEditar, True)
         End If
      Catch ex As Exception
         TrataErro(ex)
      End Try

   End Sub
   '-------------------------------------------------------------------------------------
#Region "CONTROLES - DATAGRID"
   Private Sub dtgModeloGenerico_BotaoLimparClick(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgModeloGenerico.BotaoLimparClick
      Try

         If dtgModeloGenerico.ContaItens > 0 Then
            dtgModeloGenerico.ListClear()
         End If

         ' Clears the filter fields, then restores "Aguardando" as the default status. Cancelling
         ' the grid's automatic clearing keeps that clearing from running after the work done
         ' here.
         ResetaCamposPesquisa(Me.Controls)

         rbAguardando.Checked = True

         e.bCancelaLimpezaAutomatica = True
      Catch ex As Exception
         TrataErro(ex)
      End Try

   End Sub
   '-------------------------------------------------------------------------------------
   'LOCALIZAR
   Private Sub dtgModeloGenerico_BotaoLocalizarEnvia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgModeloGenerico.BotaoLocalizarEnvia
      Try
         Localizar(False)
      Catch ex As Exception
         TrataErro(ex)
      End Try

   End Sub
   '-------------------------------------------------------------------------------------
   Private Sub dtgModeloGenerico_BotaoMaisClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgModeloGenerico.BotaoMaisClick
      Try
         Localizar(True)
      Catch ex As Exception
         TrataErro(ex)
      End Try
   End Sub
   '-------------------------------------------------------------------------------------
   Private Sub dtgModeloGenerico_CellAddValue(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgModeloGenerico.CellAddValue
      Try
         Dim oObj As modeloED = CType(e.ObjetoED, modeloED)

         ' Only the vehicle type column is overridden, replacing its numeric code with the
         ' description from descricaoTipoVeiculo; other columns keep their default values.
         Select Case e.ColunaED.Name
            Case "codTipoVeiculo"
               e.ValorCelula = descricaoTipoVeiculo(CType(oObj.tipoVeiculoED.codTipoVeiculo, Integer))
         End Select

         ' Clearing oObj releases only this local reference.
         oObj = Nothing
      Catch ex As Exception
         TrataErro(ex)
      End Try

   End Sub
   '-------------------------------------------------------------------------------------
   Private Sub dtgModeloGenerico_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgModeloGenerico.DoubleClick
      Try

         ' Double-click edits only with exactly one row selected and the edit permission
         ' authorized, mirroring the menu item's rules.
         If dtgModeloGenerico.ContaItensSelecionados = 1 Then
            If mPermEditar.Autorizado Then
               Editar()
            End If
         End If

      Catch ex As Exception
         TrataErro(ex)
      End Try

   End Sub
   '-------------------------------------------------------------------------------------
   Private Sub dtgModeloGenerico_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgModeloGenerico.HabilitaItensMenuLista
      Try

         ' The edit item is enabled only for a single selection that has an attached object.
         dtgModeloGenerico.getItemMenu("mnuPRLObjEditar").Enabled = (dtgModeloGenerico.ContaItensSelecionados = 1 AndAlso dtgModeloGenerico.ItemEDSelecionado IsNot Nothing)

      Catch ex As Exception
         TrataErro(ex)
      End Try

   End Sub
   '-------------------------------------------------------------------------------------
   Private Sub dtgModeloGenerico_ItemMenuClicado(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgModeloGenerico.ItemMenuClicado
      Try

         ' Menu items are dispatched by tool name; only the edit item is handled here.
         Select Case e.sToolName
            Case "mnuPRLObjEditar" : Editar()
         End Select

      Catch ex As Exception
         TrataErro(ex)
      End Try

   End Sub
#End Region
#Region "CONTROLES - FILTROS"
   ''' <summary>
   ''' Clearing the grid on any filter change keeps shown rows from mismatching the filters; the
   ''' paging offset is reset by the next fresh search, not here.
   ''' </summary>
   Private Sub cboTipoVeiculo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoVeiculo.TextChanged, cboMarca.TextChanged
      Try
         dtgModeloGenerico.ListClear()
      Catch ex As Exception
         TrataErro(ex)
      End Try

   End Sub
   '-------------------------------------------------------------------------------------
   Private Sub txtModelo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtModelo.TextChanged
      Try
         ' Clears on every keystroke in the model name filter.
         dtgModeloGenerico.ListClear()
      Catch ex As Exception
         TrataErro(ex)
      End Try

   End Sub
   '-------------------------------------------------------------------------------------
   Private Sub rbAguardando_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAguardando.CheckedChanged
      Try
         ' The three status radio buttons each clear the grid when their checked state changes.
         dtgModeloGenerico.ListClear()
      Catch ex As Exception
         TrataErro(ex)
      End Try

   End Sub
   '-------------------------------------------------------------------------------------
   Private Sub rbAssociado_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAssociado.CheckedChanged
      Try
         dtgModeloGenerico.ListClear()
      Catch ex As Exception
         TrataErro(ex)
      End Try

   End Sub
   '-------------------------------------------------------------------------------------
   Private Sub rbTodos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTodos.CheckedChanged
      Try
         dtgModeloGenerico.ListClear()
      Catch ex As Exception
         TrataErro(ex)
      End Try

   End Sub
#End Region

   ''' <summary>
   ''' After the editor reports a change, the search reruns from offset 0, so the list reflects the
   ''' edit with the current filters.
   ''' </summary>
   Private Sub FrmModeloGenericoEditar_AtualizarLista() Handles oFormEditar.AtualizarLista
      Try
         Localizar(False)
      Catch ex As Exception
         TrataErro(ex)
      End Try
   End Sub
End Class
