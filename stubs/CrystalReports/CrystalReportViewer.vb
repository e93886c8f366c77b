' Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer (Crystal Reports viewer control),
' used by PRACDVRPT Modulo.PreviewRPT (ReportSource, Refresh). It shows the report's parameters in
' a list and each table of its DataSet in a grid, one tab per table.
Imports System.Data
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly mParametros As New ListView
        Private ReadOnly mTabelas As New TabControl
        Private mReportSource As Object

        Public Sub New()
            mParametros.View = View.Details
            mParametros.FullRowSelect = True
            mParametros.HeaderStyle = ColumnHeaderStyle.Nonclickable
            mParametros.Columns.Add("Parâmetro", 160)
            mParametros.Columns.Add("Valor", 400)
            mParametros.Dock = DockStyle.Top
            mParametros.Height = 90
            mTabelas.Dock = DockStyle.Fill
            Controls.Add(mTabelas)
            Controls.Add(mParametros)
        End Sub

        ''' <summary>The report (a ReportDocument) to show.</summary>
        Public Property ReportSource() As Object
            Get
                Return mReportSource
            End Get
            Set(ByVal value As Object)
                mReportSource = value
                Mostrar()
            End Set
        End Property

        ''' <summary>Shows the report's current data and parameters again.</summary>
        Public Overrides Sub Refresh()
            Mostrar()
            MyBase.Refresh()
        End Sub

        Private Sub Mostrar()
            mParametros.Items.Clear()
            mTabelas.TabPages.Clear()
            Dim rpt As ReportDocument = TryCast(mReportSource, ReportDocument)
            If rpt Is Nothing Then Return
            For Each p As ParameterFieldDefinition In rpt.DataDefinition.ParameterFields
                mParametros.Items.Add(New ListViewItem(New String() {p.Name, Convert.ToString(p.CurrentValue)}))
            Next
            If rpt.Dados Is Nothing Then Return
            For Each tabela As DataTable In rpt.Dados.Tables
                Dim grade As New DataGridView
                grade.Dock = DockStyle.Fill
                grade.ReadOnly = True
                grade.AllowUserToAddRows = False
                grade.AllowUserToDeleteRows = False
                grade.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
                ' Columns made here, so that a Byte() column (an image, e.g. a barcode) shows as one.
                grade.AutoGenerateColumns = False
                For Each coluna As DataColumn In tabela.Columns
                    Dim col As DataGridViewColumn
                    If coluna.DataType Is GetType(Byte()) Then
                        col = New DataGridViewImageColumn() With {.ImageLayout = DataGridViewImageCellLayout.Zoom}
                        grade.RowTemplate.Height = 80
                    Else
                        col = New DataGridViewTextBoxColumn()
                    End If
                    col.DataPropertyName = coluna.ColumnName
                    col.HeaderText = coluna.ColumnName
                    grade.Columns.Add(col)
                Next
                ' An empty image cell (DBNull: the blank lead-in labels of a sheet) shows blank.
                AddHandler grade.CellFormatting, Sub(s, e)
                                                     If TypeOf e.Value Is DBNull AndAlso TypeOf grade.Columns(e.ColumnIndex) Is DataGridViewImageColumn Then
                                                         e.Value = Nothing
                                                         e.FormattingApplied = True
                                                     End If
                                                 End Sub
                grade.DataSource = tabela
                Dim aba As New TabPage(tabela.TableName & " (" & tabela.Rows.Count & ")")
                aba.Controls.Add(grade)
                mTabelas.TabPages.Add(aba)
            Next
        End Sub

    End Class

End Namespace
