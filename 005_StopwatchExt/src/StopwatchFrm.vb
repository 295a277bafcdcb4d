' A single window runs either a stopwatch or a countdown, chosen by CB1.Checked, and setView
' redraws labels, icons and the display whenever the mode changes. The stopwatch shows
' StopWatch.Elapsed plus swLast, and swLast gathers finished runs and the total saved from the
' last session. The countdown takes its length from h, m and s through resetCountDown into
' CDresult. CD_Tick subtracts CountDown.Elapsed from that length and, at the end, starts Alarm. A
' message filter tracks the mouse so Panel1 shows only while the cursor is over the form.
Option Explicit On

Public Class StopwatchFrm
    Implements IMessageFilter

    Const WM_MOUSELEAVE As Integer = &H2A3
    Const WM_MOUSEMOVE As Integer = &H200

    ''' <summary>
    ''' Holds the last known state, so OnMouseEnter and OnMouseLeave are raised only when it
    ''' changes, not on every move.
    ''' </summary>
    Private MouseInForm As Boolean = False

    Private StopWatch As New Stopwatch
    Private CountDown As New Stopwatch
    ''' <summary>
    ''' Full countdown length, rebuilt by resetCountDown on each edit of h, m or s.
    ''' </summary>
    Private CDresult As TimeSpan
    Private CDStart As TimeSpan
    Private SWStart As TimeSpan
    ''' <summary>
    ''' Time from earlier stopwatch runs, including the saved total, which is added to whatever
    ''' StopWatch currently holds.
    ''' </summary>
    Private swLast As TimeSpan
    ''' <summary>
    ''' Counts Alarm ticks since the countdown ended; reset to 0 before Alarm starts.
    ''' </summary>
    Private alarmCount As Integer


    ''' <summary>
    ''' Never assigns a result, so it returns False and every message still reaches its control; it
    ''' only watches.
    ''' </summary>
    Public Function PreFilterMessage(ByRef m As System.Windows.Forms.Message) _
      As Boolean Implements System.Windows.Forms.IMessageFilter.PreFilterMessage

        ' This section filters for MouseLeave and MouseHover because the default mechanism was flakey
        If m.Msg = WM_MOUSELEAVE OrElse m.Msg = WM_MOUSEMOVE Then

            ' MousePosition is in screen coordinates, so it is converted before testing; a cursor
            ' over a child control still counts as inside.
            If Me.ClientRectangle.Contains(Me.PointToClient(Control.MousePosition)) Then

                If Not MouseInForm Then
                    Me.OnMouseEnter(Nothing)
                End If
                MouseInForm = True

            Else

                If MouseInForm Then
                    Me.OnMouseLeave(Nothing)
                End If
                MouseInForm = False

            End If

        End If

    End Function


    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Removed again only on a real close in FormClosing, not when the form is merely hidden.
        Application.AddMessageFilter(Me)

        Me.TopMost = True
        ' The display resumes from the previous session's stopwatch total.
        swLast = My.Settings.lastSW

        setView()

    End Sub

    ''' <summary>
    ''' Start on a Stopwatch resumes from its current Elapsed, so Start, Start pauses and continues
    ''' without losing time.
    ''' </summary>
    Private Sub StartBtn_Click(sender As Object, e As EventArgs) Handles StartBtn.Click

        'If checkbox is checked, The countdown code runs. Otherwise stopwatch runs.
        If CB1.Checked Then

            'Toggle countdown
            If CD.Enabled Then
                CD.Stop()
                CountDown.Stop()
                StartBtn.Text = "Start"
            Else
                CD.Start()
                CountDown.Start()
                StartBtn.Text = "Stop"
            End If

        Else

            'Toggle stopwatch
            If SW.Enabled Then
                SW.Stop()
                StopWatch.Stop()
                StartBtn.Text = "Start"
            Else
                SW.Start()
                StopWatch.Start()
                StartBtn.Text = "Stop"
            End If

        End If

    End Sub

    ''' <summary>
    ''' Stopping the countdown keeps CountDown.Elapsed, so a later Start continues from the
    ''' remaining time.
    ''' </summary>
    Private Sub StopBtn_Click(sender As Object, e As EventArgs) Handles StopBtn.Click

        If CB1.Checked Then
            CD.Stop()
            CountDown.Stop()
        Else
            SW.Stop()
            StopWatch.Stop()
            ' The run's time moves into swLast, which the display adds to the clock's, so it
            ' counts once.
            swLast += StopWatch.Elapsed
            StopWatch.Reset()
        End If

    End Sub

    ''' <summary>
    ''' In countdown mode CDresult is rebuilt from the fields, so the next Start runs the full
    ''' length again.
    ''' </summary>
    Private Sub ResetBtn_Click(sender As Object, e As EventArgs) Handles ResetBtn.Click

        countDisplay.BackColor = SystemColors.Control
        StartBtn.Text = "Start"
        If CB1.Checked Then
            resetCountDown()
            CountDown.Reset()
            CD.Stop()

        Else
            StopWatch.Reset()
            countDisplay.Text = "00:00:00"
            swLast = New TimeSpan()
            SW.Stop()

        End If

    End Sub

    Private Sub setView()

        If CB1.Checked Then
            Me.Text = "Countdown Timer"
            timeP.Visible = True
            TrackBar1.Visible = True

            CB1.BackgroundImage = My.Resources.Timer_icon2

            If CD.Enabled Then
                StartBtn.Text = "Stop"
            Else
                StartBtn.Text = "Start"
            End If

        Else
            countDisplay.BackColor = SystemColors.Control
            Me.Text = "Stopwatch"
            timeP.Visible = False
            TrackBar1.Visible = False
            CB1.BackgroundImage = My.Resources.stopwatch_icon
            ' Example: Elapsed 2:05:07 plus swLast 24:00:00 gives TotalHours 26.08, floored to 26,
            ' showing "26:05:07"; hours are not wrapped at 24.
            Dim swResult As TimeSpan = StopWatch.Elapsed + swLast
            If CB1.Checked = False Then
                countDisplay.Text = String.Format("{0:00}:{1:00}:{2:00}", Math.Floor(swResult.TotalHours), swResult.Minutes, swResult.Seconds)
            End If
            If SW.Enabled Then
                StartBtn.Text = "Stop"
            Else
                StartBtn.Text = "Start"
            End If
        End If

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs)
        setView()
    End Sub

    ''' <summary>
    ''' A field that is not an integer is set to "00", which raises its TextChanged and calls this
    ''' method again; that nested call finds integer text and ends.
    ''' </summary>
    Private Sub resetCountDown()
        Dim hrs As String = Me.h.Text
        Dim num As Integer = 0

        If Not Integer.TryParse(hrs, num) Then
            h.Text = "00"
        End If

        Dim mins As String = Me.m.Text
        num = 0

        If Not Integer.TryParse(mins, num) Then
            m.Text = "00"
        End If

        Dim secs As String = Me.s.Text
        num = 0

        If Not Integer.TryParse(secs, num) Then
            s.Text = "00"
        End If

        ' Each field is shown as typed, but TimeSpan normalises: h "0", m "75", s "0" shows
        ' "00:75:00" while CDresult is 1:15:00, and CD_Tick then shows the normalised value.
        countDisplay.Text = Format(Integer.Parse(h.Text), "00") & ":" & _
                            Format(Integer.Parse(m.Text), "00") & ":" & _
                            Format(Integer.Parse(s.Text), "00")
        CDresult = New TimeSpan(Integer.Parse(h.Text), Integer.Parse(m.Text), Integer.Parse(s.Text))

    End Sub

    Private Sub StopwatchFrm_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter
        Panel1.Visible = True
    End Sub

    Private Sub StopwatchFrm_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        ' While Settings is ticked the panel stays shown.
        Panel1.Visible = ShowSettings.Checked
    End Sub

    Private Sub ShowSettings_Click(sender As Object, e As EventArgs) Handles ShowSettings.Click
        ' Ticked, the panel stays shown without the mouse over the form; unticked, it follows
        ' the mouse again.
        Panel1.Visible = ShowSettings.Checked
    End Sub


    ''' <summary>
    ''' A change applies even mid-countdown, because CD_Tick always subtracts elapsed time from the
    ''' current CDresult.
    ''' </summary>
    Private Sub h_TextChanged(sender As Object, e As EventArgs) Handles h.TextChanged, m.TextChanged, s.TextChanged
        resetCountDown()

        My.Settings.Save()
    End Sub

    Private Sub h_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles h.Validating, m.Validating, s.Validating
        Dim num As Integer = 0
        ' Cancel is False in both branches, so focus can always leave the box; text that does not
        ' parse becomes "00".
        If Not Integer.TryParse(sender.text, num) Then
            e.Cancel = False
            sender.text = "00"
        Else

            e.Cancel = False

        End If

    End Sub

    Private Sub h_Enter(sender As Object, e As EventArgs) Handles h.Enter, m.Enter, s.Enter
        ' Clears the other boxes first, so the slider edits only the box entered.
        TrackBar1_Leave(sender, e)
        ' The LightBlue back colour marks the box the slider writes to; TrackBar1_ValueChanged
        ' tests for it.
        sender.Backcolor = Color.LightBlue
        If sender Is h Then
            ' Maximum is set before Value so hours up to 12 and minutes or seconds up to 59 fit
            ' the slider; a larger value leaves the slider where it is.
            Me.TrackBar1.Maximum = 12
        Else
            Me.TrackBar1.Maximum = 59
        End If
        If CInt(sender.text) <= Me.TrackBar1.Maximum Then Me.TrackBar1.Value = sender.text
    End Sub

    ''' <summary>
    ''' Writing the box's Text raises its TextChanged, so each slider move rebuilds CDresult and the
    ''' display.
    ''' </summary>
    Private Sub TrackBar1_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar1.ValueChanged

        If Me.s.BackColor = Color.LightBlue Then
            Me.s.Text = Format(Me.TrackBar1.Value, "00")
        End If
        If Me.m.BackColor = Color.LightBlue Then
            Me.m.Text = Format(Me.TrackBar1.Value, "00")
        End If
        If Me.h.BackColor = Color.LightBlue Then
            Me.h.Text = Format(Me.TrackBar1.Value, "00")
        End If

    End Sub

    ''' <summary>
    ''' Resets all three boxes, so after the slider loses focus it edits none until a box is entered
    ''' again.
    ''' </summary>
    Private Sub TrackBar1_Leave(sender As Object, e As EventArgs) Handles TrackBar1.Leave

        Me.s.BackColor = Color.Gainsboro
        Me.m.BackColor = Color.Gainsboro
        Me.h.BackColor = Color.Gainsboro

    End Sub

    ''' <summary>
    ''' The alarm plays once when the countdown ends and then once per Alarm tick, stopping after
    ''' the fifth tick.
    ''' </summary>
    Private Sub Alarm_Tick(sender As Object, e As EventArgs) Handles Alarm.Tick

        My.Computer.Audio.Play(My.Resources.alarm, AudioPlayMode.Background)
        alarmCount += 1
        If alarmCount = 5 Then
            Alarm.Stop()
        End If

    End Sub

    Private Sub SW_Tick(sender As Object, e As EventArgs) Handles SW.Tick
        Dim swResult As TimeSpan = StopWatch.Elapsed + swLast
        If CB1.Checked = False Then
            countDisplay.Text = String.Format("{0:00}:{1:00}:{2:00}", Math.Floor(swResult.TotalHours), swResult.Minutes, swResult.Seconds)
        End If
    End Sub

    Private Sub CD_Tick(sender As Object, e As EventArgs) Handles CD.Tick
        ' Example: CDresult 0:10:00 with 0:06:00 elapsed gives CDend 0:04:00; TotalMinutes is 4,
        ' so the display turns orange and reads "00:04:00".
        Dim CDend As TimeSpan = CDresult - CountDown.Elapsed
        ' A form hidden by FormClosing while running reappears in the last 30 seconds.
        If CDend.TotalSeconds <= 30 AndAlso Not Visible Then Show()
        ' With two seconds left, a stopwatch view switches to the countdown view so the end is
        ' visible.
        If CDend.TotalSeconds <= 2 AndAlso CB1.Checked = False Then
            CB1.Checked = True
            setView()
        End If
        If CB1.Checked Then

            ' At exactly five minutes neither test matches, and the colour stays as it was.
            If CDend.TotalMinutes > 5 Then
                countDisplay.BackColor = SystemColors.Control
            End If
            If CDend.TotalMinutes < 5 Then
                countDisplay.BackColor = Color.Orange
            End If

            ' Keeps a negative remainder from being written; the end branch below sets "00:00:00".
            If CDend.TotalSeconds > 0 Then
                countDisplay.Text = String.Format("{0:00}:{1:00}:{2:00}", Math.Floor(CDend.TotalHours), CDend.Minutes, CDend.Seconds)
            End If

        End If

        ' Ending at one second, not zero, allows for the tick interval, so the end is caught
        ' before the remainder turns negative.
        If CDend.TotalSeconds <= 1 Then
            CB1.Checked = True
            setView()
            countDisplay.Text = "00:00:00"
            countDisplay.BackColor = Color.Pink
            StartBtn.Text = "Start"
            CD.Stop()
            CountDown.Stop()
            My.Computer.Audio.Play(My.Resources.alarm, AudioPlayMode.Background)
            alarmCount = 0
            Alarm.Start()
        End If
    End Sub

    Private Sub CB1_CheckedChanged(sender As Object, e As EventArgs) Handles CB1.CheckedChanged
        setView()
    End Sub

    Private Sub StopwatchFrm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' While either timer runs, closing only hides the form, and the timers keep ticking.
        If CD.Enabled Or SW.Enabled Then
            e.Cancel = True
            Hide()
        Else
            Application.RemoveMessageFilter(Me)

            ' Saved so the next Form_Load can resume the stopwatch total through swLast.
            My.Settings.lastSW = StopWatch.Elapsed + swLast
            My.Settings.lastCD = CountDown.Elapsed
            My.Settings.Save()
        End If


    End Sub
End Class
