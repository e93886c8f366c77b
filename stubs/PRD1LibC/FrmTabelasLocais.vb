' Stand-in for PRD1LibC (VB6 library): the window of the session's local database (GDD), opened by
' CInterface.CarregaManutencaoMDB (the tables and, for the table picked, its rows) and by
' CInterface.CarregaJanelaAtualizacaoTabelas (the tables, read again from their file by Atualizar).
Friend Class FrmTabelasLocais
    Inherits Form

    Private ReadOnly moGDD As GDD
    Private ReadOnly lblBanco As New Label With {.Name = "lblBanco", .Dock = DockStyle.Top, .Height = 36, .Padding = New Padding(6)}
    Private ReadOnly lvwTabelas As New ListView With {.Name = "lvwTabelas", .Dock = DockStyle.Left, .Width = 260, .View = View.Details,
                                                       .FullRowSelect = True, .MultiSelect = False, .HideSelection = False}
    Private ReadOnly grdRegistros As New DataGridView With {.Name = "grdRegistros", .Dock = DockStyle.Fill, .ReadOnly = True,
                                                             .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}

    Friend Sub New(ByVal oGDD As GDD, ByVal bAtualizacao As Boolean)
        moGDD = oGDD
        Text = IIf(bAtualizacao, "Atualização de Tabelas", "Bancos de Dados")
        ClientSize = New Size(IIf(bAtualizacao, 300, 760), 400)
        StartPosition = FormStartPosition.CenterParent
        MinimizeBox = False
        ShowInTaskbar = False
        lvwTabelas.Columns.Add("Tabela", 160)
        lvwTabelas.Columns.Add("Registros", 80, HorizontalAlignment.Right)
        If bAtualizacao Then
            lvwTabelas.Dock = DockStyle.Fill
            Dim btnAtualizar As New Button With {.Name = "btnAtualizar", .Text = "Atualizar", .Dock = DockStyle.Bottom}
            AddHandler btnAtualizar.Click, Sub()
                                               moGDD.LeTabelas()
                                               MostraTabelas()
                                               lblBanco.Text &= vbCrLf & "Tabelas atualizadas em " & Format(Now, "dd/MM/yyyy HH:mm:ss")
                                           End Sub
            Controls.AddRange(New Control() {lvwTabelas, btnAtualizar, lblBanco})
        Else
            AddHandler lvwTabelas.SelectedIndexChanged, Sub()
                                                            If lvwTabelas.SelectedItems.Count = 1 Then grdRegistros.DataSource = moGDD.Tabelas.Tables(lvwTabelas.SelectedItems(0).Text)
                                                        End Sub
            Controls.AddRange(New Control() {grdRegistros, lvwTabelas, lblBanco})
        End If
        MostraTabelas()
    End Sub

    Private Sub MostraTabelas()
        grdRegistros.DataSource = Nothing
        lvwTabelas.Items.Clear()
        For Each oTabela As DataTable In moGDD.Tabelas.Tables
            lvwTabelas.Items.Add(New ListViewItem({oTabela.TableName, CStr(oTabela.Rows.Count)}))
        Next
        lblBanco.Text = "Banco de dados: " & IO.Path.GetFullPath(BancoGDD.Arquivo) & " (" & moGDD.Tabelas.Tables.Count & " tabelas)"
    End Sub

End Class
