' Implements a search dialog for a prDataGrid. The constructor keeps the grid and fills the column
' combo. The Localizar button hands the typed text, the chosen column and the option checkboxes to
' the grid's PesquisarItem. The start row in miLinhaInicial persists across clicks, so repeated
' clicks can continue a search, and a miss retries once from row zero.
Imports System.Windows.Forms
Imports NorteNix.Util

Namespace Controls.Listas
Public Class prDataGridPesquisa

    Dim moPrLista As prDataGrid
    ''' <summary>
    ''' Start row passed to each search; it is kept between clicks and set back to zero when
    ''' grouping is on or a search misses.
    ''' </summary>
    Dim miLinhaInicial As Integer = 0

#Region " Construtor "

    Public Sub New(ByRef oPrLista As prDataGrid, ByVal oColunas As DataGridViewColumnCollection)

        'Inicializa os componentes do formulário
        InitializeComponent()

        Try
            Dim oValuesColuns As System.Collections.Generic.List(Of DataGridViewColumn)
            Dim oColun As DataGridViewColumn
            moPrLista = oPrLista

            'Limpa o Cbo
            cboColunas.Clear()
            ' The combo shows column captions but yields column Names as its Value, which is what
            ' PesquisarItem receives.
            cboColunas.DisplayMember = "HeaderText"
            cboColunas.ValueMember = "Name"

            'Atualiza o Cbo com as Colunas disponíves na Lista.
            oValuesColuns = New System.Collections.Generic.List(Of DataGridViewColumn)

            'Coloca a propriedade de Todas as Coluanas
            oColun = New DataGridViewColumn
            ' Synthetic first entry; choosing it sends the name "Todas as colunas" as the column
            ' to search.
            oColun.Name = "Todas as colunas"
            oColun.HeaderText = "Todas as colunas"
            oValuesColuns.Add(oColun)

            For Each oColun In oColunas
                oValuesColuns.Add(oColun)
            Next

            cboColunas.AddItem(oValuesColuns.ToArray())
            ' Index 0 is the all-columns entry, so a new dialog searches every column by default.
            cboColunas.SelectedIndex = 0
        Catch ex As Exception
            ' Any setup failure is rethrown with the same message, with the original exception
            ' attached as the inner exception.
            Throw New Exception(ex.Message, ex)
        End Try


    End Sub

#End Region

#Region " Eventos do Controle "

    Private Sub btnLocalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizar.Click
        Try
            If Me.txtTexto.Text.Trim() = "" Then
                MsgBox("Informe uma texto para pesquisar.", MsgBoxStyle.Information)
                Exit Sub
            End If
            If Me.cboColunas.Value = "" Then
                MsgBox("Selecione uma coluna para pesquisar.", MsgBoxStyle.Information)
                Exit Sub
            End If
            ' With grouping on, each click starts from row zero instead of continuing from the
            ' previous position.
            If Me.chkAgrupar.Checked Then miLinhaInicial = 0

            'Realiza a pesquisa...
            If Not moPrLista.PesquisarItem(Me.txtTexto.Text.Trim(), Me.cboColunas.Value, _
                                           Me.chkPalavraInteira.Checked, Me.chkDifMaiusMinus.Checked, _
                                           Me.chkConsiderarAcentuacao.Checked, Me.chkAgrupar.Checked, _
                                           miLinhaInicial) Then
                ' A miss wraps around: the search is retried once from row zero before the
                ' not-found message is shown.
                miLinhaInicial = 0
                If Not moPrLista.PesquisarItem(Me.txtTexto.Text.Trim(), Me.cboColunas.Value, _
                                           Me.chkPalavraInteira.Checked, Me.chkDifMaiusMinus.Checked, _
                                           Me.chkConsiderarAcentuacao.Checked, Me.chkAgrupar.Checked, _
                                           miLinhaInicial) Then
                    MsgBox("Texto não localizado.", MsgBoxStyle.Information)
                    miLinhaInicial = 0
                End If
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub chkAgrupar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAgrupar.CheckedChanged
        Try
            If Me.chkAgrupar.Checked Then
                ' The caption follows the mode, so the same button reads as grouping or as
                ' find-next.
                Me.btnLocalizar.Text = "Agrupar"
            Else
                Me.btnLocalizar.Text = "Localizar Próxima"
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

 End Class
End Namespace
