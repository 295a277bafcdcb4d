Imports System.ComponentModel.Composition.Hosting
Imports System.Reflection
Imports System.Threading
Imports oziTarget
Imports oziTarget.OziDotNet

''' <summary>
''' The three extensions as oziTarget loads them: the MEF export of each MyName from the
''' Extensions folder beside the running exe, run as its Tools menu item runs it, then driven
''' through the window's own handlers. Descent runs with Main as a valid subscription leaves it
''' (ext2), the host stand-in found, the flight winds below and altitudes in feet.
''' </summary>
Public Class ExtensionsTests
    Implements IDisposable

    Private ReadOnly m As Main = Global.oziTarget.My.MyProject.Forms.Main
    Private ReadOnly s As Global.oziTarget.My.MySettings = Global.oziTarget.My.MySettings.Default
    Private ReadOnly altitudeUnits As String = s.AltitudeUnits

    Public Sub New()
        s.AltitudeUnits = "Feet"
        Maths.changeTracks()
        Main.OEfound = True
        Main.ext2 = True
        ' 3500 ft at 52N 5E. Winds (ft, km/h, direction): the 4000 layer lies above the balloon.
        Main._Lat = 52.0
        Main._Lon = 5.0
        Main._Altitude = 3500 * 0.3048
        oziStandInInput("fix 52.0 5.0 1066.8")
        Dim winds As New fWinds
        For Each w As Double() In {New Double() {4000, 72, 0}, New Double() {3000, 36, 90}, New Double() {2000, 36, 90}, New Double() {1000, 36, 90}}
            winds.fWindsT.Rows.Add(0, False, w(0), w(1), w(2))
        Next
        Main.flightwindsData = winds.fWindsT
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each name As String In {"AltSimFrm", "MainFrm", "StopwatchFrm"}
            Dim f As Form = Application.OpenForms(name)
            If f Is Nothing Then Continue For
            ' A stopwatch window closes only with both its timers stopped.
            If name = "StopwatchFrm" Then
                DirectCast(Part(f, "CD"), Windows.Forms.Timer).Stop()
                DirectCast(Part(f, "SW"), Windows.Forms.Timer).Stop()
            End If
            f.Close()
        Next
        s.AltitudeUnits = altitudeUnits
        Main.AltSim = False
        Main.OEfound = False
        Main.ext2 = False
        Main.flightwindsData = Nothing
        Tracks.Remove(Main.T40)
        Tracks.Remove(Main.T41)
        Waypoints.RemoveAll(Function(w) w.Name = "Descent Start")
    End Sub

    ' As Main.loadExtensions: the export of that MyName from the Extensions folder, run as its Tools
    ' menu item runs it; then the window it shows.
    Private Function Open(myName As String, formName As String) As Form
        Dim container As New CompositionContainer(New DirectoryCatalog(Application.StartupPath & "\Extensions"))
        Dim extension As Lazy(Of Main.IMethod, Main.IMetaName) = container.GetExports(Of Main.IMethod, Main.IMetaName)().Single(Function(x) x.Metadata.MyName = myName)
        Assert.Equal(myName, extension.Value.MyMethod(""))
        Return Application.OpenForms(formName)
    End Function

    ' A control or component of an extension's window by its designer name (a Friend member).
    Private Function Part(f As Form, name As String) As Object
        Return f.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
    End Function

    ' Lets the windows' timers run for that long.
    Private Sub Wait(ms As Integer)
        Dim until As Date = Now.AddMilliseconds(ms)
        While Now < until
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    ' Runs the simulator from 1000 ft for about ms, then returns the seconds it ran.
    Private Function Simulate(f As Form, ms As Integer) As Double
        DirectCast(Part(f, "alt1x"), NumericUpDown).Value = 1000
        Dim clock As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        DirectCast(Part(f, "startStop"), CheckBox).Checked = True
        Wait(ms)
        DirectCast(Part(f, "startStop"), CheckBox).Checked = False
        Return clock.Elapsed.TotalSeconds
    End Function

    <Fact>
    Public Sub AltitudeSimulatorClimbsAtTheSetRateAndMainsAltFollows()
        Dim f As Form = Open("Altitude Simulator", "AltSimFrm")
        DirectCast(Part(f, "ROC"), NumericUpDown).Value = 600
        Dim seconds As Double = Simulate(f, 2000)
        ' 600 ft/min is 10 ft a second; the last 100 ms tick may fall short of the end.
        Dim alt As Double = CDbl(DirectCast(Part(f, "Label2"), Label).Text)
        Assert.InRange(alt, 1000 + 10 * (seconds - 0.5), 1000 + 10 * seconds + 1)
        Assert.True(Main.AltSim)
        Assert.InRange(Main._simAlt, (alt - 0.5) * 0.3048, (alt + 0.5) * 0.3048)
        UI.Raise(m.Timer1, "OnTick", EventArgs.Empty)
        Assert.Equal(CStr(alt), m.f1.Text)
    End Sub

    <Fact>
    Public Sub SimulatorRateSliderStepsTowardZeroAndSlowModeKeepsTheRate()
        Dim f As Form = Open("Altitude Simulator", "AltSimFrm")
        DirectCast(Part(f, "TrackBar1"), TrackBar).Value = -175
        Assert.Equal(-150D, DirectCast(Part(f, "ROC"), NumericUpDown).Value)
        Dim seconds As Double = Simulate(f, 1500)
        Dim alt As Double = CDbl(DirectCast(Part(f, "Label2"), Label).Text)
        Assert.InRange(alt, 1000 - 2.5 * seconds - 1, 1000 - 2.5 * (seconds - 0.5))
        ' Slow mode: one update a second, each adding the whole second's climb.
        Dim slow As ToolStripMenuItem = DirectCast(Part(f, "Slow"), ToolStripMenuItem)
        DirectCast(Part(f, "ROC"), NumericUpDown).Value = 600
        Click(slow)
        Try
            Assert.Equal(1000, DirectCast(Part(f, "Timer1"), Windows.Forms.Timer).Interval)
            Simulate(f, 1500)
            Assert.InRange(CDbl(DirectCast(Part(f, "Label2"), Label).Text), 1009, 1012)
        Finally
            Click(slow)
        End Try
    End Sub

    <Fact>
    Public Sub SimulatedDescentTakesHeightAwayAtTheSetRate()
        Dim f As Form = Open("Altitude Simulator", "AltSimFrm")
        DirectCast(Part(f, "HighLow"), CheckBox).Checked = False
        DirectCast(Part(f, "ROC"), NumericUpDown).Value = 600
        Dim seconds As Double = Simulate(f, 1500)
        Assert.InRange(CDbl(DirectCast(Part(f, "Label2"), Label).Text), 1000 - 10 * seconds - 1, 1000 - 10 * (seconds - 0.5))
    End Sub

    <Fact>
    Public Sub SimulatorClosedFromItsMenuOrTitleBarGivesAltBackAndTakesItAgainWhenReopened()
        Dim f As Form = Open("Altitude Simulator", "AltSimFrm")
        Click(f.ContextMenuStrip.Items("CloseToolStripMenuItem"))
        Assert.False(Main.AltSim)
        Assert.False(f.Visible)
        Assert.Same(f, Open("Altitude Simulator", "AltSimFrm"))
        Assert.True(Main.AltSim)
        Assert.True(f.Visible)
        f.Close()
        Assert.False(Main.AltSim)
    End Sub

    <Fact>
    Public Sub DescentDrawsItsPredictionIntoT40SavesItToT41AndMakesTheStartWaypoint()
        Dim f As Form = Open("Descent", "MainFrm")
        Assert.Equal(500D, DirectCast(Part(f, "vSpd"), NumericUpDown).Value)
        DirectCast(Part(f, "OnOffBTN1"), CheckBox).Checked = True
        UI.Raise(Part(f, "Timer1"), "OnTick", EventArgs.Empty)

        ' 1000 ft at 500 ft/min takes 120 s; at 36 km/h (10 m/s) that is 1200 m for each of the two
        ' layers below 3500 ft, blown east: the line ends 2400 m east, with a 25 m circle there.
        Dim trk As OziDotNetWrapper.StandInTrack = Tracks(Main.T40)
        Assert.Equal("Descent Prediction", trk.Name)
        Assert.Equal(52.0, trk.Points(0).Lat, 9)
        Assert.Equal(5.0, trk.Points(0).Lon, 9)
        ' After the start, the line's points carry the layers' altitudes, the circle's -777.
        Dim line As OziDotNetWrapper.StandInTrackPoint() = trk.Points.Skip(1).Where(Function(p) p.Alt <> -777).ToArray
        Dim circle As OziDotNetWrapper.StandInTrackPoint() = trk.Points.Skip(1).Where(Function(p) p.Alt = -777).ToArray
        Assert.Equal({3000.0, 2000.0, 1000.0}, line.Select(Function(p) p.Alt).Distinct)
        Assert.Equal(31, circle.Length)
        Dim last As OziDotNetWrapper.StandInTrackPoint = line.Last
        Assert.InRange(Maths.distHaversine(52.0, 5.0, last.Lat, last.Lon), 2376, 2424)
        Assert.InRange(last.Lat, 51.9999, 52.0001)
        Assert.Equal(1, circle(0).Brk)
        Assert.All(circle, Sub(p) Assert.InRange(Maths.distHaversine(last.Lat, last.Lon, p.Lat, p.Lon), 23.5, 26.5))

        Click(Part(f, "rowAddBtn"))
        Dim saved As OziDotNetWrapper.StandInTrack = Tracks(Main.T41)
        Assert.Equal(trk.Points.Count, saved.Points.Count)
        Assert.Equal(last.Lon, saved.Points(trk.Points.LastIndexOf(last)).Lon, 9)
        Assert.False(IO.File.Exists(Application.StartupPath & "/tempLine2.plt"))

        ' Each click makes the one "Descent Start", where the map was clicked.
        For Each lat As Double In {51.95, 51.9}
            Click(Part(f, "makeWPTbtn"))
            oziStandInInput("mapclick " & CStr(lat) & " 5.02")
            Dim start As OziDotNetWrapper.StandInWaypoint = Waypoints.Single(Function(w) w.Name = "Descent Start")
            Assert.Equal(lat, start.Lat, 9)
            Assert.Equal(5.02, start.Lon, 9)
        Next
    End Sub

    ' A layer at 2500.5 ft keeps its fraction in the track file under a culture writing "2500,5".
    <Fact>
    Public Sub DescentWritesAFractionalAltitudeWithADotUnderACommaCulture()
        Main.flightwindsData.Rows.Add(0, False, 2500.5, 36, 90)
        Dim culture As Globalization.CultureInfo = Thread.CurrentThread.CurrentCulture
        Try
            Dim f As Form = Open("Descent", "MainFrm")
            Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            DirectCast(Part(f, "OnOffBTN1"), CheckBox).Checked = True
            UI.Raise(Part(f, "Timer1"), "OnTick", EventArgs.Empty)
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Contains(2500.5, Tracks(Main.T40).Points.Select(Function(p) p.Alt))
    End Sub

    <Fact>
    Public Sub DescentWithoutTheSubscriptionOffersNothingToRun()
        Main.ext2 = False
        Dim f As Form = Open("Descent", "MainFrm")
        Assert.False(DirectCast(Part(f, "TLP1"), Control).Visible)
        Assert.False(DirectCast(Part(f, "OnOffBTN1"), CheckBox).Enabled)
        Assert.Equal("Pro Pack subscription required", DirectCast(Part(f, "Notes"), Label).Text)
    End Sub

    <Fact>
    Public Sub DescentStoppedClearsItsPrediction()
        Dim f As Form = Open("Descent", "MainFrm")
        Dim running As CheckBox = DirectCast(Part(f, "OnOffBTN1"), CheckBox)
        running.Checked = True
        UI.Raise(Part(f, "Timer1"), "OnTick", EventArgs.Empty)
        Assert.NotEmpty(Tracks(Main.T40).Points)
        running.Checked = False
        Assert.Empty(Tracks(Main.T40).Points)
    End Sub

    <Fact>
    Public Sub DescentUpdateRateTakesTheValueJustChosen()
        Dim f As Form = Open("Descent", "MainFrm")
        Dim rate As NumericUpDown = DirectCast(Part(f, "NumericUpDown1"), NumericUpDown)
        For Each seconds As Integer In {2, 1, 5}
            rate.Value = seconds
            Assert.Equal(seconds * 1000, DirectCast(Part(f, "Timer1"), Windows.Forms.Timer).Interval)
        Next
    End Sub

    <Fact>
    Public Sub DescentKeypadTypesIntoTheSettingsBoxLastEntered()
        Dim f As Form = Open("Descent", "MainFrm")
        Click(Part(f, "settingsBtn"))
        Dim points As TextBox = DirectCast(Part(f, "pointsTxt"), TextBox)
        UI.Raise(points, "OnEnter", EventArgs.Empty)
        Assert.True(DirectCast(Part(f, "Nosk"), Control).Visible)
        For Each key As String In {"OskClear", "Osk1", "Osk2", "Osk0", "OskBack"}
            Click(Part(f, key))
        Next
        Assert.Equal("12", points.Text)
        Click(Part(f, "settingsBtn"))
        Assert.False(DirectCast(Part(f, "Nosk"), Control).Visible)
    End Sub

    <Fact>
    Public Sub StopwatchCountsAndTheCountdownEndsWithTheAlarm()
        Dim f As Form = Open("Stopwatch", "StopwatchFrm")
        Dim mode As CheckBox = DirectCast(Part(f, "CB1"), CheckBox)
        Dim display As Label = DirectCast(Part(f, "countDisplay"), Label)
        mode.Checked = False
        Click(Part(f, "ResetBtn"))
        Click(Part(f, "StartBtn"))
        Wait(2300)
        Assert.Equal("00:00:02", display.Text)
        Click(Part(f, "StartBtn"))

        mode.Checked = True
        Assert.Equal("Countdown Timer", f.Text)
        DirectCast(Part(f, "h"), TextBox).Text = "00"
        DirectCast(Part(f, "m"), TextBox).Text = "00"
        DirectCast(Part(f, "s"), TextBox).Text = "02"
        Assert.Equal("00:00:02", display.Text)
        Click(Part(f, "StartBtn"))
        Wait(1800)
        Assert.Equal("00:00:00", display.Text)
        Assert.Equal(Color.Pink, display.BackColor)
        Assert.False(DirectCast(Part(f, "CD"), Windows.Forms.Timer).Enabled)
        Assert.True(DirectCast(Part(f, "Alarm"), Windows.Forms.Timer).Enabled)
    End Sub

    <Fact>
    Public Sub CountdownClosedWhileRunningHidesAndReturnsForItsLast30Seconds()
        Dim f As Form = Open("Stopwatch", "StopwatchFrm")
        DirectCast(Part(f, "CB1"), CheckBox).Checked = True
        DirectCast(Part(f, "h"), TextBox).Text = "00"
        DirectCast(Part(f, "m"), TextBox).Text = "00"
        DirectCast(Part(f, "s"), TextBox).Text = "20"
        Click(Part(f, "StartBtn"))
        f.Close()
        Assert.False(f.IsDisposed)
        Assert.False(f.Visible)
        Wait(300)
        Assert.True(f.Visible)
    End Sub

    ' 1.3 s kept from the last session: a start counts on from it, the hidden Stop button adds the
    ' run to it once, and a reset clears it.
    <Fact>
    Public Sub StopwatchCountsOnFromTheLastSessionUntilReset()
        Dim f As Form = Open("Stopwatch", "StopwatchFrm")
        DirectCast(Part(f, "CB1"), CheckBox).Checked = False
        Click(Part(f, "ResetBtn"))
        Click(Part(f, "StartBtn"))
        Wait(1300)
        Click(Part(f, "StartBtn"))
        f.Close()
        f = Open("Stopwatch", "StopwatchFrm")
        Dim mode As CheckBox = DirectCast(Part(f, "CB1"), CheckBox)
        Dim display As Label = DirectCast(Part(f, "countDisplay"), Label)
        Assert.Equal("00:00:01", display.Text)
        Click(Part(f, "StartBtn"))
        Wait(2300)
        Assert.Equal("00:00:03", display.Text)
        Click(Part(f, "StopBtn"))
        For Each toggle As Boolean In {True, False}
            mode.Checked = toggle
        Next
        Assert.Equal("00:00:03", display.Text)
        Click(Part(f, "ResetBtn"))
        For Each toggle As Boolean In {True, False}
            mode.Checked = toggle
        Next
        Assert.Equal("00:00:00", display.Text)
    End Sub

    ' Entering hours, then minutes, leaves the slider to the minutes; hours above the slider's 12
    ' are kept when the box is entered again.
    <Fact>
    Public Sub CountdownSliderEditsOnlyTheBoxLastEntered()
        Dim f As Form = Open("Stopwatch", "StopwatchFrm")
        DirectCast(Part(f, "CB1"), CheckBox).Checked = True
        Dim hours As TextBox = DirectCast(Part(f, "h"), TextBox)
        Dim minutes As TextBox = DirectCast(Part(f, "m"), TextBox)
        hours.Text = "01"
        minutes.Text = "30"
        UI.Raise(hours, "OnEnter", EventArgs.Empty)
        UI.Raise(minutes, "OnEnter", EventArgs.Empty)
        DirectCast(Part(f, "TrackBar1"), TrackBar).Value = 45
        Assert.Equal("01", hours.Text)
        Assert.Equal("45", minutes.Text)
        hours.Text = "15"
        UI.Raise(hours, "OnEnter", EventArgs.Empty)
        Assert.Equal("15", hours.Text)
    End Sub

    <Fact>
    Public Sub StopwatchSettingsItemKeepsTheControlsShownWithoutTheMouse()
        Dim f As Form = Open("Stopwatch", "StopwatchFrm")
        Dim panel As Control = DirectCast(Part(f, "Panel1"), Control)
        Dim settings As ToolStripMenuItem = DirectCast(Part(f, "ShowSettings"), ToolStripMenuItem)
        Click(settings)
        Assert.True(settings.Checked)
        Assert.True(panel.Visible)
        UI.Raise(f, "OnMouseLeave", EventArgs.Empty)
        Assert.True(panel.Visible)
        Click(settings)
        UI.Raise(f, "OnMouseLeave", EventArgs.Empty)
        Assert.False(panel.Visible)
    End Sub
End Class
