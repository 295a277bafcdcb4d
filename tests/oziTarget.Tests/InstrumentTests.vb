Imports System.IO
Imports System.Reflection
Imports oziTarget
Imports oziTarget.OziDotNet

''' <summary>
''' Main's instrument panel through Main's own handlers, with the host stand-in fed a fix
''' (51N 0E, 1000 m, 20 km/h, track 45) and navigated waypoint T1 (51.01N 0.01E).
''' </summary>
Public Class InstrumentTests
    Implements IDisposable

    ''' <summary>
    ''' Every test drives the form's default instance, so state it holds carries from one test to
    ''' the next; the constructor and Dispose reset what these tests touch.
    ''' </summary>
    Private ReadOnly m As Main = Global.oziTarget.My.MyProject.Forms.Main
    Private ReadOnly s As Global.oziTarget.My.MySettings = Global.oziTarget.My.MySettings.Default
    ' The settings these tests rely on, at their defaults; each test puts back what it found.
    Private ReadOnly defaults As New Dictionary(Of String, Object) From {
        {"AltitudeUnits", "Feet"}, {"SpeedUnits", "Km/h"}, {"DTGUnits", "Km"}, {"magtrue", "Magnetic"}, {"magVar", -1D},
        {"DirPrecision", "0"}, {"gridDisplay", "4/4"}, {"Keypad", "Original"}, {"AltWtype", "None"}, {"AltW1", 9300D},
        {"AltW2", 9500D}, {"fwindSteps", 50D}, {"fwRecording", True}, {"fWindTF", False}, {"flightLogMarker", True}, {"T_CPA_v", True}}
    ''' <summary>
    ''' Filled by the constructor with each setting's value before the test, and written back in
    ''' Dispose.
    ''' </summary>
    Private ReadOnly found As New Dictionary(Of String, Object)

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this runs before each one. Settings are
    ''' saved, then set to the defaults, and the tables are cleared before polling resumes. Waypoint
    ''' T1 is made and navigated only after that, and the first fix is fed last. Every test
    ''' therefore starts navigating to T1 from 51N 0E at 1000 m on track 45.
    ''' </summary>
    Public Sub New()
        For Each d In defaults
            found(d.Key) = s(d.Key)
            s(d.Key) = d.Value
        Next
        Reset()
        Maths.changeTracks()
        ' GetTempPath returns a path ending in a separator, which matters because file names are
        ' appended to appData by plain concatenation, as with "OpenTools.txt".
        Main.appData = Path.GetTempPath()
        Main.OEfound = True
        Main.resumeMM()
        Feed("wpt T1 51.01 0.01" & vbLf & "goto T1")
        Fix(1000, 45)
    End Sub

    ''' <summary>
    ''' "goto" with no name ends navigation before polling is paused. Waypoints and tracks the tests
    ''' may have made are removed next, and the saved settings are put back last.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Feed("goto")
        Main.pauseMM()
        Main.OEfound = False
        Main.AltSim = False
        ' These are the waypoints made by the constructor, the transit test and the log test; Log2
        ' is never made because flightLogMarker is off before the second log click.
        Waypoints.RemoveAll(Function(w) {"T1", "Transit", "Log1"}.Contains(w.Name))
        Tracks.Remove(Main.T07)
        Tracks.Remove(Main.T16)
        Reset()
        For Each f In found
            s(f.Key) = f.Value
        Next
    End Sub

    ''' <summary>
    ''' Empties the winds and flight-report tables, clears the last recorded winds step and marks
    ''' the keypad closed, so rows or a step left by one test can't satisfy another's counts.
    ''' </summary>
    Private Sub Reset()
        m.FWindsDS.fWindsT.Clear()
        m.FWindsDS.Flightreport.Clear()
        Main.FWalt = Nothing
        Main.keypadOpen = False
    End Sub

    Private Sub Feed(text As String)
        oziStandInInput(text)
    End Sub

    ''' <summary>
    ''' Longitude is fixed at 0.0 and speed at 20, so only altitude, track and latitude vary; e.g.
    ''' Fix(1000, 45) feeds "fix 51.0 0.0 1000 20 45".
    ''' </summary>
    Private Sub Fix(altM As Double, track As Double, Optional lat As String = "51.0")
        Feed("fix " & lat & " 0.0 " & CStr(altM) & " 20 " & CStr(track))
    End Sub

    ''' <summary>
    ''' Each test feeds a fix and then ticks before asserting, since the panel values are checked
    ''' after a tick.
    ''' </summary>
    Private Sub Tick()
        UI.Raise(m.Timer1, "OnTick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub PanelShowsWhatMathsGivesForTheFixAndFollowsIt()
        ' Each tick must raise timer1Count by exactly one.
        Dim count As Integer = Main.timer1Count
        Tick()
        Assert.Equal(count + 1, Main.timer1Count)
        ' 1000 m in feet: 1000 × 3.28084 = 3280.84, shown as 3281.
        Assert.Equal("3281", m.f1.Text)
        Assert.Equal("20", m.f2.Text)
        ' Expected texts come from the same Maths routines applied to the navigation globals, so
        ' these checks test the panel's wiring rather than the arithmetic.
        Assert.Equal(Maths.Dtg(Main._Dist), m.f3.Text)
        Assert.Equal("DTG (m)", m.f3L.Text)
        Assert.Equal(CStr(Maths.precision(Maths.MagOrTrue(Main._Bearing))), m.f5.Text)
        Assert.Equal("BRG - M", m.f5L.Text)
        ' T1 bears about 32° true from the fix (0.01° north, 0.01° × cos 51° ≈ 0.0063° east), left
        ' of track 45, hence the L prefix.
        Assert.Equal("L " & CStr(Maths.precision(Maths.TurnVal(45, Main._Bearing))), m.f6.Text)
        Assert.Equal("T1", m.f7.Text)
        Assert.Equal(Maths.EteTime(Maths.eteCalc(Main._Dist).TotalMinutes), m.f8.Text)
        Assert.Equal(Maths.CPAdist(Maths.CPA()), m.f13.Text)
        Dim dtg As String = m.f3.Text, cpa As String = m.f13.Text
        ' Moving 0.002° north and climbing to 1200 m (3937 ft) must change both distance to go and
        ' closest approach, showing the panel follows each new fix.
        Fix(1200, 40, "51.002")
        Tick()
        Assert.Equal("3937", m.f1.Text)
        Assert.NotEqual(dtg, m.f3.Text)
        Assert.Equal(Maths.Dtg(Main._Dist), m.f3.Text)
        Assert.NotEqual(cpa, m.f13.Text)
    End Sub

    <Fact>
    Public Sub PanelRules()
        ' AltSim shows its altitude in ALT; without a waypoint, or turning away, no ETE and no CPA.
        Main.AltSim = True
        ' With AltSim on, the simulated 100 m is expected as 328 (100 × 3.28084 = 328.08) instead
        ' of the fed 1000 m.
        Main._simAlt = 100
        Tick()
        Assert.Equal("328", m.f1.Text)
        Main.AltSim = False
        ' Track 225 points away from T1, which bears about 32°, so ETE and CPA both read "---".
        Fix(1000, 225)
        Tick()
        Assert.Equal("---", m.f8.Text)
        Assert.Equal("---", m.f13.Text)
        ' "goto" with no name ends navigation, so the waypoint, distance, bearing and turn fields
        ' go blank while ETE keeps "---".
        Feed("goto")
        Fix(1000, 45)
        Tick()
        Assert.Equal("", m.f7.Text)
        Assert.Equal("---", m.f8.Text)
        Assert.Equal({"", "", ""}, {m.f3.Text, m.f5.Text, m.f6.Text})
    End Sub

    Private Function WarningOpen() As Boolean
        ' Finds the warning window by type among open forms, since the main form opens and closes
        ' it itself.
        Return Application.OpenForms.OfType(Of warning)().Any()
    End Function

    Private Function WarningOpacities() As Double()
        ' Single fails the test unless exactly one warning window is open. Its timer is ticked 30
        ' times and each distinct opacity is kept, so the sorted result is the pair it flashes
        ' between.
        Dim w As warning = Application.OpenForms.OfType(Of warning)().Single(), seen As New HashSet(Of Double)
        For i = 1 To 30
            UI.Raise(w.Timer1, "OnTick", EventArgs.Empty)
            seen.Add(w.Opacity)
        Next
        Return seen.OrderBy(Function(o) o).ToArray()
    End Function

    <Fact>
    Public Sub AlarmOpensPastAltW1AndClosesBelow()
        s.AltWtype = "Visual only"
        ' 2850 m × 3.28084 = 9350 ft.
        Fix(2850, 45)          ' 9350 ft, past AltW1 9300
        Tick()
        Assert.Equal(1, Main.altAlarmLevel)
        Assert.True(WarningOpen())
        Assert.Equal({0.4, 0.6}, WarningOpacities())   ' level 1 dims every 30th tick
        ' 2900 m × 3.28084 = 9514 ft.
        Fix(2900, 45)          ' 9514 ft, past AltW2 9500
        Tick()
        Assert.Equal(2, Main.altAlarmLevel)
        ' Level 2 keeps the low opacity at 0.4 but raises the high one from 0.6 to 0.8.
        Assert.Equal({0.4, 0.8}, WarningOpacities())
        ' f1 flashes red and its own colour in turn; its colour setting stays as it was.
        Dim own As Color = s.T_ALT_c, seen As New HashSet(Of Color)
        For i = 1 To 10
            Tick()
            seen.Add(m.f1.BackColor)
        Next
        ' OrderBy on c <> Color.Red sorts False first, putting red before the field's own colour;
        ' exactly these two colours must appear over ten ticks.
        Assert.Equal({Color.Red, own}, seen.OrderBy(Function(c) c <> Color.Red))
        Assert.Equal(own, s.T_ALT_c)
        Fix(1000, 45)
        Tick()
        ' Back at 3281 ft, below both thresholds, the level returns to 0, the warning closes and
        ' the field's own colour is restored.
        Assert.Equal(0, Main.altAlarmLevel)
        Assert.False(WarningOpen())
        Assert.Equal(own, m.f1.BackColor)
        ' With AltWtype "None", 9514 ft raises no level and opens no warning.
        s.AltWtype = "None"
        Fix(2900, 45)
        Tick()
        Assert.Equal(0, Main.altAlarmLevel)
        Assert.False(WarningOpen())
    End Sub

    <Fact>
    Public Sub HeldHeadingDrawsTrackT16()
        Click(m.btn01)
        ' The held heading is shown magnetic: true track 45 minus magVar -1 gives 46.
        Assert.Equal("46", m.heldTextbox.Text)          ' track 45 true, magVar -1
        Dim p = Tracks(Main.T16).Points
        Assert.Equal(51.0, p(0).Lat, 6)
        ' T16 starts at the fix and runs on the true track of 45, not the 46 shown.
        Assert.Equal(45, Maths.gcbearing(p(0).Lat, p(0).Lon, p(1).Lat, p(1).Lon), 0)
        Click(m.btn02)
        Assert.Empty(Tracks(Main.T16).Points)
        Assert.Equal("", m.heldTextbox.Text)
        m.heldTextbox.Text = "400"
        ' 400 lies outside 0–360, so no track is drawn.
        Click(m.btn03)
        Assert.Empty(Tracks(Main.T16).Points)
        m.heldTextbox.Text = "91"
        ' 91 magnetic with magVar -1 is 90 true; the track passes through T1 and leaves it on that
        ' bearing.
        Click(m.btn03)
        p = Tracks(Main.T16).Points
        Assert.Equal(51.01, p(1).Lat, 3)                ' through the waypoint
        Assert.Equal(0.01, p(1).Lon, 3)
        Assert.Equal(90, Maths.gcbearing(p(1).Lat, p(1).Lon, p(2).Lat, p(2).Lon), 0)
    End Sub

    <Fact>
    Public Sub KeypadEditsTheHeadingAndValidatingTakes0To360()
        s.Keypad = "Original"
        m.heldTextbox.Text = ""
        Click(m.btn04)
        Assert.True(Main.keypadOpen)
        ' The second decimal point is ignored, so keys 1, 2, ., ., 5 give "12.5".
        For Each k In {m.key1, m.key2, m.keyDec, m.keyDec, m.key5}
            UI.Raise(k, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Next
        Assert.Equal("12.5", m.heldTextbox.Text)
        UI.Raise(m.keyCA, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal("", m.heldTextbox.Text)
        Click(m.Label2)
        Assert.False(Main.keypadOpen)
        ' Cancel False means the text is accepted: empty text and values from 0 to 360 inclusive
        ' pass, while out-of-range or non-numeric text cancels validation.
        For Each t In {"", "0", "360", "12.5"}
            Assert.False(Validate(t), t)
        Next
        For Each t In {"361", "-1", "abc"}
            Assert.True(Validate(t), t)
        Next
        m.heldTextbox.Text = ""
    End Sub

    ''' <summary>
    ''' Raises Validating as the form would on leaving the box, and returns Cancel, where True means
    ''' the text was rejected.
    ''' </summary>
    Private Function Validate(text As String) As Boolean
        m.heldTextbox.Text = text
        Dim e As New System.ComponentModel.CancelEventArgs
        UI.Raise(m.heldTextbox, "OnValidating", e)
        Return e.Cancel
    End Function

    <Fact>
    Public Sub TransitDrawsT07AndClears()
        ' Ticks first so the turn value and distance read below match the current fix.
        Tick()
        Click(m.btn05)
        Assert.NotEmpty(Tracks(Main.T07).Points)
        ' The expected closest approach is the distance to go times the sine of the turn angle,
        ' rounded to whole metres.
        Dim cpa As Double = Math.Round(Math.Sin(Maths.degtorad(Main._turnVal)) * Main._Dist, 0)
        Assert.Equal("Transit   " & cpa & "m", m.transitLBL.Text)
        ' A waypoint number of 0 means no waypoint has that name; transit makes "Transit" and
        ' clearing removes it.
        Assert.NotEqual(0, oziGetWpNumberFromName("Transit"))
        Click(m.btn06)
        Assert.Empty(Tracks(Main.T07).Points)
        Assert.Equal("TRANSIT point", m.transitLBL.Text)
        Assert.Equal(0, oziGetWpNumberFromName("Transit"))
    End Sub

    <Fact>
    Public Sub LogPointWritesTheLogFileAndTheReport()
        ' The form's private log writer is swapped by reflection for one on a temp file so the
        ' written line can be read back; Finally restores the original.
        Dim field As FieldInfo = GetType(Main).GetField("logFile", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim before As Object = field.GetValue(m)
        Dim path As String = IO.Path.GetTempFileName()
        Dim grid As Integer = Main._gridSystem
        ' Grid system 1 is UTM, giving zone 31U and four-figure easting and northing in the line.
        Main._gridSystem = 1
        Try
            Using w As New StreamWriter(path)
                field.SetValue(m, w)
                Click(m.logBtn)
                Dim line As String = File.ReadAllText(path).Trim
                ' The line holds date and time, latitude and longitude to six places, the grid
                ' reference, and altitude in feet (3281 for 1000 m).
                Assert.Matches("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d,51\.000000,0\.000000,31U \d{4} \d{4},3281$", line)
                Assert.NotEqual(0, oziGetWpNumberFromName("Log1"))
                ' With flightLogMarker off, the second log makes no "Log2" waypoint but still adds
                ' a report row, giving the count of 2 below.
                s.flightLogMarker = False
                Click(m.logBtn)
                Assert.Equal(0, oziGetWpNumberFromName("Log2"))
            End Using
            ' The Using block has closed the writer before the report opens and before Finally
            ' deletes the file.
            Click(m.FlightReportToolStripMenuItem)
            Dim report As FlightReport = Application.OpenForms.OfType(Of FlightReport)().Single()
            Assert.Same(m.FWindsDS.Flightreport, report.ReportGrid.DataSource)
            Assert.Equal(2, m.FWindsDS.Flightreport.Count)
            report.Close()
        Finally
            field.SetValue(m, before)
            Main._gridSystem = grid
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub FlightWindsRecordOneRowPerAltitudeStep()
        Dim t As fWinds.fWindsTDataTable = m.FWindsDS.fWindsT
        ' A fix without altitude, speed or track gives no position, so no winds row is recorded.
        Feed("fix 0 0")             ' no position yet
        Tick()
        Assert.Equal(0, t.Count)
        ' 30 m is 98.4 ft, which falls in the 100 ft step with fwindSteps 50.
        Fix(30, 45)                 ' 98 ft: step 100
        Tick()
        Tick()
        ' The form's winds data must be this same table object.
        Assert.Same(t, Main.flightwindsData)
        Assert.Equal(1, t.Count)
        ' Direction is recorded magnetic: track 45 with magVar -1 gives 46.
        Assert.Equal({100.0, 20.0, 46.0}, {t(0).Alt, t(0).Spd, t(0).Dir})
        ' 45 m is 147.6 ft, the 150 step, which adds a second row.
        Fix(45, 45)                 ' 148 ft: step 150
        Tick()
        ' Back in the 100 step on track 90, the existing row's direction becomes 91 instead of a
        ' third row being added, and FWalt holds that step.
        Fix(30, 90)
        Tick()
        Assert.Equal(2, t.Count)
        Assert.Equal(91.0, t(0).Dir)
        Assert.Equal("100", Main.FWalt)
        ' With recording off, a climb to 300 m (984 ft) adds no row.
        s.fwRecording = False
        Fix(300, 90)
        Tick()
        s.fwRecording = True
        Assert.Equal(2, t.Count)
    End Sub
End Class
