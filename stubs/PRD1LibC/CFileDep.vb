' Stand-in for PRD1LibC.CFileDep (VB6 library): the window listing the files the program runs
' with. Written from its caller NorteNix MDI/Forms/Sobre.vb (button "Módulos").
Imports System.Runtime.InteropServices

<ProgId("PRD1LibC.CFileDep")>
Public Class CFileDep

    ''' <summary>Shows the assemblies loaded in the program, with version and file.</summary>
    Public Sub CarregaForm()
        Using oFrm As New Form With {.Text = "Módulos", .ClientSize = New Size(640, 360), .StartPosition = FormStartPosition.CenterParent}
            Dim lvw As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True}
            lvw.Columns.Add("Módulo", 160)
            lvw.Columns.Add("Versão", 90)
            lvw.Columns.Add("Arquivo", 370)
            For Each oAssembly As Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies.OrderBy(Function(a) a.GetName.Name)
                Dim sArquivo As String = ""
                If Not oAssembly.IsDynamic Then sArquivo = oAssembly.Location
                lvw.Items.Add(New ListViewItem({oAssembly.GetName.Name, oAssembly.GetName.Version.ToString, sArquivo}))
            Next
            oFrm.Controls.Add(lvw)
            oFrm.ShowDialog()
        End Using
    End Sub

End Class
