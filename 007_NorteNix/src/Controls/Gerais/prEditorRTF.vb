' A rich-text editor user control that wraps a RichTextBox with a formatting toolbar (picControles
' holding tsToolbar) and a footer label (lblPercentual). Toolbar clicks and combo choices push
' fonts, colours, bullets and alignment onto the selection through the AtualizaFont overloads and
' setaTextColor. Text and selection changes flow back through UpdateTextInfo, which mirrors the
' current formatting into the toolbar while mbAtualizando is set, so the toolbar handlers ignore
' those programmatic changes. The footer shows either a character count or the RTF size as a
' percentage of TamanhoTotal. m_bChange records edits for Alterado; ShowBarraControles,
' ShowBarraRodape and LayoutStyle resize the text box around the two bars.
Option Strict Off

Namespace Controls.Gerais

Public Class prEditorRTF
    Inherits NorteNix.Controls.prBaseControl
    Implements NorteNix.Controls.IprReadOnly


#Region "ENUMS"
    ''' <summary>
    ''' Values for LayoutStyle. Fixed pins the toolbar panel to 300 pixels at the top-left. Flow and
    ''' OverFlow stretch it to the control's width and differ only in how the tool strip places
    ''' items that don't fit.
    ''' </summary>
    Enum LayoutStyles
        Fixed = 0
        Flow = 1
        OverFlow = 2
    End Enum
#End Region

#Region "DEFAULT VALUES"
    ''' <summary>
    ''' The constructor assigns these same values as literals instead of reading the constants.
    ''' </summary>
    Const m_def_ReadOnly = False
    Const m_def_BarraControles = True
    Const m_def_BarraRodape = True
    Const m_def_TamanhoTotal As Short = 0
#End Region

#Region "PRIVATE VARIABLES"
    Private m_bReadOnly As Boolean 'Default False
    Private m_bBarraControles As Boolean  'Default True
    Private m_bBarraRodape As Boolean  'Default True
    ''' <summary>
    ''' Set by typing and by the Text setter, cleared by the TextRTF setter, and read through
    ''' Alterado.
    ''' </summary>
    Private m_bChange As Boolean '* Usada para controlar exibição da msg de " deseja salvar" qdo form é fechado
    Private m_bResize As Boolean = False
    Private m_dTamanhoTotal As Double
    Private m_BackColor As System.Drawing.Color
    Private m_ForeColor As System.Drawing.Color
    ''' <summary>
    ''' True while UpdateTextInfo or chkAlign_Click change toolbar states in code. Handlers that
    ''' those changes trigger, such as the combos' SelectedIndexChanged, check it and return instead
    ''' of reapplying formatting to the text.
    ''' </summary>
    Private mbAtualizando As Boolean = False
    ''' <summary>
    ''' Together with mdFontSize, caches what the font and size combos show, so UpdateTextInfo
    ''' touches a combo only when the font differs. An empty name or a size of 0 means no item is
    ''' selected.
    ''' </summary>
    Private msFontName As String = ""
    Private mdFontSize As Single = 0
    Dim mEnLayoutStyle As LayoutStyles
#End Region

