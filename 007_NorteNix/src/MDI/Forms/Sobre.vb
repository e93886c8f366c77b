' Builds an "about" window from the MDI host's properties: the system title fitted to its label,
' the description, the version, MTM version and license details when MTM is used, memory figures,
' and the host icon. The constructor fills everything and wraps any failure in a new exception.
' The buttons open a requirements dialog or a late-bound module list, and closing the form drops
' the host reference.
Option Strict Off
Option Explicit On
Namespace MDI.Forms
Friend NotInheritable Class Sobre
	Inherits System.Windows.Forms.Form

	Private moMDI As BaseMDI

    Public Sub New(ByVal oMDI As BaseMDI)
        MyBase.new()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            moMDI = oMDI
            Me.Text = "Sobre " & oMDI.objPRP.TituloMDI
            Using oGraf As System.Drawing.Graphics = Me.lblNomeSistema.CreateGraphics
                Dim oFonteOriginal As Font = Me.lblNomeSistema.Font
                ' Shrinks the label font one point at a time until the measured title fits the
                ' label width. If the title never fits, the size reaches zero, the Font
                ' constructor throws, and the Catch below wraps that error.
                Do While oGraf.MeasureString(oMDI.objPRP.AppTitle, Me.lblNomeSistema.Font).Width > Me.lblNomeSistema.Width
                    Dim oFonteAnterior As Font = Me.lblNomeSistema.Font
                    Me.lblNomeSistema.Font = New Font(Me.lblNomeSistema.Font.FontFamily.Name, Me.lblNomeSistema.Font.Size - 1)
                    ' Disposes each intermediate font but not the label's original one.
                    If oFonteAnterior IsNot oFonteOriginal Then oFonteAnterior.Dispose()
                Loop
            End Using

            Me.lblNomeSistema.Text = oMDI.objPRP.AppTitle
            Me.lblDescricaoSistema.Text = oMDI.objPRP.Modulo.FileDescription
            Me.lblVersaoSistema.Text = "Versão " & oMDI.objPRP.AppVersion

            If oMDI.objPRP.UsarMTM Then
                Me.lblVersaoMTM.Text = "Versão GIDMTM " & oMDI.objSysCOM.MtmVersao
                Me.cmdVersoes.Visible = True
                ' The versions button is shown whenever MTM is used, but it is enabled only when
                ' the host reports a logged-in session.
                Me.cmdVersoes.Enabled = oMDI.Logado()
                Me.lblLicenca.Text = oMDI.objSysCOM.ClienteMTM
            Else
                'Aplicação Offline
                Me.lblVersaoMTM.Text = "Aplicação Offline - não utilizando GIDMTM"
                Me.cmdVersoes.Visible = False
                Me.lblLicenca.Text = ""
            End If

            Me.lblCopyright.Text = "Copyright © 1997 - " & Year(Today) & ", TELTALIX"

            'Memória
            Dim memInfo As New Microsoft.VisualBasic.Devices.ComputerInfo
            ' Adds free physical and free virtual memory in bytes.
            Dim memoriaDisponivel As Long = memInfo.AvailablePhysicalMemory + memInfo.AvailableVirtualMemory

            ' Converts bytes to megabytes by integer division, e.g. 3221225472 \ 1024 \ 1024 =
            ' 3072.
            lblMemInicial.Text = "Memória Disponível na abertura do sistema: " & CLng(Util.FunGen.getMemoriaInicial) \ 1024 \ 1024 & " MB"
            lblMemAtual.Text = "Memória Disponível neste momento: " & memoriaDisponivel \ 1024 \ 1024 & " MB"
            ' Reuses the variable to hold the startup figure minus the current one, which is
            ' positive when free memory has dropped.
            memoriaDisponivel = CLng(Util.FunGen.getMemoriaInicial - memoriaDisponivel)
            lblMemUso.Text = "Memória alocada desde a abertura do sistema: " & memoriaDisponivel \ 1024 \ 1024 & " MB"

            imgIcon.Image = oMDI.Icon.ToBitmap
        Catch exc As Exception
            Throw New Exception("Erro na abertura da janela Sobre", exc)
        End Try
    End Sub
    
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub

    Private Sub cmdConfiguracao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfiguracao.Click
        Try
            ' Using disposes the dialog once its modal display returns.
            Using ofrm As New Requisitos
                ofrm.ShowDialog()
            End Using
        Catch ex As Exception
            Call Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cmdVersoes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVersoes.Click
        Try
        Catch ex As Exception
            Call Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cmdModulos_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdModulos.Click
        Try
            Dim losel As Object
            ' Late-bound creation by ProgID, which depends on Option Strict Off. Failures go to
            ' TrataErro.
            losel = CreateObject("PRD1LibC.CFileDep")
            losel.CarregaForm()
            losel = Nothing
        Catch ex As Exception
            Call Util.FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub frmSobre_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Releases the host reference held since construction.
        moMDI = Nothing
    End Sub
End Class
End Namespace
