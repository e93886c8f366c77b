''' <summary>
''' Shows a list of AvisoED records in a grid through a binding source, with all setup done in the
''' constructor, and the close button dismisses the form.
''' </summary>
Public Class FrmAvisos

    Dim mBindingSource As BindingSource = New BindingSource()

    Public Sub New(ByVal listaAvisos As List(Of AvisoED))
        ' Esta chamada é requerida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada a InitializeComponent().
        Me.Cursor = Cursors.WaitCursor

        ' The grid's columns must already be defined on the form, because they are not generated
        ' from AvisoED properties.
        Me.dtgAvisos.AutoGenerateColumns = False

        mBindingSource.DataSource = New List(Of AvisoED)()

        Me.dtgAvisos.DataSource = mBindingSource

        If (Not listaAvisos Is Nothing) Then
            ' The grid is bound to a copy of the caller's list, so adding or removing items in the
            ' original list later does not change the grid.
            mBindingSource.DataSource = New List(Of AvisoED)(listaAvisos)
            Me.dtgAvisos.Refresh()
        End If
        ' The first column is widened by 18 pixels when there is no list or it has fewer than 8
        ' items; for example, 5 notices give a wider column, while 8 or more leave the width
        ' unchanged.
        If listaAvisos Is Nothing OrElse listaAvisos.Count < 8 Then
            With Me.dtgAvisos.Columns(0)
                .Width += 18
            End With
        End If

        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click

        Me.Close()

    End Sub

    Private Sub btnDetalhes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetalhes.Click

    End Sub

    Private Sub dtgAvisos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgAvisos.CellContentDoubleClick

    End Sub

End Class
