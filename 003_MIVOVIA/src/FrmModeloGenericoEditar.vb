Imports NorteNix.Util
Imports SELTETOR
Imports SELTETOR.CdvModeloSoapWS

''' <summary>
''' Links a model to its generic model. Opened by FrmModeloGenericoLista, which searches again on
''' AtualizarLista. A new generic model can be created here through FrmModeloGenerico.
''' </summary>
Public Class FrmModeloGenericoEditar

    ''' <summary>
    ''' A web service client is created for each dialog instance.
    ''' </summary>
    Private mModeloRN As ModeloSoapClient = CCdvGen.CreateWS(GetType(ModeloSoapClient))
    Private mModeloED As modeloED
    ''' <summary>
    ''' Declared WithEvents so that the child dialog's ModeloGenericoAlterado reaches the handler
    ''' below.
    ''' </summary>
    Private WithEvents oFormModeloGenerico As FrmModeloGenerico

    Public Event AtualizarLista()

    Public Sub New(ByVal nroIntModelo As Long)
        InitializeComponent()
        Try
            ' The full model is loaded once, and this same object is sent back with only its
            ' generic model changed.
            mModeloED = mModeloRN.consulta(New modeloED With {.nroIntModelo = nroIntModelo, .nroIntModeloSpecified = True})

            Me.Text = String.Format("Editar Modelo Genérico [{0}]", nroIntModelo)
            If mModeloED.marcaED IsNot Nothing Then txtMarca.Text = mModeloED.marcaED.nomeMarca
            txtModelo.Text = mModeloED.nomeModelo
            If mModeloED.tipoVeiculoED IsNot Nothing Then txtTipoVeiculo.Text = CCdvGen.descricaoTipoVeiculo(CInt(mModeloED.tipoVeiculoED.codTipoVeiculo))

            ' A model with no generic model yet passes 0, so no real entry is selected and OK
            ' refuses until one is chosen.
            MontaComboGenerico(If(mModeloED.modeloGenericoED Is Nothing, 0, mModeloED.modeloGenericoED.nroIntModeloGenerico))
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub MontaComboGenerico(ByVal nroIntModeloGenerico As Long)
        ' The combo is rebuilt each time, so a generic model just created in FrmModeloGenerico
        ' appears in it.
        CCdvGen.montaComboModeloGenerico(cboModeloGenerico, True, tpSituacao.Ativos)
        cboModeloGenerico.Value = nroIntModeloGenerico
    End Sub

    Private Sub btnNovoModeloGenerico_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNovoModeloGenerico.Click
        Try
            oFormModeloGenerico = New FrmModeloGenerico
            ' The new generic model dialog opens from here. On save, its event refreshes this
            ' combo.
            FunGen.ShowForm(oFormModeloGenerico, True)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub oFormModeloGenerico_ModeloGenericoAlterado(ByVal iNroIntModeloGenerico As Integer) Handles oFormModeloGenerico.ModeloGenericoAlterado
        Try
            ' The new generic model's number (an Integer) becomes the selected value after the
            ' rebuild.
            MontaComboGenerico(iNroIntModeloGenerico)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            prValidacao.Clear()
            ' Index 0 is not a real generic model, so it counts as missing.
            If cboModeloGenerico.SelectedIndex <= 0 Then
                prValidacao.SetError(cboModeloGenerico, "Campo 'Modelo Genérico' é obrigatório.")
                Exit Sub
            End If

            ' The combo's items are modeloGenericoED objects, so the selected one is attached as a
            ' whole.
            mModeloED.modeloGenericoED = CType(cboModeloGenerico.SelectedItem, modeloGenericoED)
            ' The service's result replaces mModeloED.
            mModeloED = mModeloRN.altera(mModeloED)

            CCdvGen.Aviso("Modelo alterado com sucesso.", "Modelo Genérico", MsgBoxStyle.Information)
            ' Raised only after a successful change, so the list searches again just then.
            RaiseEvent AtualizarLista()
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
