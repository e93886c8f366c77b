' Implements a dialog for finding a street (logradouro) by state, municipality and part of its
' name, and for rebuilding the Logradouro table from a fixed-width text file. The state box loads
' the municipality combo, a chosen municipality enables searching, and the search text plus a
' match mode become a pattern passed to ucLogradouros1. CarregaForm and CarregaSelecao show the
' form modally and return edLograd, which only cmdOK_Click fills from the selected row.
' CarregaSelecao also presets the state, municipality and street, runs the search and repositions
' the list before the dialog appears. EfetuaAtualizacaoLogradouros reads the file record by record
' into the table, and an insert that fails is resolved by the duplicate rules.
Namespace Util.Forms
''' <summary>
''' Callers either take the returned LogradouroED from CarregaForm or CarregaSelecao, or call
''' CarregaComoTabela to use the form as a plain browser without OK.
''' </summary>
Friend Class LocalizaLogradouros
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Record layout read by FileGet from DGID109.TXT. The fixed widths add to 93 characters, and
	''' AbreEL opens the file with that length plus 2, so these widths must match the file exactly
	''' or every record after the first is misaligned.
	''' </summary>
	Private Structure TipoLOGRAD
		<VBFixedString(6), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=6)> Public TIPO_RUA() As Char
		<VBFixedString(40), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=40)> Public NOME_RUA() As Char
		<VBFixedString(20), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=20)> Public N_BAIRRO() As Char
		<VBFixedString(5), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Public COD_MUNIC() As Char
		<VBFixedString(5), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Public COD_LOGR() As Char
		<VBFixedString(8), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=8)> Public LOGPROC() As Char
		<VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public INDTREC() As Char
		<VBFixedString(8), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=8)> Public CEP() As Char
	End Structure

    Dim mbComponentesInicializados As Boolean = False
	''' <summary>
	''' Result of the dialog. It stays Nothing unless cmdOK_Click runs, so closing by any other path
	''' makes CarregaForm and CarregaSelecao return Nothing.
	''' </summary>
	Private edLograd As NorteNix.Util.Enderecos.ED.LogradouroED = Nothing
    ''' <summary>
    ''' True only when opened through CarregaSelecao; it lets a double-click on the list confirm the
    ''' selection.
    ''' </summary>
    Private bSelecao As Boolean
    ''' <summary>
    ''' Last search pattern built by cmdLocalizar_Click. If no match option is checked, the previous
    ''' pattern is reused.
    ''' </summary>
    Private sLograd As String

    Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()
        ' The setup below is skipped when FunGen.DesignMode() is true.
        If (Not FunGen.DesignMode()) Then
            bSelecao = False
            ' Tag holds the state whose municipalities are loaded. Clearing it makes prUF1_Change
            ' see a difference and load the list for "RS". The explicit call covers the case where
            ' setting Text raised no change event, and it does nothing otherwise because Tag then
            ' already matches.
            prUF1.Tag = ""
            prUF1.Text = "RS"
            prUF1_Change(prUF1, Nothing)
            cmdLocalizar.Enabled = False
        End If

		mbComponentesInicializados = True

    End Sub

    Public Function CarregaForm() As NorteNix.Util.Enderecos.ED.LogradouroED
        Try
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            ' ShowDialog blocks until the form closes, so edLograd is read only after the user has
            ' confirmed or dismissed it.
            Me.ShowDialog()
            CarregaForm = edLograd
        Catch excep As Exception
            FunGen.TrataErro(excep)
            Me.Close()
            Return Nothing
        End Try
    End Function

    Public Function CarregaSelecao(sUF As String, iCodMunic As Integer, iCodLograd As Integer, sNomeLograd As String, Optional bReadOnlyMunic As Boolean = False) As NorteNix.Util.Enderecos.ED.LogradouroED
        Try
            ' Selection mode makes a double-click on the list act like OK.
            bSelecao = True
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            optEstadual.Visible = True
            optLocal.Visible = True
            optLocal.Checked = True
            If Trim(sUF) <> "" Then
                ' The state is set before the municipality because changing the state clears and
                ' reloads the municipality combo; the reverse order would wipe the preset
                ' municipality.
                prUF1.Text = sUF
            End If
            If iCodMunic > 0 Then cboMunicipio.Value = iCodMunic
            prUF1.ReadOnly = bReadOnlyMunic
            cboMunicipio.ReadOnly = bReadOnlyMunic
            If iCodLograd > 0 Then
                ' A known street code takes precedence over the given name: the name shown is read
                ' from the database. If the lookup returns Nothing, the text box is left
                ' unchanged.
                Dim oLogr As NorteNix.Util.Enderecos.ED.LogradouroED = NorteNix.Util.Enderecos.FunEnd.ConsultaLogradouro(iCodMunic, iCodLograd, False)
                If oLogr IsNot Nothing Then txtLogradouro.Text = oLogr.NomeLogradouro
            ElseIf Trim(sNomeLograd) <> "" Then
                txtLogradouro.Text = sNomeLograd
            End If
            ' Se foi informado munic + nome do logradouro
            'localiza o logradouro e se 1 0 retorna dados
            'do logradouro...
            If Trim(txtLogradouro.Text) <> "" Then
                ' The search runs after txtLogradouro is filled because changing that text clears
                ' the list. cmdLocalizar_Click only searches when a municipality is selected
                ' (ListIndex > 0).
                cmdLocalizar_Click(cmdLocalizar, New System.EventArgs())
                ' Depois reposiciona conforme codigo do logradouro....
                If iCodLograd > 0 Then
                    ' Run after the search so that the list contains the rows in which the given
                    ' street code is selected.
                    ucLogradouros1.SelecionaLogradouroNaLista(iCodLograd)
                End If
            End If
            Me.ShowDialog()
            CarregaSelecao = edLograd
        Catch excep As Exception
            FunGen.TrataErro(excep)
            Me.Close()
            Return Nothing
        End Try
    End Function
    Public Sub CarregaComoTabela(ByRef oInterface As CInterface)
        Try
            cmdOK.Visible = False
            ' cmdAjuda takes cmdFechar's old position before cmdFechar moves into the hidden OK
            ' button's slot; swapping these two lines would put both buttons at the same height.
            cmdAjuda.Top = Me.cmdFechar.Top
            cmdFechar.Text = "&Fechar"
            cmdFechar.Top = Me.cmdOK.Top
            optContenham.Checked = True
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try

    End Sub
    ''' <summary>
    ''' Bound to SelectedIndexChanged so that picking from the list runs the same enabling logic as
    ''' typing in the combo.
    ''' </summary>
    Private Sub cboMunicipio_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles cboMunicipio.SelectedIndexChanged
        Try
            Call cboMunicipio_Change(cboMunicipio, Nothing)
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    Private Sub cmdAtuTabela_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAtuTabela.Click
        Try
            ' A message is shown only when the update reached the end of the file; early exits and
            ' errors return False.
            If Me.EfetuaAtualizacaoLogradouros Then
                FunGen.Aviso("Atualização efetuada com sucesso!", Nothing)
            End If
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected row of ucLogradouros1 into a new result, adding the municipality name
    ''' from the combo and the state from prUF1, then closes the form so that ShowDialog returns.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        Try
            edLograd = New NorteNix.Util.Enderecos.ED.LogradouroED
            edLograd.Bairro = ucLogradouros1.Bairro
            edLograd.CEP = ucLogradouros1.CEP
            edLograd.CodigoLogradouro = ucLogradouros1.CodLograd
            edLograd.CodigoLogradouroCorreio = ucLogradouros1.CodCorreio
            edLograd.Municipio.CodigoMunicipio = ucLogradouros1.CodMunic
            edLograd.Municipio.NomeMunicipio = cboMunicipio.Text
            edLograd.NomeLogradouro = ucLogradouros1.NomeLograd
            edLograd.TipoLogradouro = ucLogradouros1.TipoLOGRAD
            edLograd.Municipio.UF = prUF1.Text
            Me.Close()
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    Private Sub frmLogradouroManutencao_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Try
            ' Focus goes to the list when it has rows. Otherwise, when state and municipality are
            ' both locked (CarregaSelecao with bReadOnlyMunic), it goes to the street text, the
            ' only useful input left.
            If ucLogradouros1.lvwCount > 0 Then
                ucLogradouros1.Focus()
            ElseIf prUF1.ReadOnly And cboMunicipio.ReadOnly Then
                txtLogradouro.Focus()
            End If
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    Private Sub frmLogradouroManutencao_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Try
            Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

            ' Enter confirms when the list has focus and searches otherwise. The check compares
            ' the control's name as a string, so renaming ucLogradouros1 silently sends every
            ' Enter to the search.
            If KeyAscii = 13 Then
                If ActiveControl.Name = "ucLogradouros1" Then
                    Call cmdOK_Click(cmdOK, New System.EventArgs())
                Else
                    Call cmdLocalizar_Click(cmdLocalizar, New System.EventArgs())
                End If
            End If


            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then
                eventArgs.Handled = True
            End If
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    Private Sub lblContenham_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblContenham.Click
        Try
            ' Clicking a label's text selects its option, as clicking the button itself would.
            optContenham.Checked = True
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    Private Sub lblExata_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblExata.Click
        Try
            optExata.Checked = True
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    Private Sub lblIniciam_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblIniciam.Click
        Try
            optIniciem.Checked = True
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    Private Sub prUF1_Change(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles prUF1.TextChanged
        Try
            ' The reload happens only when the state differs from the one recorded in Tag, so
            ' repeated events with the same text keep the loaded combo and the typed street.
            If prUF1.Text <> prUF1.Tag Then
                txtLogradouro.Text = ""
                cboMunicipio.Clear()
                ' cmdNovo stays off until a municipality is selected again in cboMunicipio_Change.
                cmdNovo.Enabled = False
                If prUF1.Text <> "" Then
                    NorteNix.Util.Enderecos.FunEnd.MontaComboMunicCep(cboMunicipio, prUF1.Text, True, True, False)
                End If
            End If
            prUF1.Tag = prUF1.Text
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    Private Sub cboMunicipio_Change(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles cboMunicipio.TextChanged
        Try
            ' Any change of municipality makes the current results stale, so they are cleared.
            If ucLogradouros1.lvwCount > 0 Then ucLogradouros1.Clear()
            ' Index 0 is handled like no selection (-1): both disable searching and adding.
            If cboMunicipio.ListIndex > 0 Then
                cmdLocalizar.Enabled = True
                cmdNovo.Enabled = True
            Else
                cmdLocalizar.Enabled = False
                cmdNovo.Enabled = False
            End If
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    Private Sub txtLogradouro_KeyPress(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLogradouro.KeyPress
        Try
            Dim KeyAscii As Short = Asc(e.KeyChar)
            ' Digits are accepted only after a leading "RS " or "BR " and while the whole text is
            ' shorter than 6 characters. For example, "BR 11" takes one more digit to give "BR
            ' 116", but a further digit beeps and is dropped, and a digit typed into "AVENIDA" is
            ' always refused.
            If KeyAscii >= 48 And KeyAscii <= 57 Then
                If Strings.Left(Me.txtLogradouro.Text, 3) <> "RS " And Strings.Left(Me.txtLogradouro.Text, 3) <> "BR " Then
                    Call Beep()
                    KeyAscii = 0
                ElseIf Len(Me.txtLogradouro.Text) >= 6 Then
                    Call Beep()
                    KeyAscii = 0
                End If
                ' Setting KeyChar to Chr(0) and Handled stops the rejected key from reaching the
                ' text box.
                e.KeyChar = Chr(KeyAscii)
                If KeyAscii = 0 Then
                    e.Handled = True
                End If
            End If
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    Private Sub txtLogradouro_Change(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles txtLogradouro.TextChanged
        Try
            ' The results no longer match the text, so they are cleared, and the three option
            ' captions are rebuilt to show the current text.
            If ucLogradouros1.lvwCount > 0 Then ucLogradouros1.Clear()
            lblIniciam.Text = "Logradouros que iniciem com '" & txtLogradouro.Text & "'."
            lblContenham.Text = "Logradouros que contenham '" & txtLogradouro.Text & "'."
            lblExata.Text = "Logradouros que sejam iguais à '" & txtLogradouro.Text & "'."
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    Private Sub optEstadual_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optEstadual.CheckedChanged
        Try
            ' Only the button that becomes checked clears the list, so switching modes clears it
            ' once rather than twice.
            If eventSender.Checked Then
                ucLogradouros1.Clear()
            End If
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    Private Sub optLocal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optLocal.CheckedChanged
        Try
            If eventSender.Checked Then
                ucLogradouros1.Clear()
            End If
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub
	
	Private Sub cmdLocalizar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLocalizar.Click
        Try
            ' The form is disabled during the search to block re-entry. The Exit Sub calls below
            ' still pass through Finally, which re-enables it.
            Me.Enabled = False


            If cboMunicipio.ListIndex > 0 Then
                If Trim(txtLogradouro.Text) = "" Then
                    FunGen.Aviso("Informe pelo menos uma parte do logradouro!", txtLogradouro)
                    Exit Sub
                End If
                ' The wildcard placement selects the match mode: "RUA" becomes "RUA%" for
                ' starts-with, "%RUA%" for contains, and "RUA" unchanged for exact match.
                If Me.optIniciem.Checked Then
                    sLograd = txtLogradouro.Text & "%"
                ElseIf Me.optContenham.Checked Then
                    sLograd = "%" & txtLogradouro.Text & "%"
                ElseIf optExata.Checked Then
                    sLograd = txtLogradouro.Text
                End If
                ' CInt of a Boolean is -1 for True and 0 for False, so the search type passed is
                ' -1 when optEstadual is checked and 0 otherwise.
                ucLogradouros1.Localizar(CInt(Val(cboMunicipio.Value)), sLograd, CType(CInt(optEstadual.Checked), NorteNix.Util.Enderecos.TiposPesquisaLogradouro), cboMunicipio.Text, False)
                ' After a failed state-wide search, the control's error text goes to its status
                ' area and both scope options stay visible so that the user can switch to the
                ' local search.
                If ucLogradouros1.UltimaMsgErro <> "" And optEstadual.Checked Then
                    ucLogradouros1.SetaInfoStatus(ucLogradouros1.UltimaMsgErro)
                    optEstadual.Visible = True
                    optLocal.Visible = True
                End If
            End If

            Exit Sub
        Catch excep As Exception
            FunGen.TrataErro(excep)
        Finally
            Me.Enabled = True
            If ucLogradouros1.lvwCount > 0 Then ucLogradouros1.Focus()
        End Try

	End Sub


	Private Sub cmdNovo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNovo.Click
        Try
            Me.Enabled = False

            ' A new street can only be added for a selected municipality; its code, name and the
            ' state go to ucLogradouros1.
            If cboMunicipio.ListIndex > 0 Then
                ucLogradouros1.NovoLogradouro(CInt(Val(cboMunicipio.Value)), cboMunicipio.Text, prUF1.Text)
            End If

            Exit Sub
        Catch excep As Exception
            FunGen.TrataErro(excep)
        Finally
            Me.Enabled = True
        End Try

	End Sub

	Private Sub cmdFechar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFechar.Click
        Try
            Me.Close()
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

	''' <summary>
	''' Returns True only when the whole file was read. The flow relies on On Error jumps: a failed
	''' insert goes to analisa and is classified by the duplicate rules, while any other error goes
	''' to erro, is reported, and jumps to salva for cleanup with False.
	''' </summary>
	Private Function EfetuaAtualizacaoLogradouros() As Boolean
		Dim pnAntigo, pnNovo As TipoLOGRAD
		Dim j As Integer
		Dim sDir As String
		Dim i As Double
		Dim nlog As Double
		Dim nMsgErro, Msg As String
		Dim bAchado, bSair, bDuplicado As Boolean
		Dim rs As Object
		Dim db As NorteNix.MDI.GDD.PRDataBase
        Dim sChave As String

        On Error GoTo erro

        bSair = False

        db = NorteNix.Util.Enderecos.FunEnd.getTrataBD.AbrePRBanco

        ' The text files are expected in the folder that holds the database, as given by
        ' DirAppPai.
        sDir = DirAppPai(db.Name)

        ' A missing file or a No on the confirmation returns False before the table is touched.
        If Dir(sDir & "dgid109.txt") = "" Then
            Call FunGen.Aviso("O Arquivo DGID109.TXT não foi encontrado no diretório: " & sDir & vbCrLf & _
                              "Ele pode ser baixado pelo Gerenciador de Versões (GVP) ou através " & vbCrLf & _
                              "da página da internet  http://arquivos.example/download/", Nothing)
            db = Nothing
            EfetuaAtualizacaoLogradouros = bSair
            Exit Function
        End If

        If MsgBox("Confirma atualização da tabela de Logradouros utilizando o arquivo:" & vbCrLf & sDir & "DGID109.TXT  ?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, My.Application.Info.Title) = MsgBoxResult.No Then
            db = Nothing
            EfetuaAtualizacaoLogradouros = bSair
            Exit Function
        End If
        ' The table is emptied before any record is read, so once confirmed, it holds only what
        ' this import writes.
        db.Execute("DELETE * From Logradouro", 16)
        rs = db.OpenRecordSet("Logradouro", 2, 128, 3)

        j = 0
        ' Must run before the read loop: it opens file 1 with the record length that FileGet and
        ' the progress formula assume.
        Call AbreEL(sDir, Len(pnAntigo))
leRegistro:
        ' Record number -1 reads the next record after the previous one.
        Call FileGet(1, pnAntigo, -1)
        j = j + Len(pnAntigo)
        ' j divided by the record size counts records read; times the on-disk size (size + 2)
        ' gives bytes read, relative to LOF(1). With 95-byte records and a 9500-byte file, the
        ' 50th record shows 50%. Math.Max guards an empty file, and Math.Min caps the value at
        ' 100.
        FunGen.getMDI.MsgEnviaRecebe(CStr(Math.Min(100, CInt(100 * (j / Len(pnAntigo)) * (Len(pnAntigo) + 2) / Math.Max(LOF(1), 1)))) & "% atualizado")
        ' End of file is tested after each read and jumps to the normal exit, which returns True.
        If EOF(1) Then GoTo fimArquivo
        i = i + 1

        ' From here, a failing insert (for example, a rejected duplicate) is diverted to the
        ' duplicate analysis instead of aborting the import.
        On Error GoTo analisa
        If Not bAchado Then
            rs.AddNew
            ' LOGPROC and INDTREC are stored in the LOGRTELTALIX and INDTRECHO columns; the other
            ' fields map by name, N_BAIRRO to NOME_BAIRRO.
            rs.Fields("TIPO_RUA").Value = pnAntigo.TIPO_RUA
            rs.Fields("NOME_RUA").Value = pnAntigo.NOME_RUA
            rs.Fields("NOME_BAIRRO").Value = pnAntigo.N_BAIRRO
            rs.Fields("COD_MUNIC").Value = pnAntigo.COD_MUNIC
            rs.Fields("COD_LOGR").Value = pnAntigo.COD_LOGR
            rs.Fields("LOGRTELTALIX").Value = pnAntigo.LOGPROC
            rs.Fields("INDTRECHO").Value = pnAntigo.INDTREC
            rs.Fields("CEP").Value = pnAntigo.CEP
            rs.Update
            If Not bAchado Then nlog = nlog + 1
        End If
proximoRegistro:
        bAchado = False
        GoTo leRegistro
fimArquivo:
        bSair = True
salva:
        ' Fecha arquivos
        On Error Resume Next
        FileClose(1)
        FileClose(2)
        FileClose(3)
        rs.Close()
        rs = Nothing
		db = Nothing
        FunGen.getMDI.FecharEnviaRecebe(False)
        EfetuaAtualizacaoLogradouros = bSair
        Exit Function
erro:
        FunGen.TrataErro(Me.Name & ".EfetuaAtualizacaoLogradouros", Err)
        Resume salva
analisa:
        ' Resume leaves the error-handling state, which is required before On Error GoTo erro can
        ' take effect for the analysis below.
        Resume verificaDuplicado
verificaDuplicado:
        On Error GoTo erro
        bDuplicado = False
        nMsgErro = "Logradouro Duplicado       "
        ' A record with a nonzero INDTREC is always treated as a duplicate. Otherwise, the last
        ' three characters of its CEP decide, depending on whether getMunicCEPAberto knows the
        ' municipality.
        If Val(CStr(pnAntigo.INDTREC)) > 0 Then
            bDuplicado = True
            nMsgErro = "Duplicado com IndTrecho = 0"
        Else
            Msg = CStr(pnAntigo.CEP)
            If Len(Msg) > 3 Then
                Msg = Msg.Substring(Msg.Length - 3)
            End If
            'Procura o Nome do municipio...se achar significa que esta aberto
            '....
            If getMunicCEPAberto(pnAntigo.COD_MUNIC) <> "" Then
                ' For a listed municipality, a CEP ending in a nonzero value such as "...150"
                ' counts as a duplicate. For an unlisted one, an ending of "000" does. The other
                ' cases are left out and the record is skipped.
                If Val(Msg) <> 0 Then
                    bDuplicado = True
                    nMsgErro = "Duplicado CEP Aberto       "
                End If
            Else
                If Val(Msg) = 0 Then
                    bDuplicado = True
                    nMsgErro = "Duplicado CEP Fechado      "
                End If
            End If
        End If
        If bDuplicado Then
            ' Finds the last stored row with the same street name, type, district and
            ' municipality; the values are embedded in double quotes.
            rs.FindLast("Nome_Rua = """ & CStr(pnAntigo.NOME_RUA) & """ AND Tipo_Rua = """ & CStr(pnAntigo.TIPO_RUA) & """ AND Nome_Bairro = """ & CStr(pnAntigo.N_BAIRRO) & """ AND Cod_Munic = " & CStr(pnAntigo.COD_MUNIC))
            If Not rs.NoMatch Then
                ' pnNovo keeps the incoming record while pnAntigo is overwritten with the stored
                ' row so that the two can be compared.
                pnNovo = pnAntigo
                pnAntigo.TIPO_RUA = rs.Fields("TIPO_RUA").Value
                pnAntigo.NOME_RUA = rs.Fields("NOME_RUA").Value
                pnAntigo.N_BAIRRO = rs.Fields("NOME_BAIRRO").Value
                pnAntigo.COD_MUNIC = rs.Fields("COD_MUNIC").Value
                pnAntigo.COD_LOGR = rs.Fields("COD_LOGR").Value
                pnAntigo.LOGPROC = rs.Fields("LOGRTELTALIX").Value
                pnAntigo.INDTREC = rs.Fields("INDTRECHO").Value
                pnAntigo.CEP = rs.Fields("CEP").Value
                ' Tratamento de duplicidade ou rejeicao...
                If Not CStr(pnNovo.CEP) = CStr(pnAntigo.CEP) Or (Val(CStr(pnNovo.INDTREC)) = 0 And Val(CStr(pnNovo.LOGPROC)) = 0) Or (Val(CStr(pnNovo.INDTREC)) <> 0 And Val(CStr(pnNovo.LOGPROC)) <> 0) Then
                    sChave = CStr(pnAntigo.TIPO_RUA) & CStr(pnAntigo.NOME_RUA) & CStr(pnAntigo.N_BAIRRO) & CStr(pnAntigo.COD_MUNIC) & CStr(pnAntigo.COD_LOGR) & CStr(pnAntigo.LOGPROC) & CStr(pnAntigo.INDTREC) & CStr(pnAntigo.CEP)
                    ' Delete followed by AddNew replaces the matched row with the incoming
                    ' record's values.
                    rs.Delete()
                    rs.AddNew()
                    rs.Fields("TIPO_RUA").Value = pnNovo.TIPO_RUA
                    rs.Fields("NOME_RUA").Value = pnNovo.NOME_RUA
                    rs.Fields("NOME_BAIRRO").Value = pnNovo.N_BAIRRO
                    rs.Fields("COD_MUNIC").Value = pnNovo.COD_MUNIC
                    rs.Fields("COD_LOGR").Value = pnNovo.COD_LOGR
                    rs.Fields("LOGRTELTALIX").Value = pnNovo.LOGPROC
                    rs.Fields("INDTRECHO").Value = pnNovo.INDTREC
                    rs.Fields("CEP").Value = pnNovo.CEP
                    rs.Update()
                End If
            Else
                ' Without a matching stored row, nothing is written and the record is skipped.
                nMsgErro = "Logradouro Duplicado       "
            End If
        End If
        bAchado = True
        ' Return to the loop, which resets bAchado and reads the next record.
        GoTo proximoRegistro
    End Function

    ''' <summary>
    ''' Returns the part of sDirMDB up to its last backslash, e.g. "C:\Dados\base.mdb" gives
    ''' "C:\Dados\" with the trailing backslash. With no backslash it returns the application folder
    ''' followed by one.
    ''' </summary>
    Private Function DirAppPai(sDirMDB As String) As String
        Dim Y As Short
        Dim Msg As String
        Msg = sDirMDB
        DirAppPai = My.Application.Info.DirectoryPath & "\"
        For Y = Len(Msg) - 1 To 0 Step -1
            If Msg.Substring(Y, 1) = "\" Then
                DirAppPai = Msg.Substring(0, Y + 1)
                Exit For
            End If
        Next
    End Function


    ''' <summary>
    ''' Opens three files used by EfetuaAtualizacaoLogradouros: 1 is the input, read as random
    ''' records of Tamanho + 2 bytes; 2 and 3 are output files, with 3 using 18-byte records. The
    ''' numbers are fixed, so salva's FileClose calls depend on them.
    ''' </summary>
    Private Sub AbreEL(sDir As String, Tamanho As Integer)
        ' Diretorio onde estao os arquivos texto...
        Dim StrInput As String
        Try
            StrInput = sDir & "DGID109.TXT"
            FunGen.getMDI.MsgEnviaRecebe("Aguarde! Atualizando tabela de Logradouros...")
            FileOpen(1, StrInput, OpenMode.Random, , , Tamanho + 2)
            StrInput = sDir & "LogrErr.TXT"
            FileOpen(2, StrInput, OpenMode.Output, , , Tamanho + 2)
            StrInput = sDir & "LogrExc.TXT"
            FileOpen(3, StrInput, OpenMode.Random, , , 18)
        Catch excep As Exception
            ' The failure is rethrown with the original as inner exception; in the caller this
            ' reaches the erro handler.
            Throw New Exception(excep.Message, excep)
        End Try
    End Sub

    ''' <summary>
    ''' Returns a name for each of the listed codes compared after Val, and "" for anything else.
    ''' The duplicate analysis treats a non-empty result as a municipality with open CEPs.
    ''' </summary>
    Private Function getMunicCEPAberto(nCod As Object) As String
        getMunicCEPAberto = ""
        Select Case Val(nCod)
            Case 90000 : getMunicCEPAberto = "PORTO ALEGRE"
            Case 92000 : getMunicCEPAberto = "CANOAS"
            Case 93000 : getMunicCEPAberto = "SAO LEOPOLDO"
            Case 93200 : getMunicCEPAberto = "SAPUCAIA DO SUL"
            Case 93250 : getMunicCEPAberto = "ESTEIO"
            Case 93300 : getMunicCEPAberto = "NOVO HAMBURGO"
            Case 94000 : getMunicCEPAberto = "GRAVATAI"
            Case 94400 : getMunicCEPAberto = "VIAMAO"
            Case 94800 : getMunicCEPAberto = "ALVORADA"
            Case 94900 : getMunicCEPAberto = "CACHOEIRINHA"
            Case 95100 : getMunicCEPAberto = "CAXIAS DO SUL"
            Case 96100 : getMunicCEPAberto = "PELOTAS"
            Case 96200 : getMunicCEPAberto = "RIO GRANDE"
            Case 96400 : getMunicCEPAberto = "BAGE"
            Case 96500 : getMunicCEPAberto = "CACHOEIRA DO SUL"
            Case 96800 : getMunicCEPAberto = "SANTA CRUZ DO SUL"
            Case 97100 : getMunicCEPAberto = "SANTA MARIA"
            Case 97500 : getMunicCEPAberto = "URUGUAIANA"
            Case 97540 : getMunicCEPAberto = "ALEGRETE"
            Case 97570 : getMunicCEPAberto = "SANTANA DO LIVRAMENTO"
            Case 98100 : getMunicCEPAberto = "CRUZ ALTA"
            Case 98800 : getMunicCEPAberto = "SANTO ANGELO"
            Case 99100 : getMunicCEPAberto = "PASSO FUNDO"
        End Select
    End Function

    Private Sub ucLogradouros1_DblClick(sender As Object, e As EventArgs) Handles ucLogradouros1.DblClick
        Try
            ' Outside selection mode, a double-click only affects the list control itself.
            If bSelecao Then
                cmdOK_Click(cmdOK, New System.EventArgs())
            End If
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub
End Class
End Namespace
