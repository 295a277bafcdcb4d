Imports System.ComponentModel
Imports System.IO
Imports oziTarget
Imports oziTarget.OziDotNet

''' <summary>
''' WPT Tools through the form's own handlers, with the host stand-in's plain UTM map
''' around the fix 51.5N 1.0W (zone 30, centre E 638819 N 5707326) and a waypoint WTgoal at
''' 51.52N 0.98W (E 640145.83 N 5709587.74). Expected positions were worked out apart from the
''' program (Krüger series for UTM).
''' </summary>
Public Class WPrepositionTests
    Implements IDisposable

    Private ReadOnly s As Global.oziTarget.My.MySettings = Global.oziTarget.My.MySettings.Default
    ''' <summary>
    ''' One window per test: it is built and shown in the constructor, and Dispose closes it unless
    ''' a test already did.
    ''' </summary>
    Private ReadOnly f As WPreposition

    Public Sub New()
        Main.appData = Path.GetTempPath()
        Main.OEfound = True
        ' 4/4 means four easting and four northing digits, the lengths the digit tests type and
        ' the refusal message names.
        s.gridDisplay = "4/4"
        s.WPtools_DispDefault = False
        oziStandInInput("map" & vbLf & "fix 51.5 -1.0" & vbLf & "wpt WTgoal 51.52 -0.98")
        f = New WPreposition
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not f.IsDisposed Then f.Close()
        Main.OEfound = False
        ' Only waypoints named with the WT prefix are removed, so every waypoint the tests make
        ' uses it.
        Waypoints.RemoveAll(Function(w) w.Name.StartsWith("WT"))
    End Sub

    Private Function Wpt(name As String) As OziDotNetWrapper.StandInWaypoint
        Return Waypoints.Single(Function(w) w.Name = name)
    End Function

    ' The host holds one waypoint of that name, within 0.1 m of lat/lon.
    Private Sub AssertAt(name As String, lat As Double, lon As Double)
        Assert.Equal(lat, Wpt(name).Lat, 0.000001)
        Assert.Equal(lon, Wpt(name).Lon, 0.000001)
    End Sub

    Private Sub MakeFromDigits(name As String, east As String, north As String)
        Click(f.BtnNew)
        f.wpName.Text = name
        f.dEast.Text = east
        f.dNorth.Text = north
        Click(f.btnMakeWpt)
    End Sub

    ''' <summary>
    ''' btnSelect arms the object click, WTgoal is clicked on the host, and btnMove opens the move
    ''' panel for it.
    ''' </summary>
    Private Sub SelectGoal()
        Click(f.btnSelect)
        oziStandInInput("objectclick WTgoal")
        Click(f.btnMove)
    End Sub

    <Fact>
    Public Sub MakesAWaypointFromGridDigits()
        MakeFromDigits("WTnew", "3900", "0700")        ' E 639000 N 5707000
        AssertAt("WTnew", 51.497029163, -0.997524630)
        ' Four digits are tens of metres inside the 100 km square of the map centre: 3900 gives
        ' 39000, and the square at 600000 gives 639000; likewise 0700 gives 5707000.
        Assert.Equal("639000", f.eastingNew.Text)
        Assert.Equal("5707000", f.northingNew.Text)
    End Sub

    <Fact>
    Public Sub EmptyNameIsRefused()
        Dim count As Integer = Waypoints.Count
        ' A single space counts as an empty name.
        MakeFromDigits(" ", "3900", "0700")
        Assert.Equal("Enter a name", f.wpElev.Text)
        Assert.Equal(count, Waypoints.Count)
    End Sub

    <Fact>
    Public Sub DigitsOfTheWrongLengthAreRefused()
        ' Three easting digits fail the 4/4 length check, and the message is shown in wpElev.
        MakeFromDigits("WTnew", "390", "0700")
        Assert.Equal("Enter 4/4 grid digits", f.wpElev.Text)
        Assert.DoesNotContain(Waypoints, Function(w) w.Name = "WTnew")
    End Sub

    <Fact>
    Public Sub DigitsTakeTheSquareNearerTheMapCentre()
        ' Map centre 51.5N 0.1W is E 701278, so easting digits 9950 mean 699500, not 799500.
        oziStandInInput("fix 51.5 -0.1")
        MakeFromDigits("WTedge", "9950", "0700")
        AssertAt("WTedge", 51.478923296, -0.126943509)
    End Sub

    <Fact>
    Public Sub PickOnMapMakesTheWaypointWhereTheMapIsClicked()
        Click(f.BtnNew)
        f.wpName.Text = "WTpick"
        Click(f.btnPickonMap)
        Click(f.btnMakeWpt)
        ' Pick on Map defers the making: btnMakeWpt makes nothing, and the later map click makes
        ' WTpick.
        Assert.DoesNotContain(Waypoints, Function(w) w.Name = "WTpick")
        oziStandInInput("mapclick 51.49 -1.01")
        AssertAt("WTpick", 51.49, -1.01)
        ' The digits are rounded to the nearest 10 m: E 638155.36 is 63815.5 tens, shown as 3816.
        Assert.Equal("3816", f.dEast.Text)                ' E 638155.36
        Assert.Equal("0619", f.dNorth.Text)               ' N 5706194.75
    End Sub

    <Fact>
    Public Sub AMapClickAfterPickOnMapIsTurnedOffMakesNothing()
        Click(f.BtnNew)
        f.wpName.Text = "WTpick"
        Click(f.btnPickonMap)
        Click(f.btnMakeWpt)
        ' A second click on btnPickonMap turns picking off, so the map click that follows is
        ' ignored.
        Click(f.btnPickonMap)
        oziStandInInput("mapclick 51.49 -1.01")
        Assert.DoesNotContain(Waypoints, Function(w) w.Name = "WTpick")
    End Sub

    <Fact>
    Public Sub MovesASelectedWaypoint100mNorthAndRoundsItTo100m()
        SelectGoal()
        ' Rounding to 100 m takes E 640145.83 N 5709587.74 to 640100, 5709600, and one 100 m step
        ' north makes N 5709700.
        Click(f.BtnRound_100m)
        Click(f.N_Btn)
        Click(f.BtnMove100m)
        AssertAt("WTgoal", 51.52, -0.98)                  ' not moved until confirmed
        Click(f.btnDone)
        AssertAt("WTgoal", 51.521020169, -0.980615486)    ' E 640100 N 5709700
        ' Done also hides the move panel Box3B.
        Assert.False(f.Box3B.Visible)
    End Sub

    <Fact>
    Public Sub ResetPutsTheWaypointBackWhereItWas()
        SelectGoal()
        Click(f.N_Btn)
        Click(f.E_Btn)
        ' BtnEdit moves the waypoint on the host at once; BtnMoveReset then restores its original
        ' place before Done.
        Click(f.BtnEdit)
        Assert.NotEqual(51.52, Wpt("WTgoal").Lat, 6)
        Click(f.BtnMoveReset)
        Click(f.btnDone)
        AssertAt("WTgoal", 51.52, -0.98)
    End Sub

    <Fact>
    Public Sub TheStepFollowsTheCheckedStepButtonWhenShown()
        ' Only the 500 m step is checked before the window is built, so the new window uses the
        ' 500 m step.
        s.wptMove10m = False
        s.wptMove100m = False
        s.wptMove500m = True
        Try
            Using g As New WPreposition
                g.Show()
                Application.DoEvents()
                Click(g.btnSelect)
                oziStandInInput("objectclick WTgoal")
                Click(g.btnMove)
                ' One 500 m step south: N 5709587.74 - 500 = 5709087.74, whose tens digits are
                ' 0908.
                Click(g.S_Btn)
                Assert.Equal("0908", g.wpNorth_Main.Text)     ' N 5709087.74
                g.Close()
            End Using
        Finally
            ' Restores the step settings the other tests rely on, with 100 m checked.
            s.wptMove500m = False
            s.wptMove100m = True
        End Try
    End Sub

    <Fact>
    Public Sub TheTensShownBesideTheMetresDigitAreCutNotRounded()
        SelectGoal()
        Assert.Equal("4014", f.wpEast_Main.Text)          ' E 640145.83: 4014 and 6
        Assert.Equal("6", f.eastMeters.Text)
        Assert.Equal("0958", f.wpNorth_Main.Text)         ' N 5709587.74: 0958 and 8
        Assert.Equal("8", f.northMeters.Text)
    End Sub

    <Fact>
    Public Sub MoveWithoutASelectedWaypointIsRefused()
        Click(f.btnMove)
        Assert.Equal("Select a waypoint first", f.wpElev_Main.Text)
        Assert.False(f.Box3B.Visible)
    End Sub

    <Fact>
    Public Sub RepaintKeepsTheWaypointsPlaceAndEmptyDescription()
        ' In repaint mode an object click repaints the waypoint without moving it or giving it a
        ' description.
        Click(f.btnPaint)
        Click(f.BtnPaintSelect)
        oziStandInInput("objectclick WTgoal")
        AssertAt("WTgoal", 51.52, -0.98)
        Assert.Equal("", Wpt("WTgoal").Description)
    End Sub

    <Fact>
    Public Sub KeypadTypesIntoTheChosenFieldUpToItsLength()
        Click(f.BtnNew)
        ' dNorth is emptied first; five keys are pressed, but its four-digit length stops the
        ' fifth.
        f.dNorth.Text = ""
        For Each k As Label In {f.key1, f.key2, f.key3, f.key4, f.key5}
            UI.Raise(k, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Next
        Assert.Equal("1234", f.dNorth.Text)
    End Sub

    <Fact>
    Public Sub GridDigitsTakeFiguresOnly()
        Dim e As New CancelEventArgs
        f.dNorth.Text = "12a4"
        ' A letter among the digits cancels Validating, which in WinForms keeps the focus in the
        ' box.
        UI.Raise(f.dNorth, "OnValidating", e)
        Assert.True(e.Cancel)
    End Sub

    <Fact>
    Public Sub ClosingSwitchesOffOnlyItsOwnClick()
        ' The window is closed with its object click armed, and a later click sets no LastsName3,
        ' so its handler is off.
        Click(f.btnSelect)
        f.Close()
        LastsName3 = ""
        oziStandInInput("objectclick WTgoal")
        Assert.Equal("", LastsName3)

        Dim clicked As String = ""
        Dim g As New WPreposition
        g.Show()
        ' A callback registered from outside while g is open must survive g closing, so the window
        ' switches off only the click it set itself.
        MOCCallBackPtr = Sub(ByRef t As String, la As Double, lo As Double, ByRef z As String, ea As Double, no As Double, ByRef n As String) clicked = n
        oziObjectClickON(MOCCallBackPtr)
        g.Close()
        oziStandInInput("objectclick WTgoal")
        Assert.Equal("WTgoal", clicked)
        ' Switches the outside callback off again.
        oziObjectClickOFF()
    End Sub
End Class
