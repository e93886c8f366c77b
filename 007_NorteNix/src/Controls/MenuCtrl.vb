' Gives a text control an edit context menu (undo, cut, copy, paste, delete, select all) and the
' matching keyboard shortcuts. The constructor builds the menu and attaches it to the control
' through a late-bound ContextMenuStrip property, after which the control is read by property name
' and by casting to IprBaseText. Before the menu opens, and before any Ctrl or Shift key is
' handled, HabilitaMenu recomputes each item's Enabled state, and every click handler acts only
' while its item is enabled. Undo, cut, copy and delete are sent as window messages to the
' control's edit handle, while paste first filters the clipboard text character by character.
Imports NorteNix.Util
Imports NorteNix.Controls.Gerais

Namespace Controls
    Friend Class MenuCtrl
        'Constantes
        Const WM_CUT As Integer = &H300
        Const WM_COPY As Integer = &H301
        Const WM_PASTE As Integer = &H302
        Const WM_CLEAR As Integer = &H303
        Const WM_UNDO As Integer = &H304

        ''' <summary>
        ''' Control passed to the constructor; it stays Nothing in design mode. It is read both by
        ''' late-bound property name and by casting to IprBaseText, so it must expose those
        ''' properties and implement that interface.
        ''' </summary>
        Dim controle As Object

#Region "      " 'WiNdOwS FoRmS DeSiGnEr        

        Private WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
        Private WithEvents mnuDesfazer As System.Windows.Forms.ToolStripMenuItem
        Private WithEvents mnuRecortar As System.Windows.Forms.ToolStripMenuItem
        Private WithEvents mnuCopiar As System.Windows.Forms.ToolStripMenuItem
        Private WithEvents mnuColar As System.Windows.Forms.ToolStripMenuItem
        Private WithEvents mnuExcluir As System.Windows.Forms.ToolStripMenuItem
        Private WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
        Private WithEvents mnuSelecionarTudo As System.Windows.Forms.ToolStripMenuItem
#End Region

        Public Sub New(ByVal objCtrl As Windows.Forms.Control, ByVal components As System.ComponentModel.IContainer)
            ' In design mode the constructor returns before creating anything, so the menu items
            ' stay Nothing and no menu is attached to the control.
            If FunGen.DesignMode Then
                Exit Sub
            End If

            controle = objCtrl

            ' When the caller passes no container, a new one is created here so the
            ' ContextMenuStrip is still constructed with an owning container.
            If components Is Nothing Then
                components = New System.ComponentModel.Container()
            End If
            Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(components)
            Me.mnuDesfazer = New System.Windows.Forms.ToolStripMenuItem()
            Me.mnuRecortar = New System.Windows.Forms.ToolStripMenuItem()
            Me.mnuCopiar = New System.Windows.Forms.ToolStripMenuItem()
            Me.mnuColar = New System.Windows.Forms.ToolStripMenuItem()
            Me.mnuExcluir = New System.Windows.Forms.ToolStripMenuItem()
            Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
            Me.mnuSelecionarTudo = New System.Windows.Forms.ToolStripMenuItem()
            '
            'Me.ContextMenuStrip1
            '
            CallByName(controle, "ContextMenuStrip", Microsoft.VisualBasic.CallType.Set, Me.ContextMenuStrip1)
            Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDesfazer, _
                                                                                         Me.mnuRecortar, _
                                                                                         Me.mnuCopiar, _
                                                                                         Me.mnuColar, _
                                                                                         Me.mnuExcluir, _
                                                                                         Me.ToolStripSeparator1, _
                                                                                         Me.mnuSelecionarTudo})
            Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
            Me.ContextMenuStrip1.Size = New System.Drawing.Size(157, 120)
            Me.mnuDesfazer.Name = "mnuDesfazer"
            Me.mnuDesfazer.Size = New System.Drawing.Size(156, 22)
            Me.mnuDesfazer.Text = "Desfazer"
            Me.mnuRecortar.Name = "mnuRecortar"
            Me.mnuRecortar.Size = New System.Drawing.Size(156, 22)
            Me.mnuRecortar.Text = "Recortar"
            Me.mnuCopiar.Name = "mnuCopiar"
            Me.mnuCopiar.Size = New System.Drawing.Size(156, 22)
            Me.mnuCopiar.Text = "Copiar"
            Me.mnuColar.Name = "mnuColar"
            Me.mnuColar.Size = New System.Drawing.Size(156, 22)
            Me.mnuColar.Text = "Colar"
            Me.mnuExcluir.Name = "mnuExcluir"
            Me.mnuExcluir.Size = New System.Drawing.Size(156, 22)
            Me.mnuExcluir.Text = "Excluir"
            Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
            Me.ToolStripSeparator1.Size = New System.Drawing.Size(153, 6)
            Me.mnuSelecionarTudo.Name = "mnuSelecionarTudo"
            Me.mnuSelecionarTudo.Size = New System.Drawing.Size(156, 22)
            Me.mnuSelecionarTudo.Text = "Selecionar tudo"

        End Sub

        ''' <summary>
        ''' Refreshing here makes the Enabled flags reflect the selection, read-only state and
        ''' clipboard at the moment the menu opens; errors from HabilitaMenu are reported through
        ''' FunGen.TrataErro instead of escaping the event.
        ''' </summary>
        Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
            Try
                HabilitaMenu()
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub mnuDesfazer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDesfazer.Click
            Try
                ' The Enabled check matters when this handler is called directly from
                ' VerificaKeyDown: the shortcut does nothing while the item is disabled, for
                ' example Ctrl+Z on a read-only control.
                If mnuDesfazer.Enabled Then
                    ' WM_UNDO ignores wParam and lParam, so 0 and a null string are passed; the
                    ' message goes to the edit window handle exposed by HandleTextBox rather than
                    ' to the control object itself.
                    SendMessage(CType(controle, IprBaseText).HandleTextBox, WM_UNDO, 0, vbNullString)
                End If
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub mnuRecortar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRecortar.Click
            Try
                If mnuRecortar.Enabled Then
                    SendMessage(CType(controle, IprBaseText).HandleTextBox, WM_CUT, 0, vbNullString)
                End If
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub mnuCopiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCopiar.Click
            Try
                If mnuCopiar.Enabled Then
                    SendMessage(CType(controle, IprBaseText).HandleTextBox, WM_COPY, 0, vbNullString)
                End If
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try

        End Sub

        Private Sub mnuColar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuColar.Click
            Try
                If mnuColar.Enabled Then
                    Dim textoOriginal As String
                    Dim textoColar As String
                    Dim tipoTexto As TipoDigitacao
                    Dim somenteMaiusculas As Boolean

                    ' Only the clipboard's text format is read; if it holds no text the loop below
                    ' runs zero times, textoColar stays empty and nothing is pasted.
                    textoOriginal = Clipboard.GetText
                    textoColar = vbNullString

                    tipoTexto = CType( _
                                        CallByName(controle, "TipoTexto", CallType.Get), _
                                        TipoDigitacao _
                                    )

                    somenteMaiusculas = CType( _
                                                CallByName(controle, "SomenteMaiusculas", CallType.Get), _
                                                Boolean _
                                            )

                    ' Uppercasing happens before validation, so each character is checked in the
                    ' form it will be inserted; for example clipboard text "ab1" becomes "AB1"
                    ' first.
                    If somenteMaiusculas Then
                        textoOriginal = textoOriginal.ToUpper
                    End If

                    Dim caracter As String

                    For Each caracter In textoOriginal
                        ' A fresh validation object per character, filled from the control's
                        ' current settings. Each assignment sits in its own empty Try, so a
                        ' control lacking one of these properties, or a failing conversion, leaves
                        ' that field at its default while the remaining fields are still set.
                        Dim newVC As New ValidaCaractereED
                        Try
                            newVC.Caracter = caracter
                        Catch
                        End Try
                        Try
                            ' Texto is the control's text as it was before the paste; it does not
                            ' include characters already accepted earlier in this loop.
                            newVC.Texto = CType(CallByName(controle, "text", CallType.Get), String)
                        Catch
                        End Try
                        Try
                            newVC.SomenteMaiusculas = CType(CallByName(controle, "SomenteMaiusculas", CallType.Get), Boolean)
                        Catch
                        End Try
                        Try
                            newVC.TabelaCaracteres = CType(CallByName(controle, "TabelaCaracteres", CallType.Get), prBaseText.UsoTabelaCaracteres)
                        Catch
                        End Try
                        Try
                            newVC.CaracteresNaoAceitos = CType(CallByName(controle, "CaracteresNaoAceitos", CallType.Get), String)
                        Catch
                        End Try
                        Try
                            newVC.CaracteresAceitos = CType(CallByName(controle, "CaracteresAceitos", CallType.Get), String)
                        Catch
                        End Try
                        Try
                            newVC.ComMascara = CType(CallByName(controle, "ComMascara", CallType.Get), Boolean)
                        Catch
                        End Try
                        Try
                            newVC.Tipo = tipoTexto
                        Catch
                        End Try
                        ' Whatever ValidaCaractere returns is appended, so a character it maps to
                        ' an empty string is dropped while the rest of the text still goes in.
                        textoColar &= FunCtrl.ValidaCaractere(newVC)
                    Next

                    If textoColar <> vbNullString Then
                        ' The filtered text is pasted by swapping the clipboard. The filtered text
                        ' goes on the clipboard, WM_PASTE makes the edit window paste it, and then
                        ' the previous clipboard contents, in all their formats, are put back.
                        Dim dadosOriginais As System.Windows.Forms.IDataObject = Clipboard.GetDataObject()
                        Dim copiaOriginal As New System.Windows.Forms.DataObject
                        If dadosOriginais IsNot Nothing Then
                            ' GetFormats(False) lists only formats stored natively, not those
                            ' obtainable by conversion; a format whose data cannot be read or
                            ' stored is skipped by the empty Catch so the other formats are still
                            ' kept.
                            For Each formato As String In dadosOriginais.GetFormats(False)
                                Try
                                    copiaOriginal.SetData(formato, False, dadosOriginais.GetData(formato, False))
                                Catch
                                End Try
                            Next
                        End If
                        Clipboard.Clear()
                        Clipboard.SetText(textoColar)
                        ' SendMessage is synchronous, so the edit window has already read the
                        ' filtered text before the next line clears the clipboard again.
                        SendMessage(CType(controle, IprBaseText).HandleTextBox, WM_PASTE, 0, vbNullString)
                        Clipboard.Clear()
                        ' Passing True keeps the restored data on the clipboard even after this
                        ' application exits.
                        Clipboard.SetDataObject(copiaOriginal, True)
                    End If
                End If
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub mnuExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExcluir.Click
            Try
                If mnuExcluir.Enabled Then
                    ' WM_CLEAR deletes the current selection in the edit window without placing it
                    ' on the clipboard.
                    SendMessage(CType(controle, IprBaseText).HandleTextBox, WM_CLEAR, 0, vbNullString)
                End If
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub mnuSelecionarTudo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelecionarTudo.Click
            Try
                If mnuSelecionarTudo.Enabled Then
                    CType(controle, IprBaseText).SelectAll()
                End If
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Called with the host control's KeyDown arguments. Only keys pressed with Ctrl or Shift
        ''' are examined, and HabilitaMenu runs first because each click handler checks its item's
        ''' Enabled flag, which would otherwise still reflect the last time the menu opened.
        ''' </summary>
        Public Sub VerificaKeyDown(ByVal e As KeyEventArgs)
            If e.Control Or e.Shift Then
                'Atualiza itens do menu
                'Trata quando é necessário para cada controle a mudança na ativação das opções
                HabilitaMenu()

                ' KeyData must match exactly, so combinations with extra modifiers, such as
                ' Ctrl+Shift+Z, fall through and are not handled here.
                If e.KeyData = (Keys.Control Or Keys.Z) Then
                    'ctrl+z
                    mnuDesfazer_Click(controle, e)
                    e.SuppressKeyPress = True
                ElseIf e.KeyData = (Keys.Control Or Keys.X) Then
                    'ctrl+x
                    mnuRecortar_Click(controle, e)
                    e.SuppressKeyPress = True
                ElseIf e.KeyData = (Keys.Control Or Keys.C) Then
                    'ctrl+c
                    mnuCopiar_Click(controle, e)
                    e.SuppressKeyPress = True
                ElseIf e.KeyData = (Keys.Control Or Keys.V) Or e.KeyData = (Keys.LButton Or Keys.MButton Or Keys.Back Or Keys.Space Or Keys.Shift) Then
                    'ctrl+v, shift+insert
                    mnuColar_Click(controle, e)
                    ' Suppressing the key press keeps the control from running its own paste,
                    ' which would insert the clipboard text without the character filtering done
                    ' in mnuColar_Click.
                    e.SuppressKeyPress = True
                End If
            End If
        End Sub

        ''' <summary>
        ''' Sets each item's Enabled flag from the control's current state; the And operators
        ''' evaluate both sides, so every property read runs on each call. Any failure, including a
        ''' control that does not implement IprBaseText, is rethrown as a new Exception with the
        ''' same message wrapping the original, leaving the caller to report it.
        ''' </summary>
        Private Sub HabilitaMenu()
            Try
                Dim objCtrl As IprBaseText

                objCtrl = CType(controle, IprBaseText)


                'Desfazer
                If TypeOf controle Is prCombo Then
                    ' prCombo controls get no undo item at all: it is hidden as well as disabled,
                    ' so Ctrl+Z is also ignored for them through VerificaKeyDown.
                    mnuDesfazer.Visible = False
                    mnuDesfazer.Enabled = False
                Else
                    mnuDesfazer.Visible = True
                    ' Undo needs both an available undo step and an editable control; cut, paste
                    ' and delete below likewise require ReadOnly to be False, while copy depends
                    ' only on a non-empty selection.
                    mnuDesfazer.Enabled = (objCtrl.CanUndo = True And objCtrl.ReadOnly = False)
                End If

                'Recortar
                mnuRecortar.Enabled = (objCtrl.SelectedText <> vbNullString And objCtrl.ReadOnly = False)

                'Copiar
                mnuCopiar.Enabled = (objCtrl.SelectedText <> vbNullString)

                'Colar
                mnuColar.Enabled = (Clipboard.GetText.Length > 0 And objCtrl.ReadOnly = False)

                'Excluir
                mnuExcluir.Enabled = (objCtrl.SelectedText <> vbNullString And objCtrl.ReadOnly = False)

                'Selecionar tudo
                mnuSelecionarTudo.Enabled = (CallByName(controle, "Text", CallType.Get) <> vbNullString)
            Catch ex As Exception
                ' Wrapping keeps the original exception as InnerException, so the Opening
                ' handler's TrataErro receives the full cause; from VerificaKeyDown, which has no
                ' Try, it propagates to that method's caller.
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        'DeclareAPI

        Private Declare Auto Function SendMessage Lib "user32.dll" (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wparam As Integer, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef lparam As String) As IntPtr
    End Class
End Namespace
