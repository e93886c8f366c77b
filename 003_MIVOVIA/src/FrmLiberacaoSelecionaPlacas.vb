''' <summary>
''' Collects plates typed as free text, splits them into a grid, marks each row OK or INVÁLIDA
''' against a plate pattern, and hands the accepted plates back through the ByRef array of the
''' second constructor. Text moves from txtPlacas through preencherDgvPlacas, which skips repeats
''' through isPlacaUnica and marks each new row with formataValidacao. Grid edits and deletions keep
''' m_PlacasUnicas in step with the grid, and liberaInsercao keeps the Inserir and Limpar buttons in
''' opposite states. btnOk rebuilds m_PlacasSelecionadas from the rows not marked invalid, and the
''' constructor copies that array back to the caller once ShowForm returns.
''' </summary>
Public Class FrmLiberacaoSelecionaPlacas

    ''' <summary>
    ''' Holds the caller's plates at first and, after OK, only the plates kept from the grid; it is
    ''' Nothing when no row was kept or the user declined to ignore invalid rows.
    ''' </summary>
    Private m_PlacasSelecionadas() As String
    ''' <summary>
    ''' Every plate value placed in the grid, used to reject repeats; removed entries become
    ''' Nothing, and the array is never shortened.
    ''' </summary>
    Private m_PlacasUnicas() As String

    ''' <summary>
    ''' Counters raised by formataValidacao for each row it marks; btnInserir zeros them before a
    ''' fill, so its message counts only the rows added in that run.
    ''' </summary>
    Private m_nroPlacasValidas As Integer = 0
    Private m_nroPlacasInvalidas As Integer = 0

#Region " Construtores "
    Public Sub New()
        Try
            InitializeComponent()
            ' There is nothing to clear yet; liberaInsercao later keeps this button in the
            ' opposite state to btnInserir.
            btnLimpar.Enabled = False
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Public Sub New(ByRef listaPlaca() As String)
        Me.New()
        Try
            m_PlacasSelecionadas = listaPlaca
            txtPlacas.Text = Join(m_PlacasSelecionadas, ",")
            ' Fills the grid only when more than five characters remain after commas and
            ' semicolons are removed; e.g. "ABC1234" (7) fills it, "AB12" (4) does not.
            If txtPlacas IsNot Nothing AndAlso txtPlacas.Text.Trim.Replace(",", "").Replace(";", "").Length > 5 Then
                preencherDgvPlacas()
            End If
            NorteNix.Util.FunGen.ShowForm(Me, True)
            ' Runs after ShowForm returns, so the caller gets whatever m_PlacasSelecionadas holds
            ' then: the kept plates after OK, Nothing after a declined prompt, or the array passed
            ' in if btnOk never ran.
            listaPlaca = m_PlacasSelecionadas
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region


    Private Sub btnInserir_Click(sender As Object, e As EventArgs) Handles btnInserir.Click
        If txtPlacas IsNot Nothing AndAlso txtPlacas.Text.Trim.Replace(",", "").Replace(";", "").Length > 5 Then
            m_nroPlacasValidas = 0
            m_nroPlacasInvalidas = 0

            preencherDgvPlacas()

            ' Repeats skipped by isPlacaUnica are never marked, so they appear in neither count.
            Dim mensagem As String = "Placas Válidas: " + m_nroPlacasValidas.ToString + vbNewLine +
                vbNewLine + "Placas Inválidas: " + m_nroPlacasInvalidas.ToString

            MsgBox(mensagem, MsgBoxStyle.Information, "Inserção concluida!")

            m_nroPlacasValidas = 0
            m_nroPlacasInvalidas = 0
        End If
    End Sub

    Private Sub btnLimpar_Click(sender As Object, e As EventArgs) Handles btnLimpar.Click
        Try
            txtPlacas.Text = ""
            dgvPlacas.Rows.Clear()
            ' Clearing the repeat list together with the grid lets plates that were seen before be
            ' entered again; insertion is then re-enabled.
            m_PlacasUnicas = Nothing
            liberaInsercao()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Close()
    End Sub
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Starts from Nothing so the result holds only the rows kept now, not the caller's
        ' original list.
        m_PlacasSelecionadas = Nothing

        Dim nroInvalido As Integer = 0

        If dgvPlacas.Rows.Count > 0 Then
            ' Stops at Count - 2 to skip the grid's trailing new-row placeholder; with only that
            ' row, the loop does nothing and the form closes with Nothing selected.
            For i As Integer = 0 To dgvPlacas.Rows.Count - 2
                If dgvPlacas.Rows(i).Cells(1).Value = "INVÁLIDA" Then
                    nroInvalido += 1
                Else
                    If m_PlacasSelecionadas Is Nothing Then
                        ReDim Preserve m_PlacasSelecionadas(0)
                        m_PlacasSelecionadas(0) = dgvPlacas.Rows(i).Cells(0).Value
                    Else
                        ' Grows the array by one: with Length 2, ReDim Preserve (2) gives three
                        ' slots, and the plate goes into index 2.
                        ReDim Preserve m_PlacasSelecionadas(m_PlacasSelecionadas.Length)
                        m_PlacasSelecionadas(m_PlacasSelecionadas.Length - 1) = dgvPlacas.Rows(i).Cells(0).Value
                    End If
                End If
            Next

            If nroInvalido > 0 Then
                Dim msg As String
                If nroInvalido = 1 Then
                    msg = "Foi inserida 1 placa inválida. Deseja ignorá-la e continuar?"
                Else
                    msg = "Foram inseridas " & nroInvalido & " placas inválidas. Deseja ignorá-las e continuar?"
                End If

                ' Answering No clears the result and keeps the dialog open for corrections.
                If MsgBox(msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Salvar") = MsgBoxResult.No Then
                    m_PlacasSelecionadas = Nothing
                    Exit Sub
                End If
            End If
            Me.Close()
        End If
    End Sub

#Region " Outros Métodos "
    Private Sub preencherDgvPlacas()
        Try
            ' Splits on commas, semicolons and line breaks and drops empty pieces; each piece is
            ' then uppercased, trimmed and stripped of hyphens, so " abc-1234" becomes "ABC1234".
            Dim listaPlacas() As String = Me.txtPlacas.Text.Split(New String() {",", ";", vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
            Dim linha(1) As String
            For x As Integer = 0 To listaPlacas.Length - 1
                linha(0) = UCase(listaPlacas(x)).Trim.Replace("-", "")
                linha(1) = ""
                If isPlacaUnica(linha(0)) Then
                    ' Inserting at Count - 1 places each plate just above the new-row placeholder,
                    ' which keeps the input order.
                    Dim indiceRowInsert As Integer = dgvPlacas.Rows.Count - 1
                    dgvPlacas.Rows.Insert(indiceRowInsert, linha)
                    formataValidacao(indiceRowInsert)
                End If
            Next
            ' Disables Inserir and enables Limpar, even when every piece was a repeat.
            liberaInsercao(False)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub DgvPlacas_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles dgvPlacas.CellValidating
        Try
            ' Acts only on edited cells; the new value is uppercased and stripped of hyphens but
            ' not trimmed.
            If dgvPlacas.IsCurrentCellDirty Then
                Dim novoValor As String = UCase(e.FormattedValue).Replace("-", "")
                ' A unique value replaces the old one in m_PlacasUnicas and in the cell; a repeat
                ' is not stored, and RefreshEdit then reloads the editor from the cell, so the
                ' typed repeat is discarded.
                If isPlacaUnica(novoValor) Then
                    If dgvPlacas.Rows(e.RowIndex).Cells(0).Value IsNot Nothing Then
                        removePlacaUnica(dgvPlacas.Rows(e.RowIndex).Cells(0).Value)
                    End If
                    dgvPlacas.Rows(e.RowIndex).Cells(0).Value = novoValor
                End If
                dgvPlacas.RefreshEdit()
                ' Re-marks the row, which also raises the counters.
                formataValidacao(e.RowIndex)

                ' Locks insertion once the grid holds at least one row besides the placeholder.
                If btnInserir.Enabled And dgvPlacas.Rows.Count > 1 Then
                    liberaInsercao(False)
                End If
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub DgvPlacas_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles dgvPlacas.UserDeletingRow
        If e.Row.Cells(0).Value IsNot Nothing Then
            removePlacaUnica(e.Row.Cells(0).Value)
        End If
        ' Count - 2 = 0 means the row being deleted is the only one besides the placeholder, so
        ' the grid becomes empty and Inserir is enabled again.
        If dgvPlacas.Rows.Count - 2 = 0 Then
            liberaInsercao()
        End If
    End Sub

    ''' <summary>
    ''' Verifica se a placa é válida.
    ''' Placa Válida:  3 letras / 1 numero, 1 letras ou numero / 2 numeros
    ''' </summary>
    ''' <param name="placa">String com a placa</param>
    ''' <returns>Booleana</returns>
    Public Function validaPlaca(ByVal placa As String) As Boolean
        ' Only 6 or 7 characters are tested. The pattern is anchored, so the whole text must
        ' match it. Example: "ABC1D23" is OK.
        If placa IsNot Nothing AndAlso placa.Length > 5 AndAlso placa.Length < 8 Then
            Dim regex = CreateObject("VBScript.RegExp")

            ' A six-character value such as "AB1C23" matches with the optional first letter
            ' absent; \w lets the fifth character be a letter, a digit or an underscore.
            regex.Pattern = "^[A-Z]?[A-Z][A-Z][0-9]\w[0-9][0-9]$"
            regex.Global = True

            Return regex.Test(placa)
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Checks and registers in one step: an absent plate is appended and True is returned, so a
    ''' second call with the same value returns False.
    ''' </summary>
    Public Function isPlacaUnica(placa As String)
        If m_PlacasUnicas Is Nothing Then
            ReDim Preserve m_PlacasUnicas(0)
            m_PlacasUnicas(0) = placa
            Return True
        Else
            If Not m_PlacasUnicas.Contains(placa) Then
                ReDim Preserve m_PlacasUnicas(m_PlacasUnicas.Length)
                m_PlacasUnicas(m_PlacasUnicas.Length - 1) = placa
                Return True
            Else
                Return False
            End If
        End If
    End Function
    ''' <summary>
    ''' Blanks every matching entry instead of removing it, so the array length never shrinks.
    ''' </summary>
    Private Sub removePlacaUnica(placa As String)
        For i As Integer = 0 To m_PlacasUnicas.Count - 1
            If m_PlacasUnicas(i) = placa Then
                m_PlacasUnicas(i) = Nothing
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes OK or INVÁLIDA into column 1; btnOk relies on this exact INVÁLIDA text to leave rows
    ''' out.
    ''' </summary>
    Public Sub formataValidacao(indiceLinha As Integer)
        If validaPlaca(dgvPlacas.Rows(indiceLinha).Cells(0).Value) Then
            dgvPlacas.Rows(indiceLinha).Cells(1).Value = "OK"
            dgvPlacas.Rows(indiceLinha).Cells(1).Style.ForeColor = Color.Green
            m_nroPlacasValidas += 1
        Else
            dgvPlacas.Rows(indiceLinha).Cells(1).Value = "INVÁLIDA"
            dgvPlacas.Rows(indiceLinha).Cells(1).Style.ForeColor = Color.Red
            m_nroPlacasInvalidas += 1
        End If
    End Sub
    ''' <summary>
    ''' The default True enables Inserir and disables Limpar; False does the reverse.
    ''' </summary>
    Public Sub liberaInsercao(Optional ByVal insercaoLiberada As Boolean = True)
        Me.btnInserir.Enabled = insercaoLiberada
        Me.btnLimpar.Enabled = Not insercaoLiberada
    End Sub

#End Region

End Class
