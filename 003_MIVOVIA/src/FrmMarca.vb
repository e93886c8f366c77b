Imports NorteNix.Util
Imports SELTETOR

''' <summary>
''' Brand form opened by FrmMarcaLista: a new brand (Novo), its details (Consulta) or its edition
''' (Edita). Saving raises MarcaChanged so the list searches again.
''' </summary>
Public Class FrmMarca

    ''' <summary>
    ''' A web service client is created for each form instance when the form is constructed.
    ''' </summary>
    Private mMarcaRN As CdvMarcaSoapWS.MarcaSoapClient = CCdvGen.CreateWS(GetType(CdvMarcaSoapWS.MarcaSoapClient))
    ''' <summary>
    ''' Starts empty for Novo. In the other modes it is replaced by the stored record, and that same
    ''' object is sent back on save, so fields not shown keep their stored values.
    ''' </summary>
    Private mMarcaED As New CdvMarcaSoapWS.marcaED
    Private mTpTela As tpAcaoTela

    Public Event MarcaChanged(ByVal obj As Object)

    Public Sub New(ByVal tpTela As tpAcaoTela, ByVal nroIntMarca As Long)
        InitializeComponent()
        Try
            mTpTela = tpTela
            ' "A MESMA" (value 0) leaves the brand as its own site grouper.
            CCdvGen.montaComboMarcaAgrupador(cboAgrupador, tpSituacao.Ativos, True)

            If mTpTela = tpAcaoTela.Novo Then
                Me.Text = "Nova Marca"
                txtSituacao.Text = CCdvGen.BuscaDescricaoSituacao("A")
            Else
                ' Only the key is sent, with its Specified flag set so it is serialized.
                mMarcaED = mMarcaRN.consulta(New CdvMarcaSoapWS.marcaED With {.nroIntMarca = nroIntMarca, .nroIntMarcaSpecified = True})
                txtCodigo.Text = mMarcaED.nroIntMarca.ToString
                txtMarca.Text = mMarcaED.nomeMarca
                ' The grouper combo holds only active brands, so an inactive stored grouper is
                ' appended; otherwise setting cboAgrupador.Value could not select it.
                If Not (From marca In cboAgrupador.Items Where marca.nroIntMarca = mMarcaED.nroIntMarcaAgrupadorSite).Any() Then
                    cboAgrupador.AddItem(New CdvMarcaSoapWS.marcaVO With {.nroIntMarca = mMarcaED.nroIntMarcaAgrupadorSite, .nomeMarca = mMarcaED.nomeMarcaAgrupadorSite}, -1)
                End If
                ' Selecting by value works only because the stored grouper was added above
                ' whenever it was missing.
                cboAgrupador.Value = mMarcaED.nroIntMarcaAgrupadorSite
                txtSituacao.Text = CCdvGen.BuscaDescricaoSituacao(mMarcaED.tpSituacao)

                ' Any mode other than Novo and Consulta is treated as editing.
                If mTpTela = tpAcaoTela.Consulta Then
                    Me.Text = String.Format("Detalhes Marca [{0}]", nroIntMarca)
                    txtMarca.ReadOnly = True
                    cboAgrupador.ReadOnly = True
                    ' Making the button bar read-only stops a save from Consulta.
                    PrOkCancelarAjuda.ReadOnly = True
                Else
                    Me.Text = String.Format("Editar Marca [{0}]", nroIntMarca)
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            prValidacao.Clear()
            ' The name is the only field required. The grouper may stay at "A MESMA".
            If String.IsNullOrEmpty(txtMarca.Text.Trim) Then
                prValidacao.SetError(txtMarca, "Campo 'Marca' é obrigatório.")
                Exit Sub
            End If

            mMarcaED.nomeMarca = txtMarca.Text.Trim
            ' A grouper value of 0 ("A MESMA") turns into an unspecified field below, so no
            ' grouper is sent.
            mMarcaED.nroIntMarcaAgrupadorSite = CLng(cboAgrupador.Value)
            ' Example: a value of 12 sends grouper 12, while 0 leaves the Specified flag False and
            ' the field is not serialized.
            mMarcaED.nroIntMarcaAgrupadorSiteSpecified = (mMarcaED.nroIntMarcaAgrupadorSite > 0)

            If mTpTela = tpAcaoTela.Novo Then
                mMarcaED.tpSituacao = "A"
                ' The service's result replaces the local record, so the event carries the number
                ' the service assigned.
                mMarcaED = mMarcaRN.inclui(mMarcaED)
            Else
                mMarcaED = mMarcaRN.altera(mMarcaED)
            End If

            CCdvGen.Aviso("Marca salva com sucesso.", "Marca", MsgBoxStyle.Information)
            ' Raised only after a successful save. An exception skips both the event and the
            ' close.
            RaiseEvent MarcaChanged(mMarcaED)
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
