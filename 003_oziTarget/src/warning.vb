' Shows an always-on-top, see-through altitude warning that blinks and sounds by alarm level. Each
' timer tick reads Main.altAlarmLevel and Main._Altitude and redraws the label. The AltWtype
' setting mutes sounds or closes the form, and Option Compare Text makes its string checks
' case-insensitive.
Option Compare Text

Public Class warning
    Dim count As Double
    Dim inout As Boolean

    Private Sub warning_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim x, y As Integer
        x = Math.Ceiling((My.Computer.Screen.WorkingArea.Width / 2) - (Me.Width / 2))
        ' Puts the form's bottom edge at three quarters of the working-area height; a 1000-pixel
        ' area and a 100-pixel form give y = 650.
        y = Math.Ceiling((My.Computer.Screen.WorkingArea.Height * 0.75) - (Me.Height))
        TopMost = True
        AllowTransparency = True
        ' Background pixels become fully transparent, so only the label text stays visible.
        TransparencyKey = BackColor
        Location = New Point(x, y)
        inout = False
        count = 0
        sound1()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If My.Settings.AltWtype = "None" Then Me.Close()
        count += 1
        If Main.altAlarmLevel = 1 Then Label1.ForeColor = Color.Orange Else Label1.ForeColor = Color.DarkRed
        ' Level 1 dims to 0.4 and plays a sound every 30th tick. Every other tick, at any level,
        ' sets 0.6 here.
        If Main.altAlarmLevel = 1 AndAlso (count Mod 30 = 0) Then
            Opacity = 0.4
            If My.Settings.AltWtype <> "Visual only" Then sound1()
        Else
            Opacity = 0.6
        End If

        ' Level 2 blinks every 10th tick and otherwise overrides the 0.6 set above with 0.8.
        If Main.altAlarmLevel = 2 AndAlso (count Mod 10 = 0) Then
            Opacity = 0.4
            If My.Settings.AltWtype <> "Visual only" Then sound2()
        ElseIf Main.altAlarmLevel = 2 Then
            Opacity = 0.8
        End If
        Label1.Text = "Alt: " & Maths.displayAltitude(Main._Altitude)
        Refresh()
    End Sub

    Private Sub sound1()
        My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Asterisk)
    End Sub
    Private Sub sound2()
        My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Exclamation)
    End Sub
End Class
