''' <summary>
''' Captures stock entries per component through the CdvComponentePassivo control and saves them,
''' optionally starting from a fiscal note's number. Both constructors run the designer setup and
''' CarregaCredenciado. They then initialize the control with the barcode checkbox state, show the
''' edit buttons and focus the first field. Salvar rejects a control that reports errors, then
''' requires an origin document for every note that demands one before asking the control to save.
''' Save-and-close raises notaFiscalAtualizada only after a save that stored at least one record.
''' </summary>
Public Class FrmEstoqueEntradaPorComponente

    ''' <summary>
    ''' Raised only from btnSalvarFechar_Click, after Salvar returns True and just before the form
    ''' closes.
    ''' </summary>
    Event notaFiscalAtualizada()

#Region " Inicialização "

    Public Sub New()
        MyBase.New()
        Try
            'Chama o Form Designer
            InitializeComponent()
            ' Runs after InitializeComponent, so any credential dialog appears before this form is
            ' shown.
            CarregaCredenciado()

            'Inicializa Componente
            CdvComponentePassivo.Inicializar(chkCodBarras.Checked, "")

            'Inicializa Botões.
            BotoesVisiveis(True)

            'Inicializa o controle de foco.
            CdvComponentePassivo.ControleFocarPrimeiro()

            'Usando código de barras
            chkCodBarras.Enabled = True

        Catch ex As Exception
            ' Rewraps with the same message and keeps the original as the inner exception, so the
            ' error still reaches the caller; the button handlers below follow the same pattern.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the parameterless constructor, except that the note's nroNumeroInformadoCdv
    ''' is passed to Inicializar instead of an empty string.
    ''' </summary>
    Public Sub New(ByVal notaFiscalED As SELTETOR. _
        CdvNotaFiscalSoapWS.notaFiscalED)

        MyBase.New()
        Try
            'Chama o Form Designer
            InitializeComponent()
            CarregaCredenciado()

            'Inicializa Componente
            CdvComponentePassivo.Inicializar(chkCodBarras.Checked, _
                notaFiscalED.nroNumeroInformadoCdv)

            'Inicializa Botões.
            BotoesVisiveis(True)

            'Inicializa o controle de foco.
            CdvComponentePassivo.ControleFocarPrimeiro()

            'Usando código de barras
            chkCodBarras.Enabled = True

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Only when getMTM's client equals "TELTALIX" (a case-sensitive comparison) is the credential
    ''' dialog offered. If the dialog sets bCodCredenciado, its code becomes
    ''' SELTETOR.CdvPropriedades.CdvSelecionado; in every other case CdvSelecionado is left
    ''' unchanged.
    ''' </summary>
    Private Sub CarregaCredenciado()
        If NorteNix.Servidor.FunServ.getMTM.Cliente.Equals("TELTALIX") Then
            Dim oFrm As New SELTETOR.FrmCodCredenciado
            If Not oFrm.IsDisposed Then
                NorteNix.Util.FunGen.ShowForm(oFrm, True)
            End If
            ' Read even when the dialog was already disposed and never shown.
            If oFrm.bCodCredenciado Then
                SELTETOR.CdvPropriedades.CdvSelecionado = oFrm.CodCredenciado
            End If
        End If
    End Sub
    ''' <summary>
    ''' True shows the six edit buttons and disables OK, while False hides them and enables OK, so
    ''' the two states never overlap.
    ''' </summary>
    Private Sub BotoesVisiveis(ByVal bValue As Boolean)
        Try
            PrOkCancelarAjuda.OKEnabled = Not bValue

            btnSalvar.Visible = bValue
            btnLimpar.Visible = bValue
            btnRemover.Visible = bValue
            btnAdicionar.Visible = bValue
            btnCopiar.Visible = bValue
            btnSalvarFechar.Visible = bValue

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

