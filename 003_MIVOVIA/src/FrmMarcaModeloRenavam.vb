' Edits how one RENAVAM brand/model record, loaded by its code, maps to a brand, model and vehicle
' type, and saves that mapping through SOAP services. The constructor fills the vehicle-type and
' brand combos and loads the record. Picking a brand rebuilds the model combo, and picking a model
' loads its details and its vehicle type. The child editor form sends new or changed brands and
' models back through events, which save them and rebuild the combos. On OK, after validation, the
' model's brand and type are saved, the record is associated with the chosen model, and
' MarcaModeloChanged is raised before the form closes.
Imports SELTETOR
Imports SELTETOR.CCdvGen
Public Class FrmMarcaModeloRenavam

#Region "EVENTOS - DELEGATES"
#End Region

#Region "PROPRIEDADES"
    ''' <summary>
    ''' One child editor, declared WithEvents so its four add and update events reach the handlers
    ''' below; each button creates a new instance, which replaces the handled one.
    ''' </summary>
    Private WithEvents oFormNovoEditar As FrmMarcaModeloRenavamEditar
#End Region

#Region " VARIAVEIS "
    Private mMarcaRN As CdvMarcaSoapWS.MarcaSoapClient
    Private mModeloRN As CdvModeloSoapWS.ModeloSoapClient
    Private mMarcaModeloRenavamRN As CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoapClient
    ''' <summary>
    ''' Vehicle type of the loaded record, replaced by the associated model's type when there is
    ''' one; changing the brand resets the type combo to this value.
    ''' </summary>
    Private m_iTipoVeiculo As Integer
    ''' <summary>
    ''' Set while a child-form callback rebuilds and reselects combos, so both SelectedValueChanged
    ''' handlers return at once instead of clearing or reloading the model list.
    ''' </summary>
    Private m_Editing As Boolean = False
    ''' <summary>
    ''' Details of the selected model as returned by the model service; ValidaDados compares its
    ''' brand and type against the combos.
    ''' </summary>
    Private m_itemModelo As CdvModeloSoapWS.modeloED
    ''' <summary>
    ''' The RENAVAM record being edited; it is replaced by the result of consulta on load and by the
    ''' result of associaMarcaModelo on save.
    ''' </summary>
    Private m_marcaModeloRenavamED As CdvMarcaModeloRenavamSoapWS.marcaModeloRenavamED
#End Region

#Region " CONSTRUTOR "
    Public Sub New(ByVal nroIntCodMarcaRenavam As Long)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Try
            mMarcaRN = CCdvGen.CreateWS(GetType(CdvMarcaSoapWS.MarcaSoapClient))
            mModeloRN = CCdvGen.CreateWS(GetType(CdvModeloSoapWS.ModeloSoapClient))
            mMarcaModeloRenavamRN = CCdvGen.CreateWS(GetType(CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoapClient))

            ' The combos are filled with active entries only, so ConsultaRegistro adds an
            ' associated brand or model that is missing from the list.
            CCdvGen.montaComboTipoVeiculo(cboTipoVeiculo, True, tpSituacao.ATIVO)
            CCdvGen.montaComboMarca(cboMarca, True, tpSituacao.ATIVO)
            ' Must run after the brand combo is filled, because it selects the stored brand by
            ' value; AjustaCampos then sets the buttons from the final selection.
            ConsultaRegistro(nroIntCodMarcaRenavam)
            AjustaCampos()

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

