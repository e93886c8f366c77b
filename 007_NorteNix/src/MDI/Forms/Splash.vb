' Splash window that takes its image and texts from the given MDI form, then shows progress
' messages through SetaMensagem.
Namespace MDI.Forms
Friend NotInheritable Class Splash

    Public Overloads Sub Show(ByVal objMDI As BaseMDI)
        MainLayoutPanel.BackgroundImage = objMDI.PictureSplash.Image
        lblTitulo_0.Text = objMDI.objPRP.AppTitle
        lblTituloDescricao.Text = objMDI.objPRP.Modulo.FileDescription
        lblVersao.Text = "Versão " & objMDI.objPRP.AppVersion
        lblCopyright.Text = "Copyright© " & Year(Today).ToString & " TELTALIX. Todos os direitos reservados."
        lblMensagem.Text = "Carregando aplicação..."
        Me.Show()
        ' Refresh repaints immediately, so the texts appear even while the caller keeps the UI
        ' thread busy.
        Me.Refresh()
    End Sub

    Public Sub SetaMensagem(ByVal sMensagem As String)
        lblMensagem.Text = sMensagem
        lblMensagem.Refresh()
    End Sub
End Class
End Namespace