#Region "EVENTOS CONTROLES"
    ''' <summary>
    ''' Lists the installed font families and the sizes 6 to 70. The size combo's index is therefore
    ''' always the point size minus 6, which UpdateTextInfo relies on. Then starts with empty text
    ''' in black 12-point Times New Roman and syncs the toolbar to it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim i As Short
        m_bChange = False
        m_bReadOnly = False
        m_bBarraControles = True
        m_bBarraRodape = True
        m_BackColor = System.Drawing.SystemColors.Window
        m_ForeColor = System.Drawing.SystemColors.WindowText


        Dim objFamily As FontFamily

        cboFontCombo.Items.Clear()

        For Each objFamily In FontFamily.Families
            cboFontCombo.Items.Add(objFamily.Name)
        Next objFamily

        cboSizeCombo.Items.Clear()

        For i = 6 To 70
            ' Str adds a leading space for positive numbers, so 12 is listed as " 12". CSng in the
            ' combo handlers still parses it.
            cboSizeCombo.Items.Add(Str(i))
        Next

        Me.rtfRichTextBox.Clear()

        Me.LimpaFormatacao()

        UpdateTextInfo()

    End Sub

    Public Property BorderStyle() As System.Windows.Forms.BorderStyle
        Get
            Return rtfRichTextBox.BorderStyle
        End Get
        Set(ByVal Value As System.Windows.Forms.BorderStyle)
            rtfRichTextBox.BorderStyle = Value
        End Set
    End Property

    ''' <summary>
    ''' In all three overloads, a Nothing SelectionFont (the selection spans several fonts) sends
    ''' the change to the whole box's Font instead. Focus then returns to the text box so typing can
    ''' go on.
    ''' </summary>
    Private Sub AtualizaFont(ByVal estilo As FontStyle)
        If (rtfRichTextBox.SelectionFont Is Nothing) Then
            rtfRichTextBox.Font = New Font(rtfRichTextBox.Font, estilo)
        Else
            rtfRichTextBox.SelectionFont = New Font(rtfRichTextBox.SelectionFont, estilo)
        End If
        rtfRichTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Keeps the family and style of the font being replaced and changes only the size.
    ''' </summary>
    Private Sub AtualizaFont(ByVal size As Single)
        If (rtfRichTextBox.SelectionFont Is Nothing) Then
            rtfRichTextBox.Font = New Font(rtfRichTextBox.Font.FontFamily, size, rtfRichTextBox.Font.Style)
        Else
            rtfRichTextBox.SelectionFont = New Font(rtfRichTextBox.SelectionFont.FontFamily, size, rtfRichTextBox.SelectionFont.Style)
        End If
        rtfRichTextBox.Focus()
    End Sub

    Private Sub AtualizaFont(ByVal fontName As String, ByVal size As Single, ByVal estilo As FontStyle)
        If (rtfRichTextBox.SelectionFont Is Nothing) Then
            rtfRichTextBox.Font = New Font(fontName, size, estilo)
        Else
            rtfRichTextBox.SelectionFont = New Font(fontName, size, estilo)
        End If
        rtfRichTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Used throughout as "the font shown in the toolbar". For a mixed selection it falls back to
    ''' the box's own Font.
    ''' </summary>
    Private Function getCurrentFont() As Font
        If (rtfRichTextBox.SelectionFont Is Nothing) Then
            getCurrentFont = rtfRichTextBox.Font
        Else
            getCurrentFont = rtfRichTextBox.SelectionFont
        End If
    End Function
#End Region

