Imports System.IO
Imports oziTarget
Imports oziTarget.OziDotNet

''' <summary>
''' The Tools menu's Flight Winds, Multiple Targets and Scoring Areas windows, opened
''' from Main's menu items, with the host stand-in's fix at 51N 0E and its plain UTM map.
''' </summary>
Public Class ToolWindowsTests
    Implements IDisposable

    ''' <summary>
    ''' Main's default instance: its menu items open the tool windows, and its Timer1 records the
    ''' climb.
    ''' </summary>
    Private ReadOnly m As Main = Global.oziTarget.My.MyProject.Forms.Main
    Private ReadOnly s As Global.oziTarget.My.MySettings = Global.oziTarget.My.MySettings.Default

    Public Sub New()
        ' Their defaults, which the expected values assume.
        s.magtrue = "Magnetic"
        s.AltitudeUnits = "Feet"
        s.SpeedUnits = "Km/h"
        s.targetLineT = "Line & ID"
        Maths.changeTracks()
        Main.appData = Path.GetTempPath()
        Main.mapdatum = "WGS 84"
        Main.OEfound = True
        Main.resumeMM()
        ' TW1 lies 0.02 degrees north of the fix and TW2 0.03 degrees east of it, so target lines
        ' to them run due north and due east.
        oziStandInInput("map" & vbLf & "fix 51.0 0.0" & vbLf & "wpt TW1 51.02 0.0" & vbLf & "wpt TW2 51.0 0.03")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes whichever of the three windows a test left open, found by form name.
        For Each name As String In {"FlightWinds", "MultipleTargets", "ScoringAreas"}
            If Application.OpenForms(name) IsNot Nothing Then Application.OpenForms(name).Close()
        Next
        m.FWindsDS.fWindsT.Clear()
        Main.FWalt = Nothing
        Main.pauseMM()
        Main.OEfound = False
        Waypoints.RemoveAll(Function(w) w.Name.StartsWith("TW"))
        ' These are the tracks the tests draw on: target lines on T35 and T03, the area on T44,
        ' and up to four wind lines after T17.
        For Each t As Integer In {Main.T35, Main.T03, Main.T44, Main.T17 + 1, Main.T17 + 2, Main.T17 + 3, Main.T17 + 4}
            Tracks.Remove(t)
        Next
        ' Puts back the settings that single tests change, at the values the other tests expect.
        s.fWindTF = False
        s.FWadd = False
        s.SA_Closed = True
        s.SA_Snap = False
    End Sub

    Private Function Open(Of T As Form)(item As ToolStripMenuItem) As T
        Click(item)
        ' The window is found by its type name in OpenForms, so this returns the instance the menu
        ' click created, or Nothing if none opened.
        Return CType(Application.OpenForms(GetType(T).Name), T)
    End Function

    Private Function Pts(track As Integer) As List(Of OziDotNetWrapper.StandInTrackPoint)
        Return Tracks(track).Points
    End Function

    ' A climb east at 30 m then south at 300 m, recorded by Main's instrument loop.
    Private Sub Climb()
        ' The numbers after lat/lon are altitude, speed and track, as the tracking test's query
        ' shows: 30 m at 20 on track 90, then 300 m on track 180.
        oziStandInInput("fix 51.0 0.0 30 20 90")
        UI.Raise(m.Timer1, "OnTick", EventArgs.Empty)
        oziStandInInput("fix 51.0 0.0 300 20 180")
        UI.Raise(m.Timer1, "OnTick", EventArgs.Empty)
    End Sub

    ' The bearing from the fix to the tip of the wind line on that track.
    Private Function Tip(track As Integer) As Double
        ' The tip is taken as the third point from the end of the track's point list.
        Dim p As OziDotNetWrapper.StandInTrackPoint = Pts(track)(Pts(track).Count - 3)
        Return Maths.gcbearing(51.0, 0.0, p.Lat, p.Lon)
    End Function

    <Fact>
    Public Sub FlightWindsListsTheRecordedClimbAndDrawsItsWindLines()
        Climb()
        Dim f As FlightWinds = Open(Of FlightWinds)(m.MenuFlightWinds)
        Assert.Equal(2, f.fwDGV.Rows.Count)
        Assert.Equal({100.0, 91.0, 20.0}, {"Alt", "Dir", "Spd"}.Select(Function(c) CDbl(f.fwDGV.Rows(0).Cells(c).Value)))
        Assert.Equal("Alt (Feet)", f.fwDGV.Columns("Alt").HeaderText)
        Assert.Equal("Dir (To Magnetic)", f.fwDGV.Columns("Dir").HeaderText)
        Click(f.drawBtn)
        ' Without fWindTF the lines point the way the balloon went: 90 for the first climb and 180
        ' for the second, with both rounded to whole degrees.
        Assert.Equal(90, Tip(Main.T17 + 1), 0)
        Assert.Equal(180, Tip(Main.T17 + 2), 0)
        Click(f.clearBtn)
        Assert.Empty(Pts(Main.T17 + 1))
        Assert.Empty(Pts(Main.T17 + 2))
    End Sub

    <Fact>
    Public Sub FromWindsAreDrawnTheWayTheBalloonWentAndAddKeepsEarlierLines()
        s.fWindTF = True
        Climb()
        Dim f As FlightWinds = Open(Of FlightWinds)(m.MenuFlightWinds)
        ' With fWindTF True the Dir column shows 271, the reverse of the To value 91 (91 + 180),
        ' yet the lines below still point the way the balloon went.
        Assert.Equal(271.0, CDbl(f.fwDGV.Rows(0).Cells("Dir").Value))
        Click(f.drawBtn)
        ' Without FWadd a second draw reuses T17+1 and T17+2, so T17+3 never appears.
        Click(f.drawBtn)
        Assert.False(Tracks.ContainsKey(Main.T17 + 3))
        Assert.Equal(90, Tip(Main.T17 + 1), 0)
        s.FWadd = True
        ' With FWadd the new lines start at T17+3 and the earlier ones stay.
        Click(f.drawBtn)
        Assert.Equal(90, Tip(Main.T17 + 3), 0)
        Click(f.clearBtn)
        ' Clear empties the added lines too, T17+4 included.
        Assert.Empty(Pts(Main.T17 + 4))
    End Sub

    <Fact>
    Public Sub ClosingWithTheProgramKeepsTheOpenFlagsAndClosingByTheUserClearsThem()
        Dim f As FlightWinds = Open(Of FlightWinds)(m.MenuFlightWinds)
        Dim t As MultipleTargets = Open(Of MultipleTargets)(m.MenuHwz)
        ' Closing for ApplicationExitCall leaves Open_fWinds, Open_hwz and HwzOpen set; a plain
        ' Close, as a user's, clears all three.
        UI.Raise(f, "OnFormClosing", New FormClosingEventArgs(CloseReason.ApplicationExitCall, False))
        UI.Raise(t, "OnFormClosing", New FormClosingEventArgs(CloseReason.ApplicationExitCall, False))
        Assert.True(s.Open_fWinds And s.Open_hwz And s.HwzOpen)
        f.Close()
        t.Close()
        Assert.False(s.Open_fWinds Or s.Open_hwz Or s.HwzOpen)
    End Sub

    ''' <summary>
    ''' Each object click follows the button it answers, so TW1 becomes target 1 and TW2 becomes
    ''' target 2.
    ''' </summary>
    Private Sub PickTargets(t As MultipleTargets)
        Click(t.target1Btn)
        oziStandInInput("objectclick TW1")
        Click(t.target2Btn)
        oziStandInInput("objectclick TW2")
    End Sub

    ' The line on a track runs from its last but one point to its last.
    Private Sub AssertLine(track As Integer, lat0 As Double, lon0 As Double, lat1 As Double, lon1 As Double)
        Dim p As List(Of OziDotNetWrapper.StandInTrackPoint) = Pts(track)
        Dim a As OziDotNetWrapper.StandInTrackPoint = p(p.Count - 2), b As OziDotNetWrapper.StandInTrackPoint = p(p.Count - 1)
        Assert.Equal({lat0, lon0, lat1, lon1}, {a.Lat, a.Lon, b.Lat, b.Lon})
    End Sub

    <Fact>
    Public Sub MultipleTargetsDrawsALineToEachClickedWaypointAndClearsThem()
        Dim t As MultipleTargets = Open(Of MultipleTargets)(m.MenuHwz)
        PickTargets(t)
        Assert.Equal({"TW1", "TW2"}, {t.target1Lbl.Text, t.target2Lbl.Text})
        AssertLine(Main.T35, 51.0, 0.0, 51.02, 0.0)
        AssertLine(Main.T03, 51.0, 0.0, 51.0, 0.03)
        ' The ID, a triangle round the target, comes first.
        Assert.Equal(6, Pts(Main.T35).Count)
        Click(t.clearBtn)
        Assert.Empty(Pts(Main.T35))
        Assert.Empty(Pts(Main.T03))
        ' Clear also empties the stored target names hwzN1 and hwzN2.
        Assert.Equal("", s.hwzN1 & s.hwzN2)
    End Sub

    <Fact>
    Public Sub TargetLinesFollowTheBalloonAndTheTargetsOutliveTheWindow()
        PickTargets(Open(Of MultipleTargets)(m.MenuHwz))
        ' Targets are picked, the window is closed, then the fix moves; the reopened window still
        ' shows TW2, because the names live in the hwzN settings rather than in the window.
        Application.OpenForms("MultipleTargets").Close()
        oziStandInInput("fix 51.01 0.01")
        Dim t As MultipleTargets = Open(Of MultipleTargets)(m.MenuHwz)
        Assert.Equal("TW2", t.target2Lbl.Text)
        ' A refreshTimer tick redraws both lines from the new fix at 51.01, 0.01.
        UI.Raise(t.refreshTimer, "OnTick", EventArgs.Empty)
        AssertLine(Main.T35, 51.01, 0.01, 51.02, 0.0)
        AssertLine(Main.T03, 51.01, 0.01, 51.0, 0.03)
        Click(t.clearBtn)
    End Sub

    Private Sub PickCorners(a As ScoringAreas, ParamArray corners As String())
        ' Checking pickBtn arms map clicks, and each mapclick adds one corner.
        a.pickBtn.Checked = True
        For Each c As String In corners
            oziStandInInput("mapclick " & c)
        Next
    End Sub

    <Fact>
    Public Sub ScoringAreasDrawsAClosedAreaFromFourClicksAndSaysWhetherTheFixIsInside()
        Dim a As ScoringAreas = Open(Of ScoringAreas)(m.MenuScoringArea)
        PickCorners(a, "51.01 -0.01", "51.01 0.01", "50.99 0.01", "50.99 -0.01")
        Assert.Equal(4, a.cornersLB.Items.Count)
        Dim p As List(Of OziDotNetWrapper.StandInTrackPoint) = Pts(Main.T44)
        ' Four corners give five points on a closed area, with the first corner repeated at index
        ' 4.
        Assert.Equal(5, p.Count)
        Assert.Equal({51.01, -0.01}, {p(4).Lat, p(4).Lon})
        Assert.Equal("Inside", a.insideLbl.Text)
        oziStandInInput("fix 51.02 0.0")
        ' The insideTimer tick checks again with the fix at 51.02, north of the 51.01 edge.
        UI.Raise(a.insideTimer, "OnTick", EventArgs.Empty)
        Assert.Equal("Outside", a.insideLbl.Text)
        Click(a.clearBtn)
        Assert.Empty(Pts(Main.T44))
        Assert.Empty(a.cornersLB.Items)
        Assert.False(a.pickBtn.Checked)
    End Sub

    <Fact>
    Public Sub AnOpenAreaIsLeftOpenAndSnappedCornersLieOnTheTenMetreGrid()
        s.SA_Closed = False
        s.SA_Snap = True
        Dim a As ScoringAreas = Open(Of ScoringAreas)(m.MenuScoringArea)
        PickCorners(a, "51.01234 -0.01234", "51.01234 0.01234", "50.98765 0.0")
        ' An open area gets no closing point: three clicks give three points.
        Assert.Equal(3, Pts(Main.T44).Count)
        For Each p As OziDotNetWrapper.StandInTrackPoint In Pts(Main.T44)
            Dim zone As IntPtr, east, north As Double
            ' Each point is converted back to UTM; snapped points have easting and northing on
            ' whole multiples of 10, checked to 2 decimals.
            oziConvertLL2Grid(1, p.Lat, p.Lon, "WGS 84", zone, east, north, 0, 0, 0, 0, 0, 0, 0)
            Assert.Equal(Math.Round(east / 10) * 10, east, 2)
            Assert.Equal(Math.Round(north / 10) * 10, north, 2)
        Next
    End Sub
End Class