#Region " Botões padrões do form "

    ''' <summary>
    ''' Reverses btnLimpar: it reinitializes the control with the current barcode choice, locks the
    ''' checkbox and brings the edit buttons back.
    ''' </summary>
    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            'Reinicializa Componente
            CdvComponentePassivo.Inicializar(chkCodBarras.Checked, "")

            'Não usando código de barras
            chkCodBarras.Enabled = False

            'Inicializa Botões.
            BotoesVisiveis(True)

            'Volta o foco depois de um OK.
            CdvComponentePassivo.ControleFocarPrimeiro()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnAdicionar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) _
        Handles btnAdicionar.Click

        Try
            CdvComponentePassivo.AddRow()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnCopiar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) _
        Handles btnCopiar.Click

        Try
            ' Copying is refused while the control reports errors; AddRow(True) differs from
            ' btnAdicionar's plain AddRow().
            If Not CdvComponentePassivo.ErroExiste Then
                CdvComponentePassivo.AddRow(True)
            Else
                SELTETOR.CCdvGen.Aviso("Não foi possível copiar as linhas!  Dados insuficientes.", Me.Text, MsgBoxStyle.OkOnly)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnRemover_Click(ByVal Sender As Object, ByVal e As System.EventArgs) _
        Handles btnRemover.Click

        Try
            CdvComponentePassivo.RemoveCheckedRows()
            ' Stays disabled until EstadoAlterado reports a new selection.
            btnRemover.Enabled = False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub CdvComponentePassivo_EstadoAlterado(ByVal bExisteSelecao As Boolean) _
        Handles CdvComponentePassivo.EstadoAlterado

        btnRemover.Enabled = bExisteSelecao
    End Sub

    ''' <summary>
    ''' obterNotasFiscais fills the list passed in, and the web service is asked about each note in
    ''' turn. An empty list returns True. The first attachment dialog not closed with OK returns
    ''' False, and the remaining notes are not checked.
    ''' </summary>
    Private Function incluirDocumentoOrigem() As Boolean
        Dim oLNotasFiscais As New List(Of SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)

        CdvComponentePassivo.obterNotasFiscais(Nothing, oLNotasFiscais)

        Dim oNotaFiscalSoapWS = SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoapClient))

        For Each oNotaFiscal In oLNotasFiscais
            If oNotaFiscalSoapWS.exigirDocumentoOrigem(oNotaFiscal.nroIntNotaFiscal) Then
                SELTETOR.CCdvGen.Aviso("Anexe o documento de origem da NF " & _
                                       oNotaFiscal.nroNumero.ToString & ".", "Entrada por componente", MsgBoxStyle.Information)

                Using oFrm As New FrmDocOrigemAnexar(oNotaFiscal, True, False, False)
                    oFrm.Text = "Anexar documento de origem da NF " & oNotaFiscal.nroNumero.ToString
                    If oFrm.ShowDialog() <> Windows.Forms.DialogResult.OK Then Return False
                End Using
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Returns True only when the control's Salvar succeeds and QtdRegSalvosJava is above 0. For
    ''' example, a successful save with 0 records shows "Nenhum Componente" and falls through to the
    ''' default False. A failed control save shows no message here.
    ''' </summary>
    Private Function Salvar() As Boolean
        Try
            Cursor = Cursors.WaitCursor

            If Not CdvComponentePassivo.ErroExiste Then

                ' Set before the attachment dialogs, so the flag stays on through them and through
                ' the save itself.
                CdvComponentePassivo.SalvarEmAndamento = True

                If incluirDocumentoOrigem() Then
                    If CdvComponentePassivo.Salvar Then
                        CdvComponentePassivo.SalvarEmAndamento = False
                        Cursor = Cursors.Default

                        ' Reaching here means the flag and cursor were already reset, because this
                        ' branch can return early.
                        If CdvComponentePassivo.QtdRegSalvosJava > 0 Then
                            SELTETOR.CCdvGen.Aviso( _
                                "Componente(s) incluído(s) com sucesso.", "Salvar Estoque por Componente", MsgBoxStyle.Information)
                            Return True
                        Else
                            SELTETOR.CCdvGen.Aviso("Nenhum Componente foi informado.", "Salvar Estoque por Componente", MsgBoxStyle.OkOnly)
                        End If
                    End If
                Else
                    SELTETOR.CCdvGen.Aviso("É necessário anexar o documento de origem da NF dos componentes.", Me.Text, MsgBoxStyle.Information)
                End If

                ' Reached after a failed save, a zero-record save or an aborted attachment; every
                ' path, including the catch below, resets the flag and the cursor.
                CdvComponentePassivo.SalvarEmAndamento = False
                Cursor = Cursors.Default

            Else
                CdvComponentePassivo.SalvarEmAndamento = False
                Cursor = Cursors.Default
                SELTETOR.CCdvGen.Aviso( _
                    "Há erros na seleção de componentes que devem ser corrigidos antes de salvar.", _
                    "Salvar Estoque por Componente", MsgBoxStyle.OkOnly)
            End If

        Catch ex As Exception
            CdvComponentePassivo.SalvarEmAndamento = False
            Cursor = Cursors.Default
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Private Sub btnSalvarFechar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) _
        Handles btnSalvarFechar.Click

        Try
            ' The form closes, and listeners are notified, only on a True result; otherwise it
            ' stays open with its data.
            If Salvar() Then
                RaiseEvent notaFiscalAtualizada()
                Me.Close()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnSalvar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) _
        Handles btnSalvar.Click

        Try
            ' The result is ignored, so the form stays open whether or not the save succeeded.
            Salvar()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnLimpar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) _
        Handles btnLimpar.Click

        Try
            CdvComponentePassivo.Clear()

            chkCodBarras.Enabled = True
            ' Hides the edit buttons and enables OK and the checkbox, so the user must pick a
            ' barcode mode, via the checkbox or OK, before editing again.
            BotoesVisiveis(False)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

    Private Sub FrmEstoqueEntradaPorComponente_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Try
            ' Errors here go to TrataErro instead of being rethrown.
            CdvComponentePassivo.MouseWheelHandler(sender, e)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Toggling performs the same reset as OK, using the new mode. Because the checkbox is then
    ''' disabled, the mode cannot change again until btnLimpar re-enables it.
    ''' </summary>
    Private Sub chkCodBarras_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCodBarras.CheckedChanged
        Try
            'Reinicializa Componente
            CdvComponentePassivo.Inicializar(chkCodBarras.Checked, "")

            'Não usando código de barras
            chkCodBarras.Enabled = False

            'Inicializa Botões.
            BotoesVisiveis(True)

            'Volta o foco depois de um OK.
            CdvComponentePassivo.ControleFocarPrimeiro()

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
