' Searches a web service for a brand and model validation report over a date range and an optional
' registration number, shows the rows in a grid and exports them to a semicolon-separated file.
' The grid's events drive the form: the search button runs Localizar on a fresh list, the more
' button runs it keeping rows, the clear button resets fields and criteria, and the export menu
' item writes the file. One shared builder holds the criteria text of the last search; it is shown
' in the grid's criteria bar and reused as the header of the exported file.
Imports System.IO
Imports SELTETOR.CCdvGen
Imports SELTETOR.CdvMarcaModeloRenavamSoapWS
Imports NorteNix.Util
Imports NorteNix.Controls.Listas
Imports NorteNix.Controls.Wizards
Imports NorteNix.Controls.Gerais
Imports NorteNix.MDI.GDD.Sistema
Imports System.Globalization
Imports System.Linq
Imports System.Text

Public Class FrmValidacaoMarcaModelo

#Region " Variavéis Privadas do Forms "

    ''' <summary>
    ''' Web service client created once in the constructor and reused by every search.
    ''' </summary>
    Private mMarcaModeloRenavamRN As MarcaModeloRenavamSoapClient
    ''' <summary>
    ''' Paging window set to size 50 and start 0; the start advances by the size after each search
    ''' that returns rows.
    ''' </summary>
    Private mPropLista As propLista
    Private mPermEditar As NorteNix.Servidor.Permissoes.Permissao
    ''' <summary>
    ''' Criteria text of the last search: rebuilt by Localizar, replaced by the placeholder on
    ''' clear, and copied to the top of the export.
    ''' </summary>
    Private sbCriterio As New StringBuilder

#End Region

#Region "Rotinas"


    ''' <summary>
    ''' Wires the grid to the data access helper and builds the service client; any failure here is
    ''' reported through TrataErro.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try

            dtgMarcaModeloRenavam.SetTrataBD(goTrataBD())
            mMarcaModeloRenavamRN = CreateWS(GetType(MarcaModeloRenavamSoapClient))
            mPropLista = New propLista
            mPropLista.tamanho = 50
            mPropLista.inicio = 0

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Runs one search. bMais False starts a new list by clearing the grid; True keeps existing
    ''' rows and suppresses the no-records warning. Any exception, such as an unparseable date or
    ''' registration number, ends in TrataErro.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)

        Try

            If bMais = False Then
                If dtgMarcaModeloRenavam.ContaItens() > 0 Then
                    dtgMarcaModeloRenavam.ListClear()
                End If
            End If

            ' Criteria are rebuilt on each call, so the bar and a later export describe only this
            ' search.
            sbCriterio.Remove(0, sbCriterio.Length)

            ' Export stays off unless this search returns rows.
            dtgMarcaModeloRenavam.getItemMenu("mnuPRLObjExportar").Enabled = False

            If String.IsNullOrEmpty(txtDtInicio.Text) Then
                txtDtInicio.Text = Now
            End If

            ' The text must be exactly two-digit day, two-digit month and four-digit year with no
            ' separators, e.g. 05032024 for 5 March 2024; anything else throws FormatException,
            ' caught below.
            Dim dataInicio As Date = DateTime.ParseExact(txtDtInicio.Text, "ddMMyyyy", DateTimeFormatInfo.InvariantInfo)
            sbCriterio.Append("Data Início: " + dataInicio.ToString("dd/MM/yyyy"))
            sbCriterio.AppendLine()
            If String.IsNullOrEmpty(txtDtFim.Text) Then
                txtDtFim.Text = Now
            End If
            Dim dataFim As Date = DateTime.ParseExact(txtDtFim.Text, "ddMMyyyy", DateTimeFormatInfo.InvariantInfo)
            sbCriterio.Append("Data Fim: " + dataFim.ToString("dd/MM/yyyy"))
            sbCriterio.AppendLine()
            If Not String.IsNullOrEmpty(txtMatricula.Text) Then
                sbCriterio.Append("Matrícula: " + txtMatricula.Text)
                sbCriterio.AppendLine()
            End If
            ' The bar is updated before the range check, so it shows the dates even when the
            ' search is refused.
            dtgMarcaModeloRenavam.BarraCriteriosInfoMsg = sbCriterio.ToString()


            ' Up to 365 days is accepted: 01012023 to 01012024 is 365 days and passes, while
            ' 01012024 to 01012025 spans a leap year, gives 366 and is refused. The throw inside
            ' its own Try routes the message through TrataErro, then the method leaves without
            ' calling the service.
            If dataFim.Subtract(dataInicio).TotalDays > 365 Then
                Try
                    Throw New ArgumentException("Informe Data Início e Data Fim com até 365 dias entre elas.")
                Catch ex As Exception
                    TrataErro(ex)
                End Try
                Exit Sub
            End If

            Dim aMarcaModeloRenavam As marcaModeloRenavamVO() = Nothing

            Dim rPesquisaMarcaModeloRenavamVO As New pesquisaMarcaModeloRenavamVO()
            rPesquisaMarcaModeloRenavamVO.dataPeriodoIni = dataInicio
            rPesquisaMarcaModeloRenavamVO.dataPeriodoIniSpecified = True
            rPesquisaMarcaModeloRenavamVO.dataPeriodoFim = dataFim
            rPesquisaMarcaModeloRenavamVO.dataPeriodoFimSpecified = True

            If Not String.IsNullOrEmpty(txtMatricula.Text) Then
                ' CLng throws on non-numeric text; the outer Catch reports it.
                rPesquisaMarcaModeloRenavamVO.matricula = CLng(txtMatricula.Text)
                rPesquisaMarcaModeloRenavamVO.matriculaSpecified = True
            End If

            aMarcaModeloRenavam = mMarcaModeloRenavamRN.geraRelatorioValidacao(rPesquisaMarcaModeloRenavamVO)

            ' A Nothing result and an empty array are both treated as no records.
            If (Not aMarcaModeloRenavam Is Nothing) AndAlso (aMarcaModeloRenavam.Length > 0) Then

                dtgMarcaModeloRenavam.AddElemento(aMarcaModeloRenavam)
                dtgMarcaModeloRenavam.AjustaTamanhoColunas()
                ' Start goes from 0 to 50, then 100, one page size per search that returns rows.
                mPropLista.inicio += mPropLista.tamanho
                dtgMarcaModeloRenavam.getItemMenu("mnuPRLObjExportar").Enabled = True
                ' The request carries no offset or page size, so the report comes back whole and
                ' the "Mais" footer button, which would only fetch the same rows again, stays
                ' disabled.
                dtgMarcaModeloRenavam.BotaoRodapeEnabled = False
            Else
                ' A more request that finds nothing stays silent, since the earlier rows are still
                ' on screen.
                If bMais = False Then
                    Aviso("Nenhum registro encontrado.", "Pesquisar Marca", MsgBoxStyle.OkOnly)
                End If
                dtgMarcaModeloRenavam.BotaoRodapeEnabled = False
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub dtgMarcaModeloRenavam_ItemMenuClicado(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgMarcaModeloRenavam.ItemMenuClicado

        Try

            ' Only the export item is acted on; other tools fall through with no action.
            ' Exceptions from Exportar, such as a failed file write, are caught here.
            Select Case e.sToolName
                Case "mnuPRLObjExportar"
                    Exportar()
                Case Else
            End Select

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the criteria text, a blank line, a header row and one line per grid item, fields
    ''' joined by semicolons, to a file the user picks; cancelling the dialog writes nothing.
    ''' </summary>
    Private Sub Exportar()

        Dim sfd As New SaveFileDialog()
        With sfd
            .Filter = "CSV|*.csv|TXT|*.txt"
            ' Default name carries the current day and time, e.g.
            ' validacaoMarcaModelo_05032024_143000.
            .FileName = "validacaoMarcaModelo_" + DateTime.Now.ToString("ddMMyyyy_HHmmss")
            .DefaultExt = ".csv"
            .RestoreDirectory = True
        End With

        If sfd.ShowDialog() = DialogResult.OK Then
            Using writer As New StreamWriter(sfd.FileName)

                Dim sb As New StringBuilder
                Dim separador As String = ";"

                sb.AppendLine(sbCriterio.ToString())
                sb.AppendLine()

                Dim contador As Integer = 1
                Dim qtdColuna As Integer = dtgMarcaModeloRenavam.Colunas.ToList().Count()

                ' The separator goes only between names: with three columns A, B and C the header
                ' is A;B;C with no trailing semicolon.
                For Each coluna As ColunaED In dtgMarcaModeloRenavam.Colunas.ToList()
                    sb.Append(coluna.HeaderText)

                    If contador < qtdColuna Then
                        sb.Append(separador)
                    End If
                    contador += 1
                Next

                sb.AppendLine()

                ' Items are typed Object, so these member calls are resolved at run time. The
                ' fourteen fields are written in this fixed order whatever the grid's columns are,
                ' so the header lines up only while the columns follow the same order.
                For Each model As Object In dtgMarcaModeloRenavam.ItemED
                    sb.Append(model.codMarcaRenavam())
                    sb.Append(separador)
                    sb.Append(model.nomeMarcaRenavam())
                    sb.Append(separador)
                    sb.Append(model.tipoVeiculoRenavam())
                    sb.Append(separador)
                    sb.Append(model.nroMarca())
                    sb.Append(separador)
                    sb.Append(model.nomeMarca())
                    sb.Append(separador)
                    sb.Append(model.nroModelo())
                    sb.Append(separador)
                    sb.Append(model.nomeModelo())
                    sb.Append(separador)
                    sb.Append(model.tipoVeiculo())
                    sb.Append(separador)
                    sb.Append(model.nroModeloGenerico())
                    sb.Append(separador)
                    sb.Append(model.nomeModeloGenerico())
                    sb.Append(separador)
                    sb.Append(model.nroAgrupadorSite())
                    sb.Append(separador)
                    sb.Append(model.nomeAgrupadorSite())
                    sb.Append(separador)
                    ' Short date format follows the current culture, unlike the fixed dd/MM/yyyy
                    ' used in the criteria text.
                    sb.Append(model.dataInclusao.ToShortDateString())
                    sb.Append(separador)
                    sb.Append(model.usuarioInclusao())
                    sb.AppendLine()
                Next

                ' WriteLine on the builder writes its text followed by one more line break.
                writer.WriteLine(sb)
                writer.Close()
            End Using
            MsgBox("Arquivo exportado com sucesso!", MsgBoxStyle.OkOnly, "Exportar CSV")

        End If

    End Sub


    ''' <summary>
    ''' Clears the grid and search fields itself, restores the placeholder criteria and disables
    ''' export; setting bCancelaLimpezaAutomatica stops the grid's own automatic clearing.
    ''' </summary>
    Private Sub dtgMarcaModeloRenavam_BotaoLimparClick(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgMarcaModeloRenavam.BotaoLimparClick

        Try

            If dtgMarcaModeloRenavam.ContaItens > 0 Then
                dtgMarcaModeloRenavam.ListClear()
            End If

            ResetaCamposPesquisa(Me.Controls)
            sbCriterio.Remove(0, sbCriterio.Length)
            sbCriterio.Append("Painel de Critérios")
            dtgMarcaModeloRenavam.BarraCriteriosInfoMsg = sbCriterio.ToString()
            dtgMarcaModeloRenavam.getItemMenu("mnuPRLObjExportar").Enabled = False
            e.bCancelaLimpezaAutomatica = True

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Search button starts a fresh list.
    ''' </summary>
    Private Sub dtgMarcaModeloRenavam_BotaoLocalizarEnvia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgMarcaModeloRenavam.BotaoLocalizarEnvia

        Try
            Me.Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' More button keeps the current rows; Localizar disables this button again after each search.
    ''' </summary>
    Private Sub dtgMarcaModeloRenavam_BotaoMaisClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgMarcaModeloRenavam.BotaoMaisClick
        Try
            Me.Localizar(True)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region
  
End Class
