Imports NorteNix.Util
Imports SELTETOR
Imports SELTETOR.CdvPessoaSoapWS

''' <summary>
''' Manual release of a credenciado. With only the credenciado code it includes a new release
''' (incluiLiberacaoManual) and raises AtualizarLiberacoes; with nroIntLiberacaoManual it shows that
''' release read-only.
''' </summary>
Public Class FrmLiberacaoManual

    ''' <summary>
    ''' The service client is created when the form is built, before the Try in New runs, so an
    ''' error here reaches the caller instead of TrataErro.
    ''' </summary>
    Private mPessoaRN As PessoaSoapClient = CCdvGen.CreateWS(GetType(PessoaSoapClient))
    ''' <summary>
    ''' Kept from the constructor so that both the detail lookup and the new release use the same
    ''' credenciado code.
    ''' </summary>
    Private mCodCredenciado As String

    Public Event AtualizarLiberacoes()

    Public Sub New(ByVal codCredenciado As String, Optional ByVal nroIntLiberacaoManual As Long = 0)
        InitializeComponent()
        Try
            mCodCredenciado = codCredenciado
            txtCredenciado.Text = codCredenciado

            ' Only a positive number opens the detail view. The default 0, or any negative value,
            ' starts a new release instead.
            If nroIntLiberacaoManual > 0 Then
                MontaDetalhes(nroIntLiberacaoManual)
            Else
                Me.Text = "Nova Liberação Manual"
                cboTipoLiberacao.Clear()
                ' The empty item goes in first, at index 0. Valida treats SelectedIndex <= 0 as
                ' "no type chosen", so this item must stay first.
                cboTipoLiberacao.AddItem(New tipoLiberacaoED, -1)
                ' Only active types (tpSituacao "A") are offered for a new release.
                cboTipoLiberacao.AddItem(mPessoaRN.listaTipoLiberacao(New tipoLiberacaoED With {.tpSituacao = "A"}))
                cboTipoLiberacao.DisplayMember = "txtDescricao"
                cboTipoLiberacao.ValueMember = "nroIntTipoLiberacao"
                CCdvGen.montaComboPeca(cboPeca, True, tpIndSimNao.Todos, tpSituacao.Ativos)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub MontaDetalhes(ByVal nroIntLiberacaoManual As Long)
        Me.Text = String.Format("Detalhes Liberação Manual [{0}]", nroIntLiberacaoManual)
        btnPlacas.Visible = False
        txtSituacao.Visible = True

        ' The service has no single-release lookup here. The credenciado's whole list is fetched
        ' and scanned for the matching number. If nothing matches, the fields stay empty and the
        ' form is still set to details below.
        Dim liberacoes() As liberacaoManualVO = mPessoaRN.listaLiberacaoManualCredenciado(mCodCredenciado)
        If liberacoes Is Nothing Then Exit Sub
        For Each vo As liberacaoManualVO In liberacoes
            If vo.nroIntLiberacaoManual = nroIntLiberacaoManual Then
                ' In detail mode each combo holds only the stored value, so that value sits at
                ' index 0 and is selected directly.
                cboTipoLiberacao.AddItem(vo.tipoPermissao, -1)
                cboTipoLiberacao.SelectedIndex = 0
                ' A part number of 0 or less means the release has no part, so the part combo
                ' stays empty.
                If vo.nroIntPeca > 0 Then
                    cboPeca.AddItem(CCdvGen.consultaNomePeca(vo.nroIntPeca), -1)
                    cboPeca.SelectedIndex = 0
                End If
                txtPlacas.Text = vo.txtPlaca
                txtCnpjDestinatario.Text = vo.nroCnpjDestinatario
                ' Date.MinValue stands for "no due date", and the field is then left blank.
                If vo.dthVencimento > Date.MinValue Then dthVencimento.Text = vo.dthVencimento.ToShortDateString
                txtMotivo.Text = vo.txtMotivo
                txtSituacao.Text = CCdvGen.BuscaDescricaoSituacao(vo.tpSituacao)
                Exit For
            End If
        Next
        ' Switches the whole form to its details mode once the fields are filled.
        CCdvGen.SetaFormDetalhes(Me, True)
    End Sub

    ''' <summary>
    ''' The plates typed so far go to the plate selection screen, which gives back the valid ones.
    ''' </summary>
    Private Sub btnPlacas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPlacas.Click
        Try
            Dim listaPlaca() As String = Split(txtPlacas.Text.Trim, ",")
            Dim frm As New FrmLiberacaoSelecionaPlacas(listaPlaca)
            If listaPlaca IsNot Nothing Then txtPlacas.Text = Join(listaPlaca, ",")
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Function Valida() As Boolean
        prValidacao.Clear()
        ' Index 0 is the empty placeholder added in New, so it counts as missing just like no
        ' selection (-1).
        If cboTipoLiberacao.SelectedIndex <= 0 Then
            prValidacao.SetError(cboTipoLiberacao, "Informe o Tipo de Liberação.")
        End If
        ' The CNPJ is optional. It is checked only when something was typed.
        If Not String.IsNullOrEmpty(txtCnpjDestinatario.Text) AndAlso Not txtCnpjDestinatario.IsValid Then
            prValidacao.SetError(txtCnpjDestinatario, "Campo 'CNPJ Destinatário' deve ser válido.")
        End If
        ' TextMask is tested rather than Text, and the same TextMask is later converted with CDate
        ' on save.
        If Not IsDate(dthVencimento.TextMask) Then
            prValidacao.SetError(dthVencimento, "Campo 'Vencimento' deve ser válido.")
        End If
        If String.IsNullOrEmpty(txtMotivo.Text.Trim) Then
            prValidacao.SetError(txtMotivo, "Campo 'Motivo' é obrigatório.")
        End If
        ' Every rule is checked before returning, so all invalid fields are marked at once rather
        ' than one per click.
        Return prValidacao.Count = 0
    End Function

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            If Not Valida() Then Exit Sub

            Dim liberacaoED As New liberacaoManualED
            liberacaoED.codCredenciado = mCodCredenciado
            ' The Specified flags make the serializer send these value-type fields. Without them,
            ' the type, due date, part and CNPJ would not reach the service.
            liberacaoED.nroIntTipoLiberacao = CLng(cboTipoLiberacao.Value)
            liberacaoED.nroIntTipoLiberacaoSpecified = True
            liberacaoED.dthVencimento = CDate(dthVencimento.TextMask)
            liberacaoED.dthVencimentoSpecified = True
            liberacaoED.txtMotivo = txtMotivo.Text.Trim
            ' A new release is always created as active.
            liberacaoED.tpSituacao = "A"
            ' Plates are split on commas without trimming each one. For example, "ABC1234,
            ' DEF5678" gives "ABC1234" and " DEF5678".
            If Not String.IsNullOrEmpty(txtPlacas.Text.Trim) Then
                liberacaoED.listaPlaca = Split(txtPlacas.Text.Trim, ",")
            End If
            ' Index 0 of the part combo is taken as "no part", so nroIntPeca stays unset and
            ' unspecified.
            If cboPeca.SelectedIndex > 0 Then
                liberacaoED.nroIntPeca = CInt(cboPeca.Value)
                liberacaoED.nroIntPecaSpecified = True
            End If
            If Not String.IsNullOrEmpty(txtCnpjDestinatario.Text) Then
                ' The CNPJ is sent as a number, so leading zeros are lost. For example,
                ' 01234567000189 becomes 1234567000189.
                liberacaoED.nroCnpjDestinatario = CLng(txtCnpjDestinatario.Text)
                liberacaoED.nroCnpjDestinatarioSpecified = True
            End If

            ' The service answers with a Boolean. On False the user is warned and the form stays
            ' open with its data.
            If mPessoaRN.incluiLiberacaoManual(liberacaoED) Then
                CCdvGen.Aviso("Liberação incluída com sucesso.", Me.Text, MsgBoxStyle.Information)
                ' The event fires before Close, so the owner's list is refreshed while this form
                ' still exists.
                RaiseEvent AtualizarLiberacoes()
                Me.Close()
            Else
                CCdvGen.Aviso("A liberação não foi incluída.", Me.Text, MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