#Region " EVENTOS FORMULARIO "
    ''' <summary>
    ''' Raised with the saved record after a successful OK, just before the form closes.
    ''' </summary>
    Event MarcaModeloChanged(ByVal obj As Object)

    ''' <summary>
    ''' Clears the model list and puts the vehicle type back to the record's value, then loads the
    ''' active models of the chosen brand, if a brand is chosen.
    ''' </summary>
    Private Sub cboMarca_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMarca.SelectedValueChanged
        Try
            If m_Editing Then Exit Sub
            cboModelo.Clear()
            cboTipoVeiculo.Value = m_iTipoVeiculo
            If cboMarca.Value > 0 Then
                CCdvGen.montaComboModelo(cboModelo, New CdvMarcaSoapWS.marcaED() With {.nroIntMarcaSpecified = True, .nroIntMarca = cboMarca.Value}, True, tpSituacao.ATIVO)
            End If

            Me.AjustaCampos()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the full model through the service and moves the type combo to that model's vehicle
    ''' type; when no model is chosen, m_itemModelo is left as Nothing.
    ''' </summary>
    Private Sub cboModelo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboModelo.SelectedValueChanged
        Try
            If m_Editing Then Exit Sub
            m_itemModelo = Nothing
            If cboModelo.Value > 0 Then
                ' SelectedItem must be a modeloVO; verificaModeloInativo adds items of that same
                ' type, so the cast also works for a model added by hand.
                m_itemModelo = mModeloRN.consulta(New CdvModeloSoapWS.modeloED() With {.nroIntModelo = CType(cboModelo.SelectedItem, CdvModeloSoapWS.modeloVO).nroIntModelo, .nroIntModeloSpecified = True})
                cboTipoVeiculo.Value = m_itemModelo.tipoVeiculoED.codTipoVeiculo
            End If
            Me.AjustaCampos()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only when ValidaDados returns True; ValidaDados may itself close the form when nothing
    ''' changed.
    ''' </summary>
    Private Sub prOk_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Try
            If ValidaDados() Then
                ' Reloads the model before altering it, then overwrites its brand and vehicle type
                ' with the combo values, so the model record follows the user's choice.
                m_itemModelo = mModeloRN.consulta(m_itemModelo)
                m_itemModelo.tipoVeiculoED.codTipoVeiculoSpecified = True
                m_itemModelo.tipoVeiculoED.codTipoVeiculo = cboTipoVeiculo.Value
                m_itemModelo.tipoVeiculoED.txtDescricao = cboTipoVeiculo.Text
                m_itemModelo.tipoVeiculoED.tpSituacao = "A"
                m_itemModelo.marcaED.nroIntMarcaSpecified = True
                m_itemModelo.marcaED.nroIntMarca = cboMarca.Value
                m_itemModelo.marcaED.nomeMarca = cboMarca.Text
                m_itemModelo.marcaED.tpSituacao = "A"
                m_itemModelo = mModeloRN.altera(m_itemModelo)

                ' A record with no model yet gets a new one; the type and brand objects below are
                ' always replaced, so none of the stored values are kept.
                If m_marcaModeloRenavamED.modeloED Is Nothing Then
                    m_marcaModeloRenavamED.modeloED = New CdvMarcaModeloRenavamSoapWS.modeloED
                End If

                m_marcaModeloRenavamED.modeloED.tipoVeiculoED = New CdvMarcaModeloRenavamSoapWS.tipoVeiculoED
                m_marcaModeloRenavamED.modeloED.marcaED = New CdvMarcaModeloRenavamSoapWS.marcaED


                m_marcaModeloRenavamED.modeloED.nroIntModeloSpecified = True
                ' The model identity comes from the combo, not from m_itemModelo, so the
                ' association uses whatever model is currently selected.
                m_marcaModeloRenavamED.modeloED.nroIntModelo = cboModelo.Value
                m_marcaModeloRenavamED.modeloED.nomeModelo = cboModelo.Text
                m_marcaModeloRenavamED.modeloED.tpSituacao = "A"

                m_marcaModeloRenavamED.modeloED.tipoVeiculoED.codTipoVeiculoSpecified = True
                m_marcaModeloRenavamED.modeloED.tipoVeiculoED.codTipoVeiculo = cboTipoVeiculo.Value
                m_marcaModeloRenavamED.modeloED.tipoVeiculoED.txtDescricao = cboTipoVeiculo.Text
                m_marcaModeloRenavamED.modeloED.tipoVeiculoED.tpSituacao = "A"

                m_marcaModeloRenavamED.modeloED.marcaED.nroIntMarcaSpecified = True
                m_marcaModeloRenavamED.modeloED.marcaED.nroIntMarca = cboMarca.Value
                m_marcaModeloRenavamED.modeloED.marcaED.nomeMarca = cboMarca.Text
                m_marcaModeloRenavamED.modeloED.marcaED.tpSituacao = "A"

                ' The returned record replaces the local one, so the event and any later use see
                ' the values the server stored.
                m_marcaModeloRenavamED = mMarcaModeloRenavamRN.associaMarcaModelo(m_marcaModeloRenavamED)
                RaiseEvent MarcaModeloChanged(m_marcaModeloRenavamED)
                Me.Close()
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try

    End Sub
#End Region

#Region " EVENTOS BOTÕES "
    Private Sub btnNovaMarca_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnNovaMarca.Click
        Try
            ' An empty marcaVO opens the editor for a new brand, and its result comes back through
            ' marcaIncluida; passing the selected item instead, as below, leads to
            ' marcaAtualizada.
            oFormNovoEditar = New FrmMarcaModeloRenavamEditar(New CdvMarcaSoapWS.marcaVO)
            NorteNix.Util.FunGen.ShowForm(oFormNovoEditar, True)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub btnEditarMarca_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnEditarMarca.Click
        Try
            oFormNovoEditar = New FrmMarcaModeloRenavamEditar(CType(cboMarca.SelectedItem, CdvMarcaSoapWS.marcaVO))
            NorteNix.Util.FunGen.ShowForm(oFormNovoEditar, True)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub btnNovoModelo_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnNovoModelo.Click
        Try
            ' Index 0 is taken as no selection, so a new model cannot be created until a vehicle
            ' type is chosen, because modeloIncluido reads that type.
            If cboTipoVeiculo.SelectedIndex <= 0 Then
                NorteNix.Util.FunGen.Aviso("Informe o Tipo de Veiculo.", cboTipoVeiculo)
            Else
                oFormNovoEditar = New FrmMarcaModeloRenavamEditar(New CdvModeloSoapWS.modeloVO)
                NorteNix.Util.FunGen.ShowForm(oFormNovoEditar, True)
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub btnEditarModelo_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnEditarModelo.Click
        Try
            oFormNovoEditar = New FrmMarcaModeloRenavamEditar(CType(cboModelo.SelectedItem, CdvModeloSoapWS.modeloVO))
            NorteNix.Util.FunGen.ShowForm(oFormNovoEditar, True)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub btnLimparMarca_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnLimparMarca.Click
        Try
            ' Index 0 is the no-selection entry; the change fires cboMarca_SelectedValueChanged,
            ' which clears the models and updates the buttons.
            cboMarca.SelectedIndex = 0
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub btnLimparModelo_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnLimparModelo.Click
        Try
            cboModelo.SelectedIndex = 0
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " EVENTOS DO FORMULARIO DE NOVO / EDITAR "
    ''' <summary>
    ''' A new brand empties the type and model selections, saves the brand, rebuilds the brand list
    ''' and selects the new brand by the id the server returned.
    ''' </summary>
    Private Sub oFormNovoEditar_marcaIncluida(ByVal objMarca As CdvMarcaSoapWS.marcaED) Handles oFormNovoEditar.marcaIncluida
        Try
            m_Editing = True
            cboTipoVeiculo.SelectedIndex = 0
            cboModelo.Clear()
            objMarca = mMarcaRN.inclui(objMarca)
            CCdvGen.montaComboMarca(cboMarca, True, tpSituacao.ATIVO)
            ' m_Editing is still True here, so this selection does not load models; the model
            ' combo stays empty until the brand is picked again.
            cboMarca.Value = objMarca.nroIntMarca
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        Finally
            ' The flag is reset in Finally so that a failed service call cannot leave the combo
            ' handlers switched off.
            m_Editing = False
        End Try
    End Sub
    Private Sub oFormNovoEditar_marcaAtualizada(ByVal objMarca As CdvMarcaSoapWS.marcaED) Handles oFormNovoEditar.marcaAtualizada
        Try
            ' The model combo is not touched, so the current model selection stays in place after
            ' a brand is renamed.
            m_Editing = True
            objMarca = mMarcaRN.altera(objMarca)
            CCdvGen.montaComboMarca(cboMarca, True, tpSituacao.ATIVO)
            cboMarca.Value = objMarca.nroIntMarca
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        Finally
            m_Editing = False
        End Try
    End Sub
    Private Sub oFormNovoEditar_modeloIncluido(ByVal objModelo As CdvModeloSoapWS.modeloED) Handles oFormNovoEditar.modeloIncluido
        Try
            m_Editing = True
            ' A new model takes the brand and vehicle type currently chosen on this form, not any
            ' values from the editor.
            objModelo.marcaED = New CdvModeloSoapWS.marcaED With {.nroIntMarcaSpecified = True, .nroIntMarca = cboMarca.Value}
            objModelo.tipoVeiculoED = New CdvModeloSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = cboTipoVeiculo.Value}
            objModelo = mModeloRN.inclui(objModelo)
            ' The saved model becomes m_itemModelo directly, because the reselection below is
            ' muted and the model handler does not reload it.
            m_itemModelo = objModelo
            CCdvGen.montaComboModelo(cboModelo, New CdvMarcaSoapWS.marcaED() With {.nroIntMarcaSpecified = True, .nroIntMarca = cboMarca.Value}, True, tpSituacao.ATIVO)
            cboModelo.Value = objModelo.nroIntModelo
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        Finally
            m_Editing = False
        End Try
    End Sub
    Private Sub oFormNovoEditar_modeloAtualizado(ByVal objModelo As CdvModeloSoapWS.modeloED) Handles oFormNovoEditar.modeloAtualizado
        Try
            m_Editing = True
            objModelo = mModeloRN.altera(objModelo)
            m_itemModelo = objModelo
            ' Unlike modeloIncluido, the rebuild also passes the record's vehicle type
            ' m_iTipoVeiculo inside the brand filter.
            CCdvGen.montaComboModelo(cboModelo, New CdvMarcaSoapWS.marcaED() With {.nroIntMarcaSpecified = True, .nroIntMarca = cboMarca.Value, .tipoVeiculoED = New CdvMarcaSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = m_iTipoVeiculo}}, True, tpSituacao.ATIVO)
            cboModelo.Value = objModelo.nroIntModelo
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        Finally
            m_Editing = False
        End Try
    End Sub
#End Region

#Region " METODOS "
    ''' <summary>
    ''' If the associated brand is not in the active-only list, it is added as a marcaVO so it can
    ''' be selected and cast like the other items.
    ''' </summary>
    Private Sub verificaMarcaInativa(ByVal editaMarca As CdvMarcaModeloRenavamSoapWS.marcaED)
        Try
            ' The query compares by nroIntMarca, so an entry already in the list is never added
            ' twice.
            Dim marcaAtivo = (From marca In cboMarca.Items Where marca.nroIntMarca = editaMarca.nroIntMarca Select marca).ToList()
            If marcaAtivo.Count = 0 Then
                cboMarca.AddItem(New CdvMarcaSoapWS.marcaVO With { _
                    .nroIntMarca = editaMarca.nroIntMarca, _
                    .nomeMarca = editaMarca.nomeMarca}, -1)
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub verificaModeloInativo(ByVal editaModelo As CdvMarcaModeloRenavamSoapWS.modeloED)
        Try
            Dim modeloAtivo = (From modelo In cboModelo.Items Where modelo.nroIntModelo = editaModelo.nroIntModelo Select modelo).ToList()
            If modeloAtivo.Count = 0 Then
                cboModelo.AddItem(New CdvModeloSoapWS.modeloVO With { _
                    .nroIntModelo = editaModelo.nroIntModelo, _
                    .nomeModelo = editaModelo.nomeModelo}, -1)
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when saving should go ahead; a warning or an exception leaves it False.
    ''' </summary>
    Private Function ValidaDados() As Boolean
        ValidaDados = False
        Try
            ' Zero means the RENAVAM record had no vehicle type code, or no vehicle type is chosen.
            If m_iTipoVeiculo = 0 OrElse cboTipoVeiculo.Value = 0 Then
                NorteNix.Util.FunGen.Aviso("Tipo Veículo Inválido.", Nothing)
                Exit Function
            ElseIf cboMarca.Value = 0 Then
                NorteNix.Util.FunGen.Aviso("Informe a Marca.", cboMarca)
                Exit Function
            ElseIf cboModelo.Value = 0 Then
                NorteNix.Util.FunGen.Aviso("Informe o Modelo.", cboModelo)
                Exit Function
            ElseIf Not m_itemModelo Is Nothing AndAlso Not m_marcaModeloRenavamED.modeloED Is Nothing Then
                Dim teveAlteracao As Boolean = False
                If m_itemModelo.tipoVeiculoED.codTipoVeiculo <> cboTipoVeiculo.Value Then
                    teveAlteracao = True
                End If
                If m_itemModelo.marcaED.nroIntMarca <> cboMarca.Value Then
                    teveAlteracao = True
                End If

                ' Compares the record's current model id with the combo, while the two checks
                ' above compare the loaded model's type and brand.
                If (m_marcaModeloRenavamED.modeloED.nroIntModelo <> cboModelo.Value) Then
                    teveAlteracao = True
                End If

                If teveAlteracao Then
                    ' Asks the server about the currently associated model; if it is reported as
                    ' in use, any change is refused.
                    If mMarcaModeloRenavamRN.validarUsoModelo(m_marcaModeloRenavamED.modeloED) Then
                        NorteNix.Util.FunGen.Aviso("A correlação deste Modelo já está em uso e não pode ser alterado.", Nothing)
                        Exit Function
                    End If
                    ValidaDados = True
                Else
                    ' With nothing changed, the form closes while the result stays False, so OK
                    ' saves nothing.
                    Me.Close()
                End If
            Else
                ValidaDados = True
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Loads the record by its code, fills the header fields, and restores any existing association
    ''' into the combos.
    ''' </summary>
    Private Sub ConsultaRegistro(ByVal nroIntCodMarcaRenavam As Long)
        Try
            m_marcaModeloRenavamED = New CdvMarcaModeloRenavamSoapWS.marcaModeloRenavamED()
            m_marcaModeloRenavamED.codMarcaRenavam = nroIntCodMarcaRenavam
            m_marcaModeloRenavamED.codMarcaRenavamSpecified = True
            m_marcaModeloRenavamED = mMarcaModeloRenavamRN.consulta(m_marcaModeloRenavamED)

            If Not m_marcaModeloRenavamED Is Nothing Then
                Me.Text = String.Format("Editar Marca / Modelo RENAVAM [{0}]", m_marcaModeloRenavamED.codMarcaRenavam)
                Me.txtCodigo.Text = m_marcaModeloRenavamED.codMarcaRenavam.ToString
                Me.txtMarcaModelo.Text = m_marcaModeloRenavamED.nomeMarcaRenavam

                ' Example: a record with type 3 whose model has type 5 ends with m_iTipoVeiculo
                ' set to 5.
                m_iTipoVeiculo = m_marcaModeloRenavamED.codTipoVeiculo
                Me.txtTipoVeiculoRENAVAM.Text = CCdvGen.descricaoTipoVeiculo(m_iTipoVeiculo)
                cboTipoVeiculo.Value = m_iTipoVeiculo
                If Not m_marcaModeloRenavamED.modeloED Is Nothing AndAlso Not m_marcaModeloRenavamED.modeloED.marcaED Is Nothing Then
                    If Not m_marcaModeloRenavamED.modeloED.tipoVeiculoED Is Nothing Then
                        m_iTipoVeiculo = m_marcaModeloRenavamED.modeloED.tipoVeiculoED.codTipoVeiculo
                    End If

                    verificaMarcaInativa(m_marcaModeloRenavamED.modeloED.marcaED)
                    ' This fires cboMarca_SelectedValueChanged, which rebuilds the model list, so
                    ' verificaModeloInativo must run after it.
                    cboMarca.Value = m_marcaModeloRenavamED.modeloED.marcaED.nroIntMarca

                    verificaModeloInativo(m_marcaModeloRenavamED.modeloED)
                    ' This fires cboModelo_SelectedValueChanged, which loads m_itemModelo and
                    ' moves the type combo to the model's type.
                    cboModelo.Value = m_marcaModeloRenavamED.modeloED.nroIntModelo
                    'Filtro tipo veiculo após carregar os combos
                    cboTipoVeiculo.Value = m_iTipoVeiculo
                End If

                DadosControle = m_marcaModeloRenavamED.controlePropriedades
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enables each button from the current selections; a value greater than 0 counts as chosen.
    ''' </summary>
    Private Sub AjustaCampos()
        Try
            btnEditarMarca.Enabled = cboMarca.Value > 0
            btnLimparMarca.Enabled = cboMarca.Value > 0
            ' The model combo is enabled only when a brand is chosen and the list holds more than
            ' its first entry.
            cboModelo.Enabled = If(cboMarca.Value > 0 AndAlso cboModelo.Items.Count > 1, True, False)
            btnNovoModelo.Enabled = cboMarca.Value > 0
            btnEditarModelo.Enabled = cboModelo.Value > 0
            btnLimparModelo.Enabled = cboModelo.Value > 0
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
