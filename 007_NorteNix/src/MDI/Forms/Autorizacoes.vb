' Builds an indented text report of the permission entries of a form and its nested controls, then
' shows it in a text box. InfoPermissoes walks the control tree recursively and adds two spaces of
' indent per container level. The constructor then removes the first line's indent from all lines.
Namespace MDI.Forms
Friend Class Autorizacoes
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal frmOrigem As Object)
        Me.New()
        Dim sAutorizacoes As String = InfoPermissoes(CType(frmOrigem, ScrollableControl), "")

        If sAutorizacoes <> "" Then
            Dim sPadding As String
            Dim sFormatado As String = sAutorizacoes
            Dim sLinhas() As String = sFormatado.Split(CChar(vbCrLf))
            ' The first line's leading spaces are taken as the common indent; it is nonzero when
            ' the root adds no entry and the first text comes from a nested container.
            Dim iEspacosIniciais As Int16 = CShort(sLinhas(0).Length - (sLinhas(0).TrimStart).Length)
            If iEspacosIniciais > 0 Then
                sPadding = Space(CInt(iEspacosIniciais))
                ' Example: with two leading spaces, "  A\r\n    B" becomes "A\r\n  B".
                sAutorizacoes = sAutorizacoes.Substring(iEspacosIniciais).Replace(vbCrLf & sPadding, vbCrLf)
            End If
        End If

        txtControleAcesso.Text = sAutorizacoes
        ' Puts the caret at the top so the box opens at the first line.
        txtControleAcesso.SelectionStart = 0
        Me.Text = "Autorizações: " & frmOrigem.Text
    End Sub

    Private Shared Function InfoPermissoes(ByVal objContainer As ScrollableControl, ByVal sNivel As String) As String
        Try
            Dim sAutorizacoes As String = ""
            ' A container's own entry comes first and pushes its children two spaces deeper.
            If TypeOf objContainer Is Controls.IprControleComPermissao Then
                Dim sInfo As String = CType(objContainer, Controls.IprControleComPermissao).InfoPermissao
                If sInfo <> "" Then
                    sAutorizacoes += sNivel & sInfo.Replace(vbCrLf, vbCrLf & sNivel) & vbCrLf
                    sNivel += "  "
                End If
            End If

            Dim oAjuda As Controls.Gerais.prOkCancelarAjuda = Nothing
            For Each oControle As Object In objContainer.Controls
                If TypeOf oControle Is Controls.Gerais.prOkCancelarAjuda Then
                    oAjuda = CType(oControle, Controls.Gerais.prOkCancelarAjuda)
                    ' Only the first helper in the container is used, and it is reset before any
                    ' per-control query below.
                    oAjuda.ZeraAjudaPermissoes()
                    Exit For
                End If
            Next

            For Each oControle As Object In objContainer.Controls
                Dim sInfoAjuda As String = ""
                If Not oAjuda Is Nothing Then
                    sInfoAjuda = oAjuda.InfoPermissao(CType(oControle, Control))
                    If sInfoAjuda <> "" Then
                        ' Every line of a multi-line entry gets the indent: with sNivel at two
                        ' spaces, "A\r\nB" is added as "  A\r\n  B\r\n".
                        sAutorizacoes += sNivel & sInfoAjuda.Replace(vbCrLf, vbCrLf & sNivel) & vbCrLf
                    End If
                End If

                If TypeOf oControle Is Controls.Gerais.prOkCancelarAjuda Then
                ElseIf TypeOf oControle Is TabControl Then
                    Dim oTab As TabControl = CType(oControle, TabControl)
                    For Each oTabPage As TabPage In oTab.TabPages
                        Dim sInfoTab As String = ""
                        If Not oAjuda Is Nothing Then sInfoTab = oAjuda.InfoPermissao(oTabPage)
                        If sInfoTab = "" Then
                            sInfoTab = "Guia " & oTabPage.Text
                        End If
                        sAutorizacoes += sNivel & sInfoTab.TrimEnd(ControlChars.Cr, ControlChars.Lf).Replace(vbCrLf, vbCrLf & sNivel) & vbCrLf & InfoPermissoes(oTabPage, sNivel & "  ")
                    Next
                ElseIf TypeOf oControle Is ScrollableControl Then
                    ' A nested container adds its own entry first, then its children one level
                    ' deeper.
                    sAutorizacoes += InfoPermissoes(CType(oControle, ScrollableControl), sNivel & "  ")
                Else
                    Dim sInfo As String = ""
                    If TypeOf oControle Is Controls.IprControleComPermissao Then
                        sInfo = oControle.InfoPermissao
                    End If
                    If sInfo <> "" Then
                        sAutorizacoes += sNivel & sInfo.Replace(vbCrLf, vbCrLf & sNivel) & vbCrLf
                    End If
                End If
            Next

            If Not oAjuda Is Nothing Then
                ' The helper's overall entry closes the block, with no trailing line break.
                Dim sInfoAjuda As String = oAjuda.InfoPermissao()
                If sInfoAjuda <> "" Then
                    sAutorizacoes += sNivel & sInfoAjuda.Replace(vbCrLf, vbCrLf & sNivel)
                End If
            End If

            Return sAutorizacoes
        Catch ex As Exception
            ' Any failure becomes a plain Exception with the same message and the original as
            ' InnerException, at every recursion level.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

End Class
End Namespace