#Region "METODOS PUBLICOS"
    Public Function Alterado() As Boolean
        '*---------------------------------------------------------------
        '* finção: Retornar o atributo "m_bChange" que indica se ouve
        '*       qualuer alteração no conteúdo do controle
        '*---------------------------------------------------------------

        Alterado = m_bChange

    End Function

    ''' <summary>
    ''' The setter first pins the whole box to the current font, so the new plain text takes that
    ''' font. Any RTF formatting in the old content is lost.
    ''' </summary>
    Public Property Text() As String
        Get
            Text = rtfRichTextBox.Text
        End Get
        Set(ByVal Value As String)
            rtfRichTextBox.Font = getCurrentFont()
            rtfRichTextBox.Text = Value
            m_bChange = True
        End Set
    End Property
    ''' <summary>
    ''' Builds a new converter on each read and passes it the full RTF markup with the option string
    ''' as given.
    ''' </summary>
    Public ReadOnly Property HTML() As String

        Get
            Dim rtf2html As New rtf2html
            HTML = rtf2html.rtf2html3(rtfRichTextBox.Rtf.ToString, "+H+G+F=3")

        End Get
    End Property

    ''' <summary>
    ''' Both setters scroll to the caret so the new position is visible.
    ''' </summary>
    Public Property SelectionStart() As Integer
        Get
            SelectionStart = rtfRichTextBox.SelectionStart
        End Get
        Set(ByVal Value As Integer)
            rtfRichTextBox.SelectionStart = Value
            rtfRichTextBox.ScrollToCaret()
        End Set
    End Property
    Public Property SelectionLength() As Integer
        Get
            SelectionLength = rtfRichTextBox.SelectionLength
        End Get
        Set(ByVal Value As Integer)
            rtfRichTextBox.SelectionLength = Value
            rtfRichTextBox.ScrollToCaret()
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the designer, so RTF content is never written into designer code. The flag is
    ''' cleared after Rtf is assigned because that assignment raises TextChanged, whose handler sets
    ''' m_bChange. In the other order, freshly loaded content would count as changed.
    ''' </summary>
    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Bindable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> Public Property TextRTF() As String
        Get
            TextRTF = rtfRichTextBox.Rtf
        End Get
        Set(ByVal Value As String)
            rtfRichTextBox.Rtf = Value
            m_bChange = False
        End Set
    End Property

    ''' <summary>
    ''' The one-argument RichTextBox.LoadFile expects RTF content. Any failure is rethrown wrapped,
    ''' keeping its message.
    ''' </summary>
    Public Sub LoadFile(ByVal sCaminho As String)

        Try
            rtfRichTextBox.LoadFile(sCaminho)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Capacity that the footer compares the RTF length against. Zero or less switches the footer
    ''' to a character count. Setting it does not redraw the footer; the next text change does.
    ''' </summary>
    Public Property TamanhoTotal() As Double
        Get
            TamanhoTotal = m_dTamanhoTotal
        End Get
        Set(ByVal Value As Double)
            m_dTamanhoTotal = Value

        End Set
    End Property

    ''' <summary>
    ''' With the toolbar shown, the text box starts 2 pixels below it and also leaves room for the
    ''' footer plus 2. Example: a control 300 high, a toolbar at Y 0 and 25 high, and a 20-high
    ''' footer give a top of 27 and a height of 300-25-2-22 = 251. Hidden, the box starts at 0.
    ''' </summary>
    Public Property ShowBarraControles() As Boolean
        Get
            ShowBarraControles = m_bBarraControles
        End Get
        Set(ByVal Value As Boolean)

            m_bBarraControles = Value
            picControles.Visible = m_bBarraControles

            If m_bBarraControles Then
                rtfRichTextBox.Location = New System.Drawing.Point(0, (picControles.Location.Y + picControles.Size.Height) + 2)
                rtfRichTextBox.Size = New System.Drawing.Size(Me.Size.Width, ((Me.Size.Height - picControles.Size.Height) - 2) - IIf(m_bBarraRodape, picRodape.Size.Height + 2, 0))
            Else
                rtfRichTextBox.Location = New System.Drawing.Point(0, 0)
                rtfRichTextBox.Size = New System.Drawing.Size(Me.Size.Width, (Me.Size.Height - IIf(m_bBarraRodape, picRodape.Size.Height + 2, 0)))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only the text box's height is recomputed here; its top is left where the toolbar setting put
    ''' it. Showing the footer also refreshes its text right away.
    ''' </summary>
    Public Property ShowBarraRodape() As Boolean
        Get
            ShowBarraRodape = m_bBarraRodape
        End Get
        Set(ByVal Value As Boolean)

            m_bBarraRodape = Value
            picRodape.Visible = m_bBarraRodape
            If m_bBarraRodape Then
                rtfRichTextBox.Size = New System.Drawing.Size(Me.Size.Width, (((Me.Size.Height - IIf(m_bBarraControles, picControles.Size.Height + 2, 0)) - picRodape.Size.Height) - 2))
                UpdateTextFoot()

            Else
                rtfRichTextBox.Size = New System.Drawing.Size(Me.Size.Width, (Me.Size.Height - IIf(m_bBarraControles, picControles.Size.Height + 2, 0)))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Acts only when the value actually changes. It disables every toolbar button and both combos,
    ''' Copy included, makes the text box read-only and removes the control from tab order.
    ''' </summary>
    Public Property [ReadOnly]() As Boolean Implements NorteNix.Controls.IprReadOnly.[ReadOnly]
        Get

            [ReadOnly] = m_bReadOnly

        End Get
        Set(ByVal Value As Boolean)

            Dim lbEnable As Boolean = Not Value

            If m_bReadOnly <> Value Then
                m_bReadOnly = Value


                chkAlignLeft.Enabled = lbEnable
                chkAlignCenter.Enabled = lbEnable
                chkAlignRight.Enabled = lbEnable
                btnCut.Enabled = lbEnable
                btnCopy.Enabled = lbEnable
                btnPaste.Enabled = lbEnable
                chkFormatColor.Enabled = lbEnable
                chkList.Enabled = lbEnable
                chkFontBold.Enabled = lbEnable
                chkFontItalic.Enabled = lbEnable
                chkFontUnderline.Enabled = lbEnable
                chkFontStrikeout.Enabled = lbEnable
                cboFontCombo.Enabled = lbEnable
                cboSizeCombo.Enabled = lbEnable

                rtfRichTextBox.ReadOnly = m_bReadOnly

                Me.TabStop = Not Value

            End If
        End Set
    End Property

    ''' <summary>
    ''' Blinks the footer between the caption colour and red while over capacity. The label's Tag
    ''' toggles between 0 and 1; UpdateTextFoot resets it to 0 before starting the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

        If Val(lblPercentual.Tag) = 0 Then
            lblPercentual.ForeColor = System.Drawing.SystemColors.ActiveCaption
            lblPercentual.Tag = 1
        Else
            lblPercentual.ForeColor = System.Drawing.Color.Red
            lblPercentual.Tag = 0
        End If
    End Sub


    ''' <summary>
    ''' Parses the number before "%" in the footer text, so it works only in percentage mode. In
    ''' character-count mode there is no "%", so IndexOf returns -1, Substring throws, and the error
    ''' is rethrown wrapped.
    ''' </summary>
    Public ReadOnly Property PercentualUsado() As Single
        Get
            Try
                PercentualUsado = lblPercentual.Text.Substring(0, lblPercentual.Text.IndexOf("%"))
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Every edit marks the control as changed. The toolbar is synced only while visible, and
    ''' UpdateTextFoot checks the footer's visibility itself.
    ''' </summary>
    Private Sub rtfRichTextBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rtfRichTextBox.TextChanged
        m_bChange = True
        If m_bBarraControles Then
            Call UpdateTextInfo()
        End If
        Call UpdateTextFoot()
    End Sub

    ''' <summary>
    ''' Resets formatting to black on the window background, 12-point Times New Roman regular,
    ''' left-aligned and without bullets, then sets the box's Font to a regular version of that
    ''' font.
    ''' </summary>
    Private Sub LimpaFormatacao()

        setaTextColor(System.Drawing.Color.Black)

        AtualizaFont("Times New Roman", 12, FontStyle.Regular)

        With rtfRichTextBox

            .SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Left
            .SelectionBullet = False

            .Font = New Font(getCurrentFont(), System.Drawing.FontStyle.Regular)

        End With


    End Sub

    Private Sub rtfRichTextBox_SelectionChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rtfRichTextBox.SelectionChanged

        If m_bBarraControles Then
            Call UpdateTextInfo()
        End If

    End Sub

    ''' <summary>
    ''' The percentage uses the length of the RTF markup, not of the plain text, so formatting codes
    ''' count too. It is 0 when there is no plain text. Example: TamanhoTotal 2000 and markup of
    ''' 1700 characters give 85, shown as "85.000% usados" in orange. Up to 80 shows the highlight
    ''' colour, and over 100 shows red and starts the blinking timer.
    ''' </summary>
    Private Sub UpdateTextFoot()
        Dim dblPorcentagem As Single
        If m_bBarraRodape Then
            If m_dTamanhoTotal > 0 Then
                dblPorcentagem = CSng(IIf(Len(rtfRichTextBox.Text) = 0, 0, (Len(rtfRichTextBox.Rtf()) * 100) / m_dTamanhoTotal))

                lblPercentual.Text = FormatNumber(dblPorcentagem, 3) & "% usados"

                If dblPorcentagem <= 80 Then
                    lblPercentual.ForeColor = System.Drawing.SystemColors.Highlight
                    Timer1.Enabled = False
                ElseIf dblPorcentagem > 80 And dblPorcentagem <= 100 Then
                    lblPercentual.ForeColor = System.Drawing.Color.Orange
                    Timer1.Enabled = False
                Else
                    lblPercentual.ForeColor = System.Drawing.Color.Red
                    lblPercentual.Tag = 0
                    Timer1.Enabled = True
                End If
            Else
                lblPercentual.Text = "Caracteres " & Len(rtfRichTextBox.Text)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the current font's styles, bullet state and alignment into the toolbar. The combos
    ''' change only when the cached name or size differs. The guard is needed because selecting a
    ''' combo item raises SelectedIndexChanged, which would otherwise apply the font again. Finally
    ''' always clears the guard, even when an error is rethrown.
    ''' </summary>
    Private Sub UpdateTextInfo()

        If mbAtualizando Then Exit Sub
        mbAtualizando = True
        Try

            If getCurrentFont.Bold Then
                chkFontBold.Checked = True
            Else
                chkFontBold.Checked = False
            End If

            If getCurrentFont.Italic Then
                chkFontItalic.Checked = True
            Else
                chkFontItalic.Checked = False
            End If

            If getCurrentFont.Underline Then
                chkFontUnderline.Checked = True
            Else
                chkFontUnderline.Checked = False
            End If

            If getCurrentFont.Strikeout Then
                chkFontStrikeout.Checked = True
            Else
                chkFontStrikeout.Checked = False
            End If

            If rtfRichTextBox.SelectionBullet Then
                chkList.Checked = True
            Else
                chkList.Checked = False
            End If

            With rtfRichTextBox

                Select Case .SelectionAlignment
                    Case System.Windows.Forms.HorizontalAlignment.Left
                        chkAlignLeft.Checked = True
                        chkAlignCenter.Checked = False
                        chkAlignRight.Checked = False
                    Case System.Windows.Forms.HorizontalAlignment.Center
                        chkAlignLeft.Checked = False
                        chkAlignCenter.Checked = True
                        chkAlignRight.Checked = False
                    Case System.Windows.Forms.HorizontalAlignment.Right
                        chkAlignLeft.Checked = False
                        chkAlignCenter.Checked = False
                        chkAlignRight.Checked = True
                    ' Any other alignment value leaves all three alignment buttons unchecked.
                    Case Else
                        chkAlignLeft.Checked = False
                        chkAlignCenter.Checked = False
                        chkAlignRight.Checked = False
                End Select
            End With

            If msFontName <> getCurrentFont.Name Then
                ' A font name that isn't an installed family clears the combo and the cache.
                If cboFontCombo.Items.Contains(getCurrentFont.Name) Then
                    msFontName = getCurrentFont.Name
                    cboFontCombo.SelectedItem = msFontName
                Else
                    msFontName = ""
                    cboFontCombo.SelectedIndex = -1
                End If
            End If

            If mdFontSize <> getCurrentFont.SizeInPoints Then
                ' Maps points to an index by subtracting 6, so 12 points selects index 6 (" 12").
                ' A fractional size such as 10.5 gives 4.5, which the implicit conversion to an
                ' index rounds to even, 4, so the combo shows 10. Sizes outside 6 to 70 clear the
                ' selection.
                If Val(getCurrentFont.SizeInPoints) <= 70 And Val(getCurrentFont.SizeInPoints) >= 6 Then
                    cboSizeCombo.SelectedIndex = Val(getCurrentFont.SizeInPoints) - 6
                    mdFontSize = getCurrentFont.SizeInPoints
                Else
                    mdFontSize = 0
                    cboSizeCombo.SelectedIndex = -1
                End If
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            mbAtualizando = False
        End Try

    End Sub

    ''' <summary>
    ''' Sets or clears only the Bold flag with Or / And Not and keeps the other flags. For example,
    ''' Bold|Italic with Bold unchecked becomes Italic. The italic, underline and strikeout handlers
    ''' below follow the same pattern.
    ''' </summary>
    Private Sub chkFontBold_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkFontBold.Click

        If mbAtualizando Then Exit Sub


            If chkFontBold.Checked Then
                AtualizaFont(getCurrentFont.Style Or FontStyle.Bold)
            Else
                AtualizaFont(getCurrentFont.Style And (Not FontStyle.Bold))
            End If


    End Sub

    Private Sub chkFontItalic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkFontItalic.Click
        If mbAtualizando Then Exit Sub


            If chkFontItalic.Checked Then
                AtualizaFont(getCurrentFont.Style Or FontStyle.Italic)
            Else
                AtualizaFont(getCurrentFont.Style And Not FontStyle.Italic)
            End If


    End Sub

    Private Sub chkFontUnderline_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkFontUnderline.Click

        If mbAtualizando Then Exit Sub


            If chkFontUnderline.Checked Then
                AtualizaFont(getCurrentFont.Style Or FontStyle.Underline)
            Else
                AtualizaFont(getCurrentFont.Style And Not FontStyle.Underline)
            End If


    End Sub

    Private Sub chkFontStrikeout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkFontStrikeout.Click

        If mbAtualizando Then Exit Sub


            If chkFontStrikeout.Checked Then
                AtualizaFont(getCurrentFont.Style Or FontStyle.Strikeout)
            Else
                AtualizaFont(getCurrentFont.Style And Not FontStyle.Strikeout)
            End If


    End Sub

    ''' <summary>
    ''' Applies the colour only when the dialog returns OK. setaTextColor also unchecks this button,
    ''' so it acts as a command rather than a toggle.
    ''' </summary>
    Private Sub chkFormatColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkFormatColor.Click
        If cdColor.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.setaTextColor(cdColor.Color)
        End If

    End Sub

    ''' <summary>
    ''' Makes the three alignment buttons behave like a radio group. The clicked button stays
    ''' checked and the other two are cleared. If the click left none checked, Left is checked
    ''' again, so an alignment is always applied. The guard covers these changes made in code.
    ''' </summary>
    Private Sub chkAlign_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAlignLeft.Click, chkAlignCenter.Click, chkAlignRight.Click
        If mbAtualizando Then Exit Sub

        If chkAlignLeft.Checked Or chkAlignCenter.Checked Or chkAlignRight.Checked Then
            mbAtualizando = True
            If sender Is chkAlignLeft Then
                chkAlignCenter.Checked = False
                chkAlignRight.Checked = False
            ElseIf sender Is chkAlignCenter Then
                chkAlignLeft.Checked = False
                chkAlignRight.Checked = False
            ElseIf sender Is chkAlignRight Then
                chkAlignLeft.Checked = False
                chkAlignCenter.Checked = False
            End If
            mbAtualizando = False
        Else
            mbAtualizando = True
            chkAlignLeft.Checked = True
            mbAtualizando = False
        End If

        If chkAlignLeft.Checked Then
            rtfRichTextBox.SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Left
        ElseIf chkAlignCenter.Checked Then
            rtfRichTextBox.SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Center
        ElseIf chkAlignRight.Checked Then
            rtfRichTextBox.SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Right
        End If
    End Sub

    ''' <summary>
    ''' Turning bullets off also resets the hanging indent to 0, so the paragraph doesn't keep the
    ''' bullet's indentation.
    ''' </summary>
    Private Sub chkList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkList.Click

        If mbAtualizando Then Exit Sub

        With rtfRichTextBox
            If chkList.Checked Then
                .SelectionBullet = True
            Else
                .SelectionBullet = False
                .SelectionHangingIndent = 0
            End If

        End With

    End Sub

    Private Sub btnCut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCut.Click
        rtfRichTextBox.Cut()
    End Sub

    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        rtfRichTextBox.Copy()
    End Sub

    Private Sub btnPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPaste.Click
        rtfRichTextBox.Paste()
    End Sub

    ''' <summary>
    ''' A typed name that isn't in the list reverts to the current font's name. Errors are reported
    ''' through TrataErro instead of being thrown.
    ''' </summary>
    Private Sub cboFontCombo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFontCombo.LostFocus
        Try
            If Not cboFontCombo.Items.Contains(cboFontCombo.Text) Then
                If rtfRichTextBox.SelectionFont Is Nothing Then
                    cboFontCombo.Text = rtfRichTextBox.Font.Name
                Else
                    cboFontCombo.Text = rtfRichTextBox.SelectionFont.Name
                End If
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try


    End Sub

    ''' <summary>
    ''' Updating both caches afterwards keeps the next UpdateTextInfo from selecting the combos
    ''' again.
    ''' </summary>
    Private Sub cboFontCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFontCombo.SelectedIndexChanged

        If mbAtualizando Then Exit Sub


        ' Uses the number in the size box. An empty one falls back to the current font's size.
        Dim lsSize As Single
        If cboSizeCombo.Text.Trim = "" Then
            lsSize = getCurrentFont.SizeInPoints
        Else
            lsSize = CSng(cboSizeCombo.Text)
        End If
        AtualizaFont(cboFontCombo.Text, lsSize, getCurrentFont.Style)
        msFontName = getCurrentFont.Name
        mdFontSize = getCurrentFont.SizeInPoints
    End Sub


    ''' <summary>
    ''' CSng parses the listed text, leading space included. The cache keeps UpdateTextInfo from
    ''' reselecting the same size.
    ''' </summary>
    Private Sub cboSizeCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSizeCombo.SelectedIndexChanged

        If mbAtualizando Then Exit Sub

        AtualizaFont(CSng(cboSizeCombo.Text))
        mdFontSize = getCurrentFont.SizeInPoints

    End Sub

    ''' <summary>
    ''' Sends the Shift+Insert keystroke to the focused control.
    ''' </summary>
    Private Sub imgButtons2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        System.Windows.Forms.SendKeys.Send("+{INSERT}")

    End Sub

    ''' <summary>
    ''' Reads BackColor from the sender through late binding, which Option Strict Off allows, so the
    ''' sender must have a BackColor member.
    ''' </summary>
    Private Sub ColorSelected(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.setaTextColor(sender.BackColor)
    End Sub

    ''' <summary>
    ''' Sets the selection's text colour and resets its highlight to the window background.
    ''' </summary>
    Private Sub setaTextColor(ByVal cor As System.Drawing.Color)
        With rtfRichTextBox
            .SelectionColor = cor
            .SelectionBackColor = System.Drawing.SystemColors.Window
        End With

        chkFormatColor.Checked = False
    End Sub

