' Masked text-entry control for dates and times that keeps one style, such as day/month/year or
' hour:minute. Each style brings its own mask, a validation rule and the format of any minimum and
' maximum limits. Changing Tipo is the central step: it swaps the mask, puts the typed text back,
' and re-runs the DataMinima and DataMaxima setters so the stored limits are reformatted for the
' new style. IsValid checks the text by round-tripping it through the style's format and then
' against the limits. The auto-tab, the HMS/HM/SAMD conversions to compact digit strings and
' OnInvalidated all rely on IsValid.
Imports NorteNix.Util
Namespace Controls.Gerais
Public Class prDataHora
    Implements IprTextMask

    ''' <summary>
    ''' True when the limit was given as "Hoje" in any letter case; the getter then reports "Hoje"
    ''' instead of the stored date, so a later Tipo change resolves it to the current day again.
    ''' </summary>
    Private gbDtMaxHoje As Boolean = False
    Private gbDtMinHoje As Boolean = False
    ''' <summary>
    ''' Starts at -1, which matches no style, so the constructor's first Tipo assignment always
    ''' differs from it and runs the full setter that applies the mask.
    ''' </summary>
    Private giEstilo As prDataHora.TipoEstilo = -1
    ''' <summary>
    ''' Limits are kept already formatted in the current style, such as dd/MM/yyyy or HH:mm; an
    ''' empty string means no limit.
    ''' </summary>
    Private msDataMinima As String = ""
    Private msDataMaxima As String = ""
    Private mbAutoTab As Boolean = False
    Private mbValorObrigatorio As Boolean = False
    Private mbExibeCalendario As Boolean = False


    Public Sub New()
        MyBase.New()

        InitializeComponent()
        Try
            ' The text type is set before Tipo, so the Mask that Tipo assigns applies to a control
            ' that is already in masked mode.
            TipoTexto = TipoDigitacao.Mascarado

            ' Assigning the style here, while giEstilo is still -1, is what gives a new control
            ' the day/month/year mask.
            Tipo = TipoEstilo.EstiloDiaMesAno
            Text = ""
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Enum TipoEstilo
        EstiloDiaMesAno
        EstiloMesAno
        EstiloDiaMes
        EstiloHoraMinSeg
        EstiloHoraMin
        EstiloAno
        ''' <summary>
        ''' Every member after the six base styles is an alias equal to EstiloDiaMesAno, so a
        ''' control declared with any alias, including Mes or DataHora, behaves as a day/month/year
        ''' field.
        ''' </summary>
        Data = EstiloDiaMesAno
        Padrao = EstiloDiaMesAno
        Data_DDMMAAAA = EstiloDiaMesAno
        ' Names 003_MIVOVIA's designers use for the same members.
        completo = EstiloDiaMesAno
        dataCompleta = EstiloDiaMesAno
        prData = EstiloDiaMesAno
        Data_Barra_Extenso = EstiloDiaMesAno
        Normal = EstiloDiaMesAno
        DataHora = EstiloDiaMesAno
        Mes = EstiloDiaMesAno
    End Enum


    Public Property DataMinima() As String
        Get
            ' Returning "Hoje" rather than the stored date lets the Tipo setter pass this value
            ' straight back into the setter and get today's date recalculated and reformatted.
            Return IIf(gbDtMinHoje, "Hoje", msDataMinima)
        End Get
        Set(ByVal Value As String)
            Try


                ' "Hoje" is matched after UCase, so "hoje" and "HOJE" both work, and the value is
                ' replaced by today's date turned into a string.
                If UCase(Value) = "HOJE" Then
                    gbDtMinHoje = True
                    Value = (Date.Today)
                Else
                    If Trim(Value) = "" Then
                        Value = ""
                        gbDtMinHoje = False
                    Else
                        If IsDate(Value) Then
                            gbDtMinHoje = False
                        Else
                            ' A non-empty value that is not a date is ignored: the old limit and
                            ' the Hoje flag both stay as they were.
                            Exit Property
                        End If
                    End If
                End If

                If Value <> "" Then
                    Dim DataValue As Date = CDate(Value)
                    ' The limit is cut down to the fields of the current style; for example, with
                    ' EstiloHoraMin a full date-time keeps only its hour and minute.
                    Select Case giEstilo
                        Case TipoEstilo.EstiloDiaMesAno
                            Value = DataValue.ToString("dd\/MM\/yyyy")

                        Case TipoEstilo.EstiloMesAno
                            Value = DataValue.ToString("MM\/yyyy")

                        Case TipoEstilo.EstiloHoraMinSeg
                            Value = DataValue.ToString("HH\:mm\:ss")

                        Case TipoEstilo.EstiloHoraMin
                            Value = DataValue.ToString("HH\:mm")

                        Case TipoEstilo.EstiloAno
                            Value = DataValue.ToString("yyyy")

                        ' EstiloDiaMes has no case here, so a day/month field always ends up with
                        ' an empty minimum, meaning no lower limit.
                        Case Else
                            Value = ""
                    End Select
                End If
                msDataMinima = Value
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Public Property DataMaxima() As String
        Get
            Return IIf(gbDtMaxHoje, "Hoje", msDataMaxima)
        End Get
        Set(ByVal Value As String)
            Try


                ' Same rules as DataMinima: "Hoje" in any case sets the flag, blank clears the
                ' limit, a non-date is ignored, and the stored value takes the current style's
                ' format.
                If UCase(Value) = "HOJE" Then
                    gbDtMaxHoje = True
                    Value = (Date.Today)
                Else
                    If Trim(Value) = "" Then
                        Value = ""
                        gbDtMaxHoje = False
                    Else
                        If IsDate(Value) Then
                            gbDtMaxHoje = False
                        Else
                            Exit Property
                        End If
                    End If
                End If

                If Value <> "" Then
                    Dim DataValue As Date = CDate(Value)
                    Select Case giEstilo
                        Case TipoEstilo.EstiloDiaMesAno
                            Value = DataValue.ToString("dd\/MM\/yyyy")

                        Case TipoEstilo.EstiloMesAno
                            Value = DataValue.ToString("MM\/yyyy")

                        Case TipoEstilo.EstiloHoraMinSeg
                            Value = DataValue.ToString("HH\:mm\:ss")


                        Case TipoEstilo.EstiloHoraMin
                            Value = DataValue.ToString("HH\:mm")

                        Case TipoEstilo.EstiloAno
                            Value = DataValue.ToString("yyyy")
                        Case Else
                            Value = ""
                    End Select
                End If
                msDataMaxima = Value
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Public Property AutoTab() As Boolean
        Get
            Return mbAutoTab
        End Get
        Set(ByVal value As Boolean)
            mbAutoTab = value
        End Set
    End Property

    ''' <summary>
    ''' Auto-tab moves focus with a Tab keystroke as soon as the text is complete and valid.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        MyBase.OnTextChanged(e)
        If mbAutoTab Then
            If IsValid() Then
                ' Val reads only the leading digits, so "00:00" or empty text gives 0 and does not
                ' tab, while "14:30" gives 14 and does.
                If Val(Text) > 0 Then
                    SendKeys.Send(vbTab)
                End If
            End If
        End If
    End Sub

    Public Property Obrigatorio() As Boolean
        Get
            Return mbValorObrigatorio
        End Get
        Set(ByVal value As Boolean)
            mbValorObrigatorio = value
        End Set
    End Property

    ''' <summary>
    ''' The style decides the mask, the limit formats and which of the HMS, HM and SAMD conversions
    ''' return real values.
    ''' </summary>
    Public Property Tipo() As TipoEstilo

        Get
            Return giEstilo
        End Get

        Set(ByVal Value As TipoEstilo)
            Dim sData As String

            Try
                ' Reassigning the current style does nothing, so the text and the limits are only
                ' rebuilt on a real change.
                If giEstilo <> Value Then
                    giEstilo = Value
                    ' The text is saved before Mask changes and put back afterwards, so switching
                    ' between compatible styles keeps what was typed.
                    sData = Text
                    Select Case giEstilo
                        Case TipoEstilo.EstiloAno
                            ' Every style except day/month/year turns the calendar off first;
                            ' setting it to False never throws, while leaving it on would make the
                            ' style and the button disagree.
                            Me.ExibeCalendario = False
                            Mask = "0000"
                            AjustaSize(35)

                        Case TipoEstilo.EstiloDiaMes
                            Me.ExibeCalendario = False
                            Mask = "00/00"
                            AjustaSize(40)

                        Case TipoEstilo.EstiloDiaMesAno
                            Mask = "00/00/0000"
                            AjustaSize(70)

                        Case TipoEstilo.EstiloHoraMin
                            Me.ExibeCalendario = False
                            Mask = "00:00"
                            AjustaSize(40)

                        Case TipoEstilo.EstiloHoraMinSeg
                            Me.ExibeCalendario = False
                            Mask = "00:00:00"
                            AjustaSize(55)

                        Case TipoEstilo.EstiloMesAno
                            Me.ExibeCalendario = False
                            Mask = "00/0000"
                            AjustaSize(50)
                    End Select
                    Text = sData
                    ' Feeding the limits back through their own setters reformats them for the new
                    ' style; a "Hoje" limit is worked out again from today's date.
                    DataMinima = IIf(gbDtMinHoje, "Hoje", msDataMinima)
                    DataMaxima = IIf(gbDtMaxHoje, "Hoje", msDataMaxima)
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set

    End Property

    ''' <summary>
    ''' Returns True for empty optional text or for text that matches the style, and in either case
    ''' the value must also fall inside any limits.
    ''' </summary>
    Public Function IsValid() As Boolean

        Try
            Dim bRet As Boolean = False

            ' Empty text only counts as valid when Obrigatorio is off; the HMS and SAMD getters
            ' switch it on briefly so that empty text fails.
            If Trim(Text) = "" And Not mbValorObrigatorio Then
                bRet = True
            Else
                ' The parsed date is formatted back in the style and compared with the text, so
                ' any entry whose formatted form differs from what was typed is rejected.
                If IsDate(TextMask) Then
                    Dim DataValue As Date = CDate(TextMask)
                    Select Case giEstilo
                        Case TipoEstilo.EstiloDiaMesAno
                            bRet = TextMask = DataValue.ToString("dd\/MM\/yyyy")
                        Case TipoEstilo.EstiloMesAno
                            bRet = TextMask = DataValue.ToString("MM\/yyyy")
                        Case TipoEstilo.EstiloDiaMes
                            bRet = TextMask = DataValue.ToString("dd\/MM")
                        Case TipoEstilo.EstiloHoraMinSeg
                            bRet = TextMask = DataValue.ToString("HH\:mm\:ss")
                        Case TipoEstilo.EstiloHoraMin
                            bRet = TextMask = DataValue.ToString("HH\:mm")

                    End Select
                Else
                    ' The year style is only accepted here, through Val; four digits from 1000 up
                    ' pass, and in the IsDate branch above no case sets bRet for it.
                    If giEstilo = TipoEstilo.EstiloAno Then bRet = Val(Text) >= 1000
                End If
            End If

            ' Year style compares the year number with the limits. Other styles apply limits only
            ' to text that parses as a date. A negative difference means
            ' the entry is before the minimum, and a positive one means it is after the maximum.
            If bRet Then
                ' For the year style the limits hold yyyy strings, so Val compares plain numbers,
                ' for example 1999 against a minimum of 2000 fails.
                If giEstilo = TipoEstilo.EstiloAno And Trim(Text) <> "" Then
                    If msDataMinima <> "" AndAlso Val(Text) < Val(msDataMinima) Then bRet = False
                    If msDataMaxima <> "" AndAlso Val(Text) > Val(msDataMaxima) Then bRet = False
                ElseIf IsDate(TextMask) Then
                    If msDataMinima <> "" Then
                        ' DateDiff in seconds is negative when the typed value comes before the
                        ' stored minimum, which is parsed from its style-formatted string.
                        If DateDiff("s", msDataMinima, TextMask) < 0 Then
                            bRet = False
                        End If
                    End If
                    If msDataMaxima <> "" Then
                        If DateDiff("s", msDataMaxima, TextMask) > 0 Then
                            bRet = False
                        End If
                    End If
                End If
            End If
            Return bRet
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Gives the time as six digits HHmmss; any text that fails validation, empty text or a
    ''' non-time style gives "000000".
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Bindable(False)> _
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    <System.ComponentModel.Browsable(False)> _
    Public Property HMS() As String
        Get
            Dim bValidar As Boolean = False
            ' Obrigatorio is forced on only for this one IsValid call and then put back, so that
            ' empty text counts as invalid instead of becoming a time.
            If Not mbValorObrigatorio Then
                mbValorObrigatorio = True
                bValidar = IsValid()
                mbValorObrigatorio = False
            Else
                bValidar = IsValid()
            End If

            If bValidar Then
                Dim sData As String
                Dim DataValue As Date = CDate(TextMask)
                Select Case giEstilo
                    Case TipoEstilo.EstiloHoraMinSeg
                        sData = DataValue.ToString("HHmmss")
                        Return sData
                    Case TipoEstilo.EstiloHoraMin
                        ' Hour-minute style has no seconds, so "14:30" becomes "143000".
                        sData = DataValue.ToString("HHmm") & "00"
                        Return sData
                    Case Else
                        Return "000000"
                End Select
            Else
                Return "000000"
            End If
        End Get

        Set(ByVal Value As String)
            ' Zero, empty or non-numeric input clears the field.
            If Val(Value) = 0 Then
                Text = ""
            Else
                ' Short input is padded on the right, for example "143" becomes "143000", and then
                ' becomes "14:30:00" or "14:30" depending on the style.
                Value = Value.PadRight(6, "0"c)
                Select Case giEstilo
                    Case TipoEstilo.EstiloHoraMinSeg
                        Value = Value.Substring(0, 2) & ":" & Value.Substring(2, 2) & ":" & Value.Substring(4, 2)
                    Case TipoEstilo.EstiloHoraMin
                        Value = Value.Substring(0, 2) & ":" & Value.Substring(2, 2)
                    Case Else
                        Value = ""
                End Select
                Text = Value
                ' Values the mask or the limits reject are not kept; the field is cleared.
                If Not IsValid() Then Text = ""
            End If
        End Set
    End Property

    ''' <summary>
    ''' Four-digit HHmm view built on HMS: the getter takes its first four digits and the setter
    ''' adds "00" seconds before passing the value to HMS.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Bindable(False)> _
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    <System.ComponentModel.Browsable(False)> _
    Public Property HM() As String
        Get
            'HHMMSS
            Return HMS.Substring(0, 4)
        End Get

        Set(ByVal Value As String)
            'HHMMSS
            HMS = Value & "00"
        End Set
    End Property


    ''' <summary>
    ''' Gives the date as yyyyMMdd digits; invalid or empty text, and the time styles, give
    ''' "00000000".
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Bindable(False)> _
    Public Property SAMD() As String
        Get
            Dim bValidar As Boolean = False
            If Not mbValorObrigatorio Then
                mbValorObrigatorio = True
                bValidar = IsValid()
                mbValorObrigatorio = False
            Else
                bValidar = IsValid()
            End If

            If bValidar Then
                Dim sData As String
                ' The year style's text is not turned into a Date, so MinValue stands in and its
                ' digits come from Val(TextMask) instead.
                Dim DataValue As Date = If(giEstilo = TipoEstilo.EstiloAno, Date.MinValue, CDate(TextMask))
                Select Case giEstilo
                    Case TipoEstilo.EstiloDiaMesAno
                        sData = DataValue.ToString("yyyyMMdd")
                        Return sData
                    Case TipoEstilo.EstiloMesAno
                        sData = DataValue.ToString("yyyyMM") & "01"
                        Return sData
                    Case TipoEstilo.EstiloDiaMes
                        ' Day/month style returns only four digits, MMdd, not eight.
                        sData = DataValue.ToString("MMdd")
                        Return sData
                    Case TipoEstilo.EstiloAno
                        ' A year gets four zeros added, so a year value is also eight digits long,
                        ' with 0000 for the month and day.
                        sData = Val(TextMask).ToString("0000") & "0000"
                        Return sData
                    Case Else
                        Return "00000000"
                End Select
            Else
                Return "00000000"
            End If
        End Get

        Set(ByVal Value As String)
            If Val(Value) = 0 Then
                Text = ""
            Else
                ' Input is padded to eight digits before being split; for day/month style the
                ' first four digits are read as MMdd, so "1231" becomes "31/12".
                Value = Value.PadRight(8, "0"c)
                Select Case giEstilo
                    Case TipoEstilo.EstiloDiaMesAno
                        Value = Value.Substring(6, 2) & "/" & Value.Substring(4, 2) & "/" & Value.Substring(0, 4)

                    Case TipoEstilo.EstiloMesAno
                        Value = Value.Substring(4, 2) & "/" & Value.Substring(0, 4)

                    Case TipoEstilo.EstiloDiaMes
                        Value = Value.Substring(2, 2) & "/" & Value.Substring(0, 2)

                    Case TipoEstilo.EstiloAno
                        Value = Value.Substring(0, 4)

                    Case Else
                        Value = ""
                End Select
                Text = Value
                ' A rebuilt value that fails IsValid, for example one outside the limits, leaves
                ' the field empty.
                If Not IsValid() Then Text = ""
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reading goes to the base TextMask, but writing sets the Text of whatever TextBoxAtiva
    ''' returns.
    ''' </summary>
    Public Shadows Property TextMask() As String Implements IprTextMask.TextMask
        Get
            Return MyBase.TextMask()
        End Get
        Set(ByVal value As String)
            TextBoxAtiva().Text = value
        End Set
    End Property

    Public Property ExibeCalendario As Boolean
        Get
            Return mbExibeCalendario
        End Get
        Set(ByVal value As Boolean)
            Try
                ' The calendar is only allowed with the day/month/year style; any other style
                ' forces the flag off and raises an error, which is then wrapped and thrown again.
                If value And giEstilo <> TipoEstilo.EstiloDiaMesAno Then
                    mbExibeCalendario = False
                    Throw New Exception("A propriedade ExibeCalendario não pode ser configurada com Estilo diferente de Dia/Mês/Ano")
                End If

                If mbExibeCalendario <> value Then
                    mbExibeCalendario = value
                    If mbExibeCalendario Then
                        btnCalendario.Visible = True
                        ' With the button visible, the masked box gets the control width minus the
                        ' button, a 2-pixel gap and LeftControl, and TextBox1 is given the same
                        ' width.
                        MaskedTextBox1.Width = Me.Width - btnCalendario.Width - 2 - LeftControl
                    Else
                        btnCalendario.Visible = False
                        MaskedTextBox1.Width = Me.Width - LeftControl
                    End If
                    TextBox1.Width = MaskedTextBox1.Width
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Opens the date picker just below the entry box, starting from the current text and the
    ''' current limits.
    ''' </summary>
    Private Sub btnCalendario_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnCalendario.Click
        Try

            Dim sdata As String = TextMask

            Dim frmSelecionaData As New Util.Forms.SelecionaData
            frmSelecionaData.StartPosition = FormStartPosition.Manual
            ' The masked box's position is turned into screen coordinates and moved down by the
            ' control's height, so the picker opens under the field.
            Dim spt As Point = PointToScreen(MaskedTextBox1.Location)
            spt.Y += Me.Height
            frmSelecionaData.Location = spt

            ' Text is set from sdata only when CarregaForm returns True; otherwise the field is
            ' left as it was.
            If frmSelecionaData.CarregaForm(sdata, msDataMinima, msDataMaxima) Then
                Me.Text = sdata
            End If
        Catch ex As Exception
            ' Inside this click handler, errors are passed to TrataErro and not thrown.
            Util.FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' When the calendar button is showing, the width that remains after the base setter runs is
    ''' cut by the button width and the 2-pixel gap, the same as in ExibeCalendario.
    ''' </summary>
    Public Overrides Property LeftControl() As Integer
        Get
            Return MyBase.LeftControl
        End Get
        Set(ByVal value As Integer)
            MyBase.LeftControl = value
            If mbExibeCalendario Then
                MaskedTextBox1.Width = MaskedTextBox1.Width - btnCalendario.Width - 2
                TextBox1.Width = MaskedTextBox1.Width
            End If
        End Set
    End Property

    ''' <summary>
    ''' The base handler, which raises the Invalidated event, only runs while the content fails
    ''' IsValid, so listeners hear only about invalid states.
    ''' </summary>
    Protected Overrides Sub OnInvalidated(ByVal e As System.Windows.Forms.InvalidateEventArgs)
        If Not IsValid() Then
            MyBase.OnInvalidated(e)
        End If
    End Sub
End Class
End Namespace
