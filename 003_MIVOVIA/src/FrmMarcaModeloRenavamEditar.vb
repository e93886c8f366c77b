''' <summary>
''' Edits either a vehicle brand or a vehicle model, depending on which constructor is used, and
''' reports the result through events instead of saving it itself. A positive id loads the full
''' record from its SOAP service, and an id of zero or less starts a new one. Both Enter in the name
''' field and OK go through Salvar, which validates, raises one of four events and then closes the
''' form. Brand mode is recognised everywhere by m_itemModelo staying Nothing. Model mode also shows
''' a generic-model combo, which refreshes itself when the child generic-model form reports a
''' change.
''' </summary>
Public Class FrmMarcaModeloRenavamEditar

    Public Event marcaAtualizada(ByVal objMarca As SELTETOR.CdvMarcaSoapWS.marcaED)
    Public Event marcaIncluida(ByVal objMarca As SELTETOR.CdvMarcaSoapWS.marcaED)
    Public Event modeloAtualizado(ByVal objModelo As SELTETOR.CdvModeloSoapWS.modeloED)
    Public Event modeloIncluido(ByVal objModelo As SELTETOR.CdvModeloSoapWS.modeloED)

    Private m_itemModelo As SELTETOR.CdvModeloSoapWS.modeloED
    Private m_itemMarca As SELTETOR.CdvMarcaSoapWS.marcaED
    Private m_novo As Boolean = False
    Private WithEvents oFormModeloGenerico As FrmModeloGenerico

    Public Sub New(ByVal itemMarca As SELTETOR.CdvMarcaSoapWS.marcaVO)
        Try
            InitializeComponent()
            m_itemMarca = New SELTETOR.CdvMarcaSoapWS.marcaED
            prMarcaModelo.LabelText = "Nome Marca:"

            ' An id above zero means an existing brand, so 5 is loaded and edited, while 0 is
            ' treated as a new brand.
            If itemMarca.nroIntMarca > 0 Then
                Dim rnObjCliente = CType(SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvMarcaSoapWS.MarcaSoapClient)), SELTETOR.CdvMarcaSoapWS.MarcaSoapClient)

                ' The full record is fetched so that saving later keeps its other fields, but the
                ' name shown comes from the passed item.
                m_itemMarca = rnObjCliente.consulta(New SELTETOR.CdvMarcaSoapWS.marcaED() With {.nroIntMarcaSpecified = True, .nroIntMarca = itemMarca.nroIntMarca})
                prMarcaModelo.Text = itemMarca.nomeMarca
                Me.Text = String.Format("Editar Marca [{0}]", itemMarca.nroIntMarca)
            Else
                Me.Text = String.Format("Nova Marca")
                m_novo = True
            End If


        Catch ex As Exception
            ' A failure here is reported, and the form can still open, possibly without the loaded
            ' record.
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Public Sub New(ByVal itemModelo As SELTETOR.CdvModeloSoapWS.modeloVO)
        Try
            InitializeComponent()
            m_itemModelo = New SELTETOR.CdvModeloSoapWS.modeloED
            prMarcaModelo.LabelText = "Nome Modelo:"

            ' Same rule as for brands: 12 edits model 12, and 0 creates a new model.
            If itemModelo.nroIntModelo > 0 Then
                Dim rnObjCliente = CType(SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvModeloSoapWS.ModeloSoapClient)), SELTETOR.CdvModeloSoapWS.ModeloSoapClient)

                m_itemModelo = rnObjCliente.consulta(New SELTETOR.CdvModeloSoapWS.modeloED() With {.nroIntModeloSpecified = True, .nroIntModelo = itemModelo.nroIntModelo})
                prMarcaModelo.Text = itemModelo.nomeModelo
                Me.Text = String.Format("Editar Modelo [{0}]", itemModelo.nroIntModelo)
            Else
                Me.Text = String.Format("Novo Modelo")
                m_novo = True
            End If

            ' Fills the generic-model combo and shows its panel, which happens only in model mode.
            ExibeGenerico(False)

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    'Executa a validação
    Private Sub prMarcaModelo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles prMarcaModelo.KeyDown
        Try
            ' Enter in the name field saves exactly as the OK button does.
            If e.KeyCode = Keys.Enter Then
                Salvar()
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    'Executa a validação
    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Try
            Salvar()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnNovoModeloGenerico_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnNovoModeloGenerico.Click
        Try
            ' Assigning the WithEvents field is what routes this form's ModeloGenericoAlterado
            ' event to the handler below.
            oFormModeloGenerico = New FrmModeloGenerico
            NorteNix.Util.FunGen.ShowForm(oFormModeloGenerico, True)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnEditarModeloGenerico_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnEditarModeloGenerico.Click
        Try
            ' Editing needs a selected generic model, so the user is warned and no form opens.
            If cbModeloGenerico.SelectedItem Is Nothing Then
                NorteNix.Util.FunGen.Aviso("Nenhum modelo genérico selecionado.", Me.cbModeloGenerico)
            Else
                oFormModeloGenerico = New FrmModeloGenerico(cbModeloGenerico.SelectedItem)
                NorteNix.Util.FunGen.ShowForm(oFormModeloGenerico, True)
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnLimparModeloGenerico_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnLimparModeloGenerico.Click
        Try
            cbModeloGenerico.SelectedIndex = -1
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The child form passes the id it changed, and the combo is rebuilt and then set to that id.
    ''' </summary>
    Private Sub ModeloGenericoAlterado(ByVal iNroIntModeloGenerico As Integer) Handles oFormModeloGenerico.ModeloGenericoAlterado
        Try
            ExibeGenerico(True, iNroIntModeloGenerico)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub


    Private Function ValidarDados() As Boolean
        Try
            prValidacao.Clear()

            If String.IsNullOrEmpty(prMarcaModelo.Text.Trim) Then
                ' The message names the field by mode, because m_itemModelo is Nothing only for
                ' brands.
                prValidacao.SetError(prMarcaModelo, String.Format("Campo 'Nome {0}' é obrigatório.", IIf(m_itemModelo Is Nothing, "Marca", "Modelo")))
            End If

            ' Only models require a generic model.
            If Not m_itemModelo Is Nothing And String.IsNullOrEmpty(cbModeloGenerico.Text.Trim) Then
                prValidacao.SetError(cbModeloGenerico, "Campo Modelo Genérico é obrigatório.")
            End If

            ' True only when neither check set an error; an exception makes the function return
            ' the default False, so nothing is saved.
            Return prValidacao.Count = 0
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Function

    Private Sub Salvar()
        Try
            If ValidarDados() Then

                ' Exactly one of the four events is raised, chosen by mode and by whether the
                ' record is new.
                If m_itemModelo Is Nothing Then
                    If m_novo Then
                        ' A new brand is sent as a fresh object holding only the trimmed name.
                        RaiseEvent marcaIncluida(New SELTETOR.CdvMarcaSoapWS.marcaED With {.nomeMarca = prMarcaModelo.Text.Trim})
                    Else
                        ' An existing brand reuses the loaded record, so its other fields go back
                        ' unchanged.
                        m_itemMarca.nomeMarca = prMarcaModelo.Text.Trim
                        RaiseEvent marcaAtualizada(m_itemMarca)
                    End If
                Else
                    If m_novo Then
                        ' The combo's selected item is passed directly as the generic model.
                        RaiseEvent modeloIncluido(New SELTETOR.CdvModeloSoapWS.modeloED With {.nomeModelo = prMarcaModelo.Text.Trim, .modeloGenericoED = cbModeloGenerico.SelectedItem})
                    Else
                        m_itemModelo.nomeModelo = prMarcaModelo.Text.Trim
                        m_itemModelo.modeloGenericoED = cbModeloGenerico.SelectedItem
                        RaiseEvent modeloAtualizado(m_itemModelo)
                    End If
                End If

                ' Handlers run before the dialog closes, and it closes only after input passes
                ' validation.
                Me.Close()
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ExibeGenerico(ByVal bSomenteAtualizar As Boolean, Optional ByVal iNroIntModeloGenerico As Integer = 0)
        Try
            ' The combo is rebuilt with active items on every call, so generic models just created
            ' or renamed appear before a value is chosen.
            SELTETOR.CCdvGen.montaComboModeloGenerico(cbModeloGenerico, True, SELTETOR.tpSituacao.Ativo)

            ' On a refresh, the given id is selected; on the first call, the loaded model's
            ' generic model is selected if it has one.
            If bSomenteAtualizar OrElse Not m_itemModelo.modeloGenericoED Is Nothing Then
                cbModeloGenerico.Value = If(bSomenteAtualizar, iNroIntModeloGenerico, m_itemModelo.modeloGenericoED.nroIntModeloGenerico)
            End If

            ' Only the constructor call reveals the panel and adds 40 pixels of height, so
            ' refreshes do not keep growing the form.
            If bSomenteAtualizar = False Then
                pnlModeloGenerico.Visible = True
                Me.Height += 40
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