#End Region

    ''' <summary>
    ''' Re-lays out only when the panel's height no longer matches the tool strip's, for example
    ''' when Flow layout wraps items onto a second row after the control is narrowed. Errors are
    ''' reported through TrataErro instead of being thrown.
    ''' </summary>
    Private Sub prEditorRTF_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Try
            If m_bBarraControles Then
                If Not picControles.Height.Equals(tsToolbar.Height) Then
                    RefreshBarraControles()
                End If
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only on a change. Because the field starts as Fixed (0), setting Fixed first does
    ''' nothing. Each style sets the panel width, anchoring and tool strip layout, then
    ''' RefreshBarraControles fits the text box to the new toolbar height.
    ''' </summary>
    Public Property LayoutStyle() As LayoutStyles
        Get
            Return mEnLayoutStyle
        End Get
        Set(ByVal value As LayoutStyles)

            Try
                If Not mEnLayoutStyle.Equals(value) Then
                    mEnLayoutStyle = value


                    Select Case mEnLayoutStyle
                        Case LayoutStyles.Fixed
                            picControles.Width = 300
                            picControles.Anchor = AnchorStyles.Left Or AnchorStyles.Top
                            tsToolbar.LayoutStyle = ToolStripLayoutStyle.Flow

                        Case LayoutStyles.Flow
                            picControles.Width = Me.ClientSize.Width
                            picControles.Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right
                            tsToolbar.LayoutStyle = ToolStripLayoutStyle.Flow

                        Case LayoutStyles.OverFlow
                            picControles.Width = Me.ClientSize.Width
                            picControles.Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right
                            tsToolbar.LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow

                    End Select

                    RefreshBarraControles()

                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try


        End Set
    End Property

    ''' <summary>
    ''' Sizes the panel to the tool strip and puts the text box 2 pixels below it. The box ends 2
    ''' pixels above the footer's top when the footer is shown, otherwise 2 pixels above the client
    ''' bottom. Example: a 50-high toolbar and a footer at Y 280 give a top of 52 and a height of
    ''' 280-52-2 = 226.
    ''' </summary>
    Private Sub RefreshBarraControles()

        Try


            picControles.Height = tsToolbar.Height

            rtfRichTextBox.Location = New System.Drawing.Point(0, picControles.Height + 2)

            rtfRichTextBox.Height = IIf(m_bBarraRodape, picRodape.Location.Y, Me.ClientSize.Height) - rtfRichTextBox.Location.Y - 2

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

End Class
End Namespace
