' Shows a modal date picker and hands the chosen date back to the caller. CarregaForm picks the
' start date: the given one, the session date or today. It clamps that date to optional limits,
' shows the form, and writes the date back only when the user confirms. The user confirms with
' Enter, or with a second mouse-up before Timer1 ticks. ValidaFechamento then accepts only a
' single-day selection made within 250 ms of mlTempo. Escape closes without confirming.
Namespace Util.Forms
Friend Class SelecionaData

    Private mbOK As Boolean

    Private mbMouseClick As Boolean = False
    ''' <summary>
    ''' Milliseconds within the current hour: 12:34:56.789 gives 34*60000 + 56*1000 + 789 = 2096789.
    ''' </summary>
    Private mlTempo As Long = 0
    Private msData As String = ""

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' sData is overwritten only on confirmation, and the return value tells the caller whether
    ''' that happened.
    ''' </summary>
    Friend Function CarregaForm(ByRef sData As String, ByVal sDataMinima As String, ByVal sDataMaxima As String) As Boolean
        Try
            ' An unparsable sData falls back to the logged-in session date when there is one, else
            ' to today as dd/MM/yyyy.
            If Not IsDate(sData) Then
                If NorteNix.Servidor.FunServ.getMTM IsNot Nothing Then
                    If NorteNix.Servidor.FunServ.getMTM.Logado Then
                        msData = ForData(NorteNix.Servidor.FunServ.getMTM.SAMD, False)
                    Else
                        msData = Date.Today.ToString("dd/MM/yyyy")
                    End If
                Else
                    msData = Date.Today.ToString("dd/MM/yyyy")
                End If
            Else
                msData = sData
            End If
            If IsDate(sDataMinima) Then
                MonthCalendar1.MinDate = DateValue(sDataMinima)
            End If
            If IsDate(sDataMaxima) Then
                MonthCalendar1.MaxDate = DateValue(sDataMaxima)
            End If
            ' Clamping keeps SetDate inside the bounds just set, so a start date before MinDate
            ' opens on MinDate instead.
            Dim dData As Date = CDate(msData)
            If dData < MonthCalendar1.MinDate Then dData = MonthCalendar1.MinDate
            If dData > MonthCalendar1.MaxDate Then dData = MonthCalendar1.MaxDate
            MonthCalendar1.SetDate(dData)
            ShowDialog()
            If mbOK Then
                sData = msData
            End If
            Return mbOK
        Catch e As Exception
            Throw New Exception(e.Message, e)
        End Try
    End Function

    Private Sub MonthCalendar1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MonthCalendar1.MouseUp
        Try
            ' The first mouse-up only records the time and opens the double-click window; a second
            ' mouse-up before Timer1 ticks attempts to close.
            If Not mbMouseClick Then
                mlTempo = System.DateTime.Now.Minute * 60000L + System.DateTime.Now.Second * 1000L + System.DateTime.Now.Millisecond
                mbMouseClick = True
                Timer1.Enabled = True
            Else
                mbMouseClick = False
                Timer1.Enabled = False
                If ValidaFechamento() Then
                    mbOK = True
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MonthCalendar1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MonthCalendar1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Stamping the time just before validation makes the 250 ms check pass for Enter
                ' unless the selection spans several days.
                mlTempo = System.DateTime.Now.Minute * 60000L + System.DateTime.Now.Second * 1000L + System.DateTime.Now.Millisecond
                If ValidaFechamento() Then
                    mbOK = True
                    Me.Close()
                End If
            ElseIf e.KeyCode = Keys.Escape Then
                mbOK = False
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Function ValidaFechamento()

        Dim lTempo As Long

        Try

            ' A dragged multi-day selection fails here, so the form stays open.
            If MonthCalendar1.SelectionRange.Start = MonthCalendar1.SelectionRange.End Then

                lTempo = System.DateTime.Now.Minute * 60000L + System.DateTime.Now.Second * 1000L + System.DateTime.Now.Millisecond
                ' The >= 0 test rejects a difference that turned negative because the hour rolled
                ' over between the two readings.
                If lTempo - mlTempo < 250 And lTempo - mlTempo >= 0 Then

                    msData = MonthCalendar1.SelectionRange.Start.ToString("dd/MM/yyyy")
                    Return True

                End If

            End If

            Return False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The tick ends the double-click window, so the next mouse-up starts over.
            Timer1.Enabled = False
            mbMouseClick = False
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub SelecionaData_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            ' Runs on every activation, keeping the form exactly as large as the calendar.
            Me.Size = MonthCalendar1.Size
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
End Namespace
