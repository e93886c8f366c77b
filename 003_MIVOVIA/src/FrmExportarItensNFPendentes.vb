' Exports pending fiscal-note items from a remote service to a CSV file whose rows are written as
' the service returns them. Radio buttons choose detailed or summary mode, and switching modes
' clears the form. In detailed mode the credenciado combo is also enabled and refilled. Choosing a
' folder proposes a file name for the current mode. OK validates the inputs, stores the full path
' in m_iLocalArquivo and calls GerarArquivo, which writes a header row plus one line per returned
' string.
Imports SELTETOR
Imports System.IO
Imports System.Text
Imports SELTETOR.CCdvGen
Imports NorteNix.Controls.Gerais

Public Class FrmExportarItensNFPendentes
    ''' <summary>
    ''' Full output path, set by the OK handler just before GerarArquivo reads it.
    ''' </summary>
    Private m_iLocalArquivo As String = String.Empty
    ''' <summary>
    ''' Rows from the latest service call; reset to Nothing on every run so rows from an earlier
    ''' export are never reused.
    ''' </summary>
    Private m_Lista As List(Of String)

    ''' <summary>
    ''' Service client created once with the form and shared by every export.
    ''' </summary>
    Dim m_NotaFiscalRN As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))

    Sub New()
        InitializeComponent()
    End Sub
    Private Sub btnLocalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizar.Click
        prValidacao.Clear()
        With fbdLocalArquivo
            .RootFolder = Environment.SpecialFolder.MyComputer
            .ShowNewFolderButton = True
            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                prLocalArquivo.Text = .SelectedPath
                ' The proposed name follows the mode selected when browsing; a later mode change
                ' clears it through LimparDados.
                If rbResumido.Checked Then
                    prNomeArquivo.Text = "GID_DESMANCHES_PENDENTES_RESUMIDO"
                Else
                    prNomeArquivo.Text = "GID_DESMANCHES_PENDENTES_DETALHADO"
                End If
            End If
        End With
    End Sub
    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        ' Checks run in order, and only the first failing control gets an error marker.
        If rbDetalhado.Checked AndAlso String.IsNullOrEmpty(cbCredenciado.Text.Trim) Then
            prValidacao.SetError(cbCredenciado, "Informe o Credenciado.")
            Exit Sub
        End If
        If prLocalArquivo.Text = String.Empty Then
            prValidacao.SetError(prLocalArquivo, "Informe o Local do Arquivo.")
            Exit Sub
        End If
        If Not Directory.Exists(prLocalArquivo.Text) Then
            prValidacao.SetError(prLocalArquivo, "Local do Arquivo Inválido.")
            Exit Sub
        End If
        If prNomeArquivo.Text = String.Empty Then
            prValidacao.SetError(prNomeArquivo, "Informe o Nome do Arquivo.")
            Exit Sub
        End If
        ' Example: folder C:\Temp and name X give C:\Temp\X.CSV; the extension is always appended,
        ' so a typed name X.csv becomes X.csv.CSV.
        m_iLocalArquivo = prLocalArquivo.Text + "\" + prNomeArquivo.Text + ".CSV"
        GerarArquivo()
    End Sub
    Private Sub GerarArquivo()
        Try
            Dim output As New StringBuilder

            If rbDetalhado.Checked Then
                Dim lista() As String = Nothing
                m_Lista = Nothing
                lista = m_NotaFiscalRN.listaPlacaControladoPendente(cbCredenciado.Text)
                If (lista IsNot Nothing) Then
                    m_Lista = lista.ToList
                    output.Append("[CREDENCIADO];")
                    output.Append("[PLACA];")
                    output.Append("[NUMERO];")
                    output.Append("[SERIE];")
                    output.Append("[CODIGO];")
                    output.Append("[DATA INCLUSAO];")
                    output.Append("[DIAS EM ATRASO];")
                    output.Append("[ITENS CADASTRADOS]")
                    output.AppendLine()
                End If
            Else
                ' A Nothing result from the service leaves m_Lista as Nothing, so the no-data
                ' notice below is shown.
                Dim resumo() As String = m_NotaFiscalRN.listaCredenciadoControladoPendente(cbCredenciado.Text)
                m_Lista = Nothing
                If (resumo IsNot Nothing) Then m_Lista = resumo.ToList
                output.Append("[CREDENCIADO];")
                output.Append("[ITENS EM ATRASO];")
                output.AppendLine()
            End If
            ' A header alone is never saved: with no rows the notice is shown and the method
            ' returns before the file is opened.
            If (m_Lista IsNot Nothing AndAlso m_Lista.Count > 0) Then
                For Each item As String In m_Lista
                    ' Each string becomes one line as is, with no added separators or quoting.
                    output.Append(item)
                    output.AppendLine()
                Next
            Else
                Aviso("Não existem dados para gerar o arquivo!", Me.Text, MsgBoxStyle.OkOnly)
                Return
            End If

            ' False overwrites any existing file; text uses the system default encoding.
            Using sr As New StreamWriter(m_iLocalArquivo, False, System.Text.Encoding.Default)
                sr.Write(output.ToString())
            End Using
            CCdvGen.Aviso("Arquivo gerado com sucesso!", Me.Text, MsgBoxStyle.OkOnly)
        Catch ex As Exception
            ' Service and file errors alike are rethrown as a new exception carrying only the
            ' original message.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler, so a switch raises it twice with the same end state.
    ''' </summary>
    Private Sub rbCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDetalhado.CheckedChanged, rbResumido.CheckedChanged
        cbCredenciado.Enabled = False
        LimparDados()
        If rbDetalhado.Checked Then
            cbCredenciado.Enabled = True
            ' Refills the combo with active credenciados each time detailed mode is chosen.
            montaComboCredenciado(cbCredenciado, True, SELTETOR.tpSituacao.Ativo)
        End If
    End Sub
    Private Sub LimparDados()
        prLocalArquivo.Text = ""
        prNomeArquivo.Text = ""
        cbCredenciado.Text = ""
    End Sub
End Class
