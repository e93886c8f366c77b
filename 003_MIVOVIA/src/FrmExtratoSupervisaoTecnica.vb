' Exports a technical supervision statement for one selected credenciado to a text file. The
' constructor fills the credenciado combo, and the locate button picks a folder and proposes a
' timestamped file name. OK validates the inputs and stops at the first failure. It then stores
' the full path in m_iLocalArquivo, which GerarArquivo reads before calling the web service and
' writing each returned line to that file.
Option Explicit On

Public Class FrmExtratoSupervisaoTecnica

#Region "Variaveis"

    Private m_iLocalArquivo As String = String.Empty
    ''' <summary>
    ''' The SOAP client is created once per form, when its fields initialize, and reused for every
    ''' export.
    ''' </summary>
    Private m_PessoaRN As SELTETOR.CdvPessoaSoapWS.PessoaSoapClient = CType(SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvPessoaSoapWS.PessoaSoapClient)), SELTETOR.CdvPessoaSoapWS.PessoaSoapClient)
    Private m_relatorio As SELTETOR.CdvPessoaSoapWS.extratoSupervisaoTecnicaVO

#End Region

#Region "Metodos"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call SELTETOR.CCdvGen.montaComboCredenciado(cbCredenciado, False, SELTETOR.tpSituacao._Vigente)

    End Sub

#End Region

#Region "Eventos"

    Private Sub btnLocalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizar.Click
        prValidacao.Clear()
        fbdLocalArquivo.RootFolder = Environment.SpecialFolder.MyComputer
        fbdLocalArquivo.ShowNewFolderButton = True

        If fbdLocalArquivo.ShowDialog() = Windows.Forms.DialogResult.OK Then
            prLocalArquivo.Text = fbdLocalArquivo.SelectedPath
            ' Each date and time part is left-padded to two digits, so a day of 3 and an hour of 9
            ' become "03" and "09"; the year is appended unpadded.
            prNomeArquivo.Text = "GID_DESMANCHES_EXTRATO_ST_" + Now.Date.Day.ToString.PadLeft(2, "0"c) + "_" + Now.Date.Month.ToString.PadLeft(2, "0"c) _
                                                + "_" + CStr(Now.Date.Year) + "_" + Now.Hour.ToString.PadLeft(2, "0"c) + "_" + Now.Minute.ToString.PadLeft(2, "0"c) + "_" + Now.Second.ToString.PadLeft(2, "0"c)
        End If
    End Sub

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        ' Clears earlier error marks so that only the current failure is shown.
        prValidacao.Clear()

        If String.IsNullOrEmpty(cbCredenciado.Text.Trim) Then
            prValidacao.SetError(cbCredenciado, "Informe o Credenciado.")
            Exit Sub
        End If
        If cbCredenciado.SelectedItem Is Nothing Then
            prValidacao.SetError(cbCredenciado, "Credenciado inválido.")
            Exit Sub
        End If
        If prLocalArquivo.Text = String.Empty Then
            prValidacao.SetError(prLocalArquivo, "Informe o Local do Arquivo.")
            Exit Sub
        End If
        If IO.Directory.Exists(prLocalArquivo.Text) = False Then
            prValidacao.SetError(prLocalArquivo, "Local do Arquivo Inválido.")
            Exit Sub
        End If
        If prNomeArquivo.Text = String.Empty Then
            prValidacao.SetError(prNomeArquivo, "Informe o Nome do Arquivo.")
            Exit Sub
        End If

        If String.IsNullOrEmpty(dthSupervisao.Text) Then
            prValidacao.SetError(dthSupervisao, "Informe o início do período.")
            Exit Sub
        End If

        ' Adds the .TXT extension itself, so the name field should not include it.
        m_iLocalArquivo = prLocalArquivo.Text + "\" + prNomeArquivo.Text + ".TXT"

        GerarArquivo()
    End Sub

    Private Sub GerarArquivo()
        Try
            Dim _extratoPesqVO As New SELTETOR.CdvPessoaSoapWS.extratoSupervisaoTecnicaPesqVO
            _extratoPesqVO.codCredenciado = cbCredenciado.Text
            ' Sends the masked date text when one is set, otherwise today's short date string.
            If Not String.IsNullOrEmpty(dthSupervisao.Text) Then
                _extratoPesqVO.dataSupervisao = dthSupervisao.TextMask
            Else
                _extratoPesqVO.dataSupervisao = Now.ToShortDateString
            End If

            Dim str As New System.Text.StringBuilder

            m_relatorio = m_PessoaRN.geraExtratoSupervisaoTecnica(_extratoPesqVO)

            ' A missing or empty result still produces a file, just with no content.
            If m_relatorio IsNot Nothing AndAlso m_relatorio.relatorio.Length > 0 Then
                For Each item As String In m_relatorio.relatorio
                    str.Append(item)
                    str.AppendLine()
                Next
            End If

            ' Passing False overwrites any existing file, and the text is encoded with the system
            ' default code page.
            Using extrato As New IO.StreamWriter(m_iLocalArquivo, False, System.Text.Encoding.Default)
                extrato.Write(str.ToString)
            End Using

            SELTETOR.CCdvGen.Aviso("Arquivo gerado com sucesso!", Text, MsgBoxStyle.OkOnly)
        Catch ex As Exception
            ' Any failure is rethrown as a plain Exception that carries only the original message.
            Throw New Exception(ex.Message)
        End Try
    End Sub

#End Region

End Class
