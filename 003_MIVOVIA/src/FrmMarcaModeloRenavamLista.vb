' Lists RENAVAM make/model records fetched page by page from a SOAP service, filtered by vehicle
' type, RENAVAM code, name and validation status, and opens an edit form for a selected row. The
' constructor builds the shared state: the service client, the paging and ordering request, and
' the edit permission. Localizar uses all three. A fresh search rewinds the paging offset, and the
' grid's "more" button appends the next page from where the last one ended. Any change to a
' criterion clears the grid, and a save in the edit form updates the selected row and then runs a
' fresh search.
Imports SELTETOR
Imports NorteNix.Controls.Listas
Imports NorteNix
Imports NorteNix.Util
Imports NorteNix.Servidor
Imports NorteNix.Servidor.Permissoes
Imports SELTETOR.CdvMarcaModeloRenavamSoapWS

Public Class FrmMarcaModeloRenavamLista

#Region "Inicialização do formulário"

    ''' <summary>
    ''' Created once in the constructor and reused by every search.
    ''' </summary>
    Private mMarcaModeloRenavamRN As SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoapClient
    ''' <summary>
    ''' Shared paging cursor sent with every request; inicio is the offset of the next page to ask
    ''' for, for example 0, then 50 after a first full page.
    ''' </summary>
    Private mPropLista As SELTETOR.CdvMarcaModeloRenavamSoapWS.propLista
    ''' <summary>
    ''' Gates both the edit menu item and the double-click shortcut, so both paths obey the same
    ''' rule.
    ''' </summary>
    Private mPermEditar As Permissao

    Public Sub New()

        ' Chamada necessária para o Windows Form Designer.
        InitializeComponent()

        Try
            ' Fills the vehicle-type combo before any search, since Localizar reads its Value.
            Call SELTETOR.CCdvGen.montaComboTipoVeiculo(cboTipoVeiculo, True, CType(2, SELTETOR.tpSituacao))
            dtgMarcaModeloRenavam.SetTrataBD(goTrataBD())
            mMarcaModeloRenavamRN = CCdvGen.CreateWS(GetType(SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoapClient))
            mPropLista = New SELTETOR.CdvMarcaModeloRenavamSoapWS.propLista
            ' Page size of 50; Localizar also compares it with the returned row count to decide
            ' whether more pages may exist.
            mPropLista.tamanho = 50
            mPropLista.inicio = 0

            Dim oOrdem As New SELTETOR.CdvMarcaModeloRenavamSoapWS.ordem
            oOrdem.propriedade = "nomeMarcaRenavam"
            oOrdem.asc = True

            ' Sorting by RENAVAM name ascending travels with every page, so consecutive pages
            ' continue the same order.
            mPropLista.ordem = New SELTETOR.CdvMarcaModeloRenavamSoapWS.ordem() {oOrdem}

            mPermEditar = CCdvGen.goPermObjAcao("CDV").getPermissao("MARCAMODELO", "ALTERAR")
            ' Binds the permission to the edit menu item in the grid's context menu.
            dtgMarcaModeloRenavam.getItemMenu("mnuPRLObjEditar").SetaPermissao(mPermEditar)
        Catch ex As Exception
            ' A failure here is only reported, so any field not yet assigned stays Nothing.
            TrataErro(ex)
        End Try

    End Sub

#End Region

#Region "Pesquisa Marca / Modelo RENAVAM"

    ''' <summary>
    ''' Builds the filter object from the criteria controls, shows a readable summary of the
    ''' criteria on the grid and requests one page. When bMais is False it starts a new search at
    ''' offset 0; when True it appends the next page at the current offset.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Dim arrMarcaModeloRenavam() As SELTETOR.CdvMarcaModeloRenavamSoapWS.marcaModeloRenavamED
        Try
            Dim oMarcaModeloRenavamED As New SELTETOR.CdvMarcaModeloRenavamSoapWS.marcaModeloRenavamED

            ' A new search clears old rows and rewinds the offset, so results never mix with those
            ' of earlier criteria.
            If Not bMais Then
                'Limpa resultados anteriores
                If Me.dtgMarcaModeloRenavam.ContaItens > 0 Then
                    dtgMarcaModeloRenavam.ListClear()
                End If
                mPropLista.inicio = 0
            End If

            Dim oCriterios As New Text.StringBuilder

            ' A Value of zero or less means no vehicle type is chosen. The Specified flags make
            ' the optional value fields go out in the request.
            If cboTipoVeiculo.Value > 0 Then
                oMarcaModeloRenavamED.codTipoVeiculo = CType(cboTipoVeiculo.Value, Long)
                oMarcaModeloRenavamED.codTipoVeiculoSpecified = True

                oCriterios.Append("Tipo Veículo: ")
                oCriterios.Append(cboTipoVeiculo.Text.Trim)
                oCriterios.AppendLine()
            End If

            If Not String.IsNullOrEmpty(txtCodigo.Text.Trim) Then
                ' Non-numeric text makes this conversion throw; TrataErro then reports it and no
                ' request is sent.
                oMarcaModeloRenavamED.codMarcaRenavam = CType(txtCodigo.Text, Long)
                oMarcaModeloRenavamED.codMarcaRenavamSpecified = True

                oCriterios.Append("Código RENAVAM: ")
                oCriterios.Append(txtCodigo.Text.Trim)
                oCriterios.AppendLine()
            End If

            If Not String.IsNullOrEmpty(txtMarcaModelo.Text.Trim) Then
                oMarcaModeloRenavamED.nomeMarcaRenavam = txtMarcaModelo.Text.Trim

                oCriterios.Append("Marca/Modelo RENAVAM: ")
                oCriterios.Append(txtMarcaModelo.Text.Trim)
                oCriterios.AppendLine()
            End If

            ' The radio buttons map to tpParametroPesquisa 1 (awaiting validation) or 2
            ' (validated); with "all" the field is not sent at all.
            If rdoIndSitAguardando.Checked Then
                oMarcaModeloRenavamED.tpParametroPesquisa = 1
                oMarcaModeloRenavamED.tpParametroPesquisaSpecified = True

                oCriterios.Append("Situação: Aguardando Validação")
            ElseIf rdoIndSitValidado.Checked Then
                oMarcaModeloRenavamED.tpParametroPesquisa = 2
                oMarcaModeloRenavamED.tpParametroPesquisaSpecified = True

                oCriterios.Append("Situação: Validado")
            Else
                oCriterios.Append("Situação: Todos")
            End If
            oCriterios.AppendLine()

            dtgMarcaModeloRenavam.BarraCriteriosInfoMsg = oCriterios.ToString
            ' The shared paging request rides on the filter, so the server returns only the slice
            ' starting at inicio.
            oMarcaModeloRenavamED.propLista = mPropLista
            arrMarcaModeloRenavam = mMarcaModeloRenavamRN.lista(oMarcaModeloRenavamED)

            If Not arrMarcaModeloRenavam Is Nothing AndAlso arrMarcaModeloRenavam.Length > 0 Then
                dtgMarcaModeloRenavam.AddElemento(arrMarcaModeloRenavam)
                dtgMarcaModeloRenavam.AjustaTamanhoColunas()
                ' The offset advances only when rows arrived, so an empty "more" request leaves it
                ' unchanged.
                mPropLista.inicio += mPropLista.tamanho
                ' A full page suggests more rows may exist. If 50 of 50 come back the button stays
                ' enabled; if 37 come back it is disabled.
                dtgMarcaModeloRenavam.BotaoRodapeEnabled = (mPropLista.tamanho = arrMarcaModeloRenavam.Length)
            Else
                ' Only a fresh search warns about no results; an empty "more" page just disables
                ' the button.
                If Not bMais Then
                    FunGen.Aviso("Nenhuma Marca/Modelo RENAVAM encontrada.", Nothing)
                End If
                dtgMarcaModeloRenavam.BotaoRodapeEnabled = False
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Editar Marca / Modelo RENAVAM"

    ''' <summary>
    ''' Declared WithEvents so MarcaModeloChanged of the most recently opened editor reaches this
    ''' form; assigning a new editor moves the handler to it.
    ''' </summary>
    Private WithEvents oFormEditar As FrmMarcaModeloRenavam
    Private Sub Editar()
        Try
            If Not dtgMarcaModeloRenavam.ItemEDSelecionado Is Nothing Then

                Dim oMarcaModeloRenavamED As SELTETOR.CdvMarcaModeloRenavamSoapWS.marcaModeloRenavamED = dtgMarcaModeloRenavam.ItemEDSelecionado

                ' The editor receives only the RENAVAM code of the selected record, not the record
                ' itself.
                oFormEditar = New FrmMarcaModeloRenavam(oMarcaModeloRenavamED.codMarcaRenavam)
                ShowForm(oFormEditar, True)

            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Eventos dataGrid Marca / Modelo RENAVAM"

    Private Sub dtgMarcaModeloRenavam_BotaoLimparClick(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgMarcaModeloRenavam.BotaoLimparClick
        Try
            If Me.dtgMarcaModeloRenavam.ContaItens > 0 Then
                dtgMarcaModeloRenavam.ListClear()
            End If

            ' Resets the criteria controls, then restores "awaiting validation" as the default
            ' status. The grid's own clearing is cancelled because it was already done here.
            CCdvGen.ResetaCamposPesquisa(Me.Controls)

            rdoIndSitAguardando.Checked = True

            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgMarcaModeloRenavam_BotaoLocalizarEnvia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgMarcaModeloRenavam.BotaoLocalizarEnvia
        Try
            Call Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgMarcaModeloRenavam_BotaoMaisClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgMarcaModeloRenavam.BotaoMaisClick
        Try
            Call Localizar(True)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Called per cell while rows are added; only the vehicle-type column is translated from code
    ''' to description, and other columns keep the value the grid supplied.
    ''' </summary>
    Private Sub dtgMarcaModeloRenavam_CellAddValue(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgMarcaModeloRenavam.CellAddValue
        Try
            Dim oMarcaModeloRenavamED As SELTETOR.CdvMarcaModeloRenavamSoapWS.marcaModeloRenavamED = e.ObjetoED
            Select Case e.ColunaED.Name
                Case "codTipoVeiculo"
                    e.ValorCelula = CCdvGen.descricaoTipoVeiculo(oMarcaModeloRenavamED.codTipoVeiculo)
            End Select
            oMarcaModeloRenavamED = Nothing
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgMarcaModeloRenavam_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgMarcaModeloRenavam.DoubleClick
        Try
            ' Uses the same single-selection rule as the menu item, plus the edit permission,
            ' which the menu gets through SetaPermissao.
            If dtgMarcaModeloRenavam.ContaItensSelecionados = 1 AndAlso mPermEditar.Autorizado Then
                Call Editar()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgMarcaModeloRenavam_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgMarcaModeloRenavam.HabilitaItensMenuLista
        Try
            ' Re-evaluated whenever the grid refreshes its menu, so editing is offered only for
            ' exactly one selected row that carries a record object.
            dtgMarcaModeloRenavam.getItemMenu("mnuPRLObjEditar").Enabled = (dtgMarcaModeloRenavam.ContaItensSelecionados = 1 AndAlso Not dtgMarcaModeloRenavam.ItemEDSelecionado Is Nothing)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgMarcaModeloRenavam_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgMarcaModeloRenavam.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjEditar"
                    Call Editar()
            End Select
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' obj is late-bound and must expose modeloED. Its values are first written into the selected
    ''' row; then a fresh search clears the grid and reloads from offset 0.
    ''' </summary>
    Private Sub oFormEditar_MarcaModeloChanged(ByVal obj As Object) Handles oFormEditar.MarcaModeloChanged
        Try
            If Not obj Is Nothing Then
                Dim oMarcaModeloED As SELTETOR.CdvMarcaModeloRenavamSoapWS.modeloED = obj.modeloED
                dtgMarcaModeloRenavam.SelectedItem("nomeModelo") = oMarcaModeloED.nomeModelo
                dtgMarcaModeloRenavam.SelectedItem("nomeMarca") = oMarcaModeloED.marcaED.nomeMarca
                dtgMarcaModeloRenavam.SelectedItem("codTipoVeiculo") = oMarcaModeloED.tipoVeiculoED.txtDescricao
                dtgMarcaModeloRenavam.SelectedItem("registroValidado") = "Validado"
                dtgMarcaModeloRenavam.AjustaTamanhoColunas()
            End If

            Call Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Clicks dos campos de critério"

    ''' <summary>
    ''' Any criteria change clears the grid, so rows on screen never disagree with the criteria
    ''' summary; the paging offset is reset only by the next fresh search.
    ''' </summary>
    Private Sub cboTipoVeiculo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoVeiculo.TextChanged
        Try
            dtgMarcaModeloRenavam.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub txtCodigo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigo.TextChanged
        Try
            dtgMarcaModeloRenavam.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub txtMarcaModelo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMarcaModelo.TextChanged
        Try
            dtgMarcaModeloRenavam.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each status radio clears the list as well; a switch fires CheckedChanged on both the old and
    ''' the new button.
    ''' </summary>
    Private Sub rdoIndSitAguardando_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoIndSitAguardando.CheckedChanged
        Try
            dtgMarcaModeloRenavam.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoIndSitValidado_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoIndSitValidado.CheckedChanged
        Try
            dtgMarcaModeloRenavam.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub rdoIndSitTodos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoIndSitTodos.CheckedChanged
        Try
            dtgMarcaModeloRenavam.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
