' Simulates a climbing or descending altitude in an always-on-top window and publishes it to Main.
' Starting copies the altitude from alt1x and records the time. Each Timer1 tick then adds ROC,
' signed by the climb or descent choice, times the minutes since the previous tick. The rounded
' value is shown, and the value in metres goes to Main._simAlt. TrackBar1 and ROC keep each other
' in step, and Main.AltSim flags whether the window is open.
Imports oziTarget
Imports System.ComponentModel.Composition

Partial Public Class AltSimFrm

    Dim elev As Double, simAlt As Double, fName As String, eRes As String
    Dim count As Integer, ts As TimeSpan, startDT As Date
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("En", True)
        Me.TopMost = True
        Me.Location = New Point(reposition(My.Settings.LP_Altsim))
        Main.AltSim = True
        VersionTSM.Text = "Version 1.4"
        HighLow.Checked = True
        startStop.Checked = False
        Timer1.Stop()
    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        Main.AltSim = False
        My.Settings.Save()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Main.AltSim = False
        Me.Hide()

    End Sub

    Private Sub HighLow_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HighLow.CheckedChanged
        If sender.Checked Then
            sender.Text = "Simulated Climb"
        Else
            sender.Text = "Simulated Descent"
        End If
    End Sub

    Private Sub startStop_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles startStop.CheckedChanged
        If sender.Checked = True Then
            simAlt = Convert.ToDouble(alt1x.Value)
            Label2.Text = alt1x.Value
            startDT = Date.Now
            Timer1.Start()
            sender.Text = "Stop"
        Else
            Timer1.Stop()
            sender.Text = "Start"
        End If

    End Sub

    Private Sub UpdateAlt() Handles Timer1.Tick
        If String.IsNullOrEmpty(alt1x.Value) = True Then
            Exit Sub
        End If
        Dim dblAlt As Double, dblDiff As Double, nowDT As Date = Date.Now, decTime As Decimal
        ' Elapsed time is measured from the previous tick, and startDT is then reset, so each tick
        ' adds only its own share. For example, ROC 500 with a tick 6 seconds later gives 0.1
        ' minute and adds 50.
        ts = nowDT.Subtract(startDT)
        decTime = ts.TotalMinutes
        startDT = nowDT
        ' HighLow unchecked reads "Simulated Descent", so the rate then takes height away.
        dblDiff = If(HighLow.Checked, ROC.Value, -ROC.Value) * decTime
        dblAlt = simAlt

        dblAlt = dblAlt + dblDiff
        Label2.Text = Math.Round(dblAlt, 0)
        simAlt = dblAlt
        ' The 0.3048 factor converts feet to metres.
        Main._simAlt = dblAlt * 0.3048

    End Sub

    Private Sub alt1x_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles alt1x.ValueChanged
        ' Changing alt1x while running restarts the simulation from the new value.
        simAlt = Convert.ToDouble(alt1x.Value)
    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        Dim ti As Object
        ti = sender.value

        ' Rounds toward zero to a multiple of 50, so 1234 becomes 1200.
        ti = ti - (ti Mod 50)
        ROC.Value = ti
    End Sub

    Private Sub ROC_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ROC.ValueChanged
        Dim rocValue As Integer = sender.value
        ' Setting TrackBar1 fires its handler, which snaps ROC to a multiple of 50. The range
        ' check keeps out-of-range ROC values from reaching TrackBar1.
        If rocValue >= TrackBar1.Minimum AndAlso rocValue <= TrackBar1.Maximum Then
            TrackBar1.Value = rocValue
        End If
    End Sub

    Private Sub Slow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slow.Click
        If Slow.Checked = True Then
            ' The interval changes only how often the display updates, not the rate, because each
            ' step scales with the real elapsed time.
            Timer1.Interval = 1000
        Else
            Timer1.Interval = 100
        End If
        My.Settings.Save()
    End Sub
End Class
