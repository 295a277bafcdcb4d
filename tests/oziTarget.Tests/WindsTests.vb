Imports System.IO
Imports System.Reflection
Imports oziTarget
Imports oziTarget.OziDotNet

''' <summary>
''' The Windreader window (Winds), driven through its own handlers as its user would, with the host
''' stand-in drawing into its tracks. Each test opens the window as the program does (its default
''' instance, which WindsImport reads) and closes it.
''' </summary>
Public Class WindsTests
    Implements IDisposable

    ''' <summary>
    ''' A title line, a header naming the units (ft, deg, kn), then three Alt;Dir;Spd readings;
    ''' LoadFile turns each "|" into a line break.
    ''' </summary>
    Private Const WindWatch As String = "WindWatch Measurement;2019-05-01 06:30|Altitude [ft];Direction [deg];Speed [kn]|500;270;5|1000;280;8|2000;300;12"
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "windstests") & "/"
    Private ReadOnly S As Global.oziTarget.My.MySettings = Global.oziTarget.My.MySettings.Default
    Private w As Winds

    ''' <summary>
    ''' Each test starts with empty readings, tracks and waypoints and a fixed set of Winds
    ''' settings, so the expected readings, units and colours don't depend on earlier tests.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(dir)
        File.WriteAllText(dir & "input.txt", "fix 51.6 -0.1" & vbLf)
        ' The host reads its input from the file named by InputVariable; its first line gives a
        ' fix at 51.6, -0.1, the same as _Lat and _Lon below.
        Environment.SetEnvironmentVariable(InputVariable, dir & "input.txt")
        Maths.changeTracks()
        ' OEfound follows whether oziFindOzi returns 0.
        Main.OEfound = (oziFindOzi() = 0)
        Main.appData = dir
        Main._Lat = 51.6
        Main._Lon = -0.1
        Main.wr.Clear()
        Main.wrs.Clear()
        Tracks.Clear()
        Waypoints.Clear()
        ' A fresh WrSettings replaces whatever an earlier window left in windSet.
        Winds.windSet = New Winds.WrSettings
        S.UnitsConv = False : S.WRadd = True : S.wToOnly = False : S.wrDrawColourChoice = True
        S.wrDrawColour = Color.Blue : S.windScale = 4 : S.windLW = 2 : S.windsDrawn = 0 : S.windsSize = 200
        S.Winds_D_TF = "To" : S.Winds_D_MT = "Magnetic" : S.Winds_D_Spd = "Km/h" : S.Winds_D_Alt = "Feet" : S.Winds_D_Agl = "AGL"
        S.WindsMV = "0" : S.WindsElev = "0" : S.WindPdraw = False : S.WindP_selection = 0 : S.WindP_Vspd = 400
        S.Keypad = "Original" : S.SpeedUnits = "Knots" : S.AltitudeUnits = "Meters" : S.magtrue = "True"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If w IsNot Nothing AndAlso Not w.IsDisposed Then w.Close()
    End Sub

    Private Sub Open()
        ' a new window each time, so that Load runs: under Mono a closed window can outlive Close
        Global.oziTarget.My.MyProject.Forms.Winds = Nothing
        w = Global.oziTarget.My.MyProject.Forms.Winds
        w.Show()
    End Sub

    ' Loads a wind file as Reload does; "|" in text stands for a line break.
    Private Sub LoadFile(name As String, text As String)
        ' A line break is also added after the last line.
        File.WriteAllText(dir & name, text.Replace("|", vbLf) & vbLf)
        S.windsLastFile = dir & name
        ' loadRefresh reads the file named by windsLastFile.
        Click(w.loadRefresh)
    End Sub

    Private Function Readings() As String
        ' Gives each reading as Alt/Dir/Spd rounded to 2 places and separated by spaces, for
        ' example 500/270/5.
        Return String.Join(" ", Main.wr.Rows.Cast(Of DataRow).Select(Function(r) $"{Math.Round(CDbl(r("Alt")), 2)}/{Math.Round(CDbl(r("Dir")), 2)}/{Math.Round(CDbl(r("Spd")), 2)}"))
    End Function

    Private Function Pts(track As Integer) As List(Of StandInTrackPoint)
        ' Returns an empty list for a track never created, so tests can assert Empty without
        ' checking the key.
        Return If(Tracks.ContainsKey(track), Tracks(track).Points, New List(Of StandInTrackPoint))
    End Function

    ' Runs action and returns the text of the message box it shows (closed at once), or Nothing.
    Private Function MessageOf(action As Action) As String
        Dim text As String = Nothing
        ' The 100 ms timer ticks on the UI thread while the action's modal box runs its own
        ' message loop; the tick finds the open form whose type is MessageBoxForm, reads its
        ' private msgbox_text field by reflection and closes it. If no box appears, text stays
        ' Nothing.
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType.Name = "MessageBoxForm" Then
                                           text = CStr(f.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                                           f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        Return text
    End Function

    <Fact>
    Public Sub OpeningShowsTheReadingsAndClosingSavesThePlaceAndDisarmsClicks()
        ' Row values run Nothing, Selected, Alt, Spd, Dir, as the Readings text of other tests
        ' shows.
        Main.wr.Rows.Add(Nothing, False, 500.0, 5.0, 270.0)
        Main.wr.Rows.Add(Nothing, False, 900.0, 7.0, 280.0)
        Main.wrs.Rows.Add()
        Main.wrs(0).Id = "R7"
        Open()
        Assert.Equal(2, w.windsDGV.RowCount)
        Assert.Equal("R7", w.winds_iD.Text)
        ' hsh holds a Winds entry while the window is open, and closing removes it.
        Assert.True(Main.hsh.ContainsKey("Winds"))
        Assert.True(w.WindPathTbl.Enabled)
        Click(w.rowSelectAllBtn)
        ' wptIcon arms a map click before the close; the mapclick afterwards draws nothing on T18,
        ' so closing disarms it.
        Click(w.wptIcon)
        w.Location = New Point(40, 60)
        w.Close()
        Assert.False(Main.hsh.ContainsKey("Winds"))
        ' Closing saves the window's location in LP_winds.
        Assert.Equal(New Point(40, 60), S.LP_winds)
        oziStandInInput("mapclick 51.6 -0.1")
        Assert.Empty(Pts(Main.T18))
    End Sub

    <Theory>
    <InlineData("a.csv", WindWatch, "Feet", "Kts", "500/270/5 1000/280/8 2000/300/12")>
    <InlineData("b.txt", "Version 1.0 Alt [m] Spd [m/s]|LAUNCH01,Launch elev.  350ft|         100       270    3|         400       280    5", "Meters", "M/S", "100/270/3 400/280/5")>
    <InlineData("c.csv", "Windsond measurement|Alt [m],Dir,Spd [m/s]|300,200,5|900,240,8", "Meters", "M/S", "300/200/5 900/240/8")>
    <InlineData("f.xml", "<Windreading>|<wR><Alt>500</Alt><Spd>10</Spd><Dir>90</Dir></wR>|<wR><Alt>1500</Alt><Spd>20</Spd><Dir>120</Dir></wR>|<wRs><Id>F1</Id><AltUnits>Meters</AltUnits><SpdUnits>Km/h</SpdUnits></wRs>|</Windreading>", "Meters", "Km/h", "500/90/10 1500/120/20")>
    <InlineData("g.xml", "<TeamWinds>|<wR><Alt>300</Alt><Spd>4</Spd><Dir>10</Dir></wR>|<wR><Alt>600</Alt><Spd>6</Spd><Dir>20</Dir></wR>|</TeamWinds>", "Feet", "Km/h", "300/10/4 600/20/6")>
    Public Sub ImportsEachRecognisedFormatWithItsUnits(name As String, text As String, altUnits As String, spdUnits As String, expected As String)
        Open()
        LoadFile(name, text)
        Assert.Equal(expected, Readings())
        Assert.Equal(Main.wr.Rows.Count, w.windsDGV.RowCount)
        Assert.Equal(altUnits, w.WindsD_Alt.Text)
        ' Speed units go to the WindsSpd setting and altitude units to the WindsD_Alt label.
        Assert.Equal(spdUnits, S.WindsSpd)
        ' Each imported reading gets its own colour: the number of distinct colours equals the
        ' number of rows.
        Assert.Equal(Main.wr.Rows.Count, Main.wr.Rows.Cast(Of DataRow).Select(Function(r) r("Colour")).Distinct.Count)
    End Sub

    <Fact>
    Public Sub FilesThatCannotBeReadGetTheImportersMessages()
        Open()
        LoadFile("a.csv", WindWatch)
        ' An unrecognised file shows its message and leaves the earlier readings loaded.
        Assert.Equal("Sorry, file not recognised", MessageOf(Sub() LoadFile("n.txt", "shopping list|eggs 12")))
        Assert.Equal("500/270/5 1000/280/8 2000/300/12", Readings())
        ' A truncated XML file gets the XML problems message.
        Assert.Equal("There were problems in the XML file so your windreader data may have errors.", MessageOf(Sub() LoadFile("bad.xml", "<Windreading><wR><Alt>5")))
    End Sub

    <Fact>
    Public Sub HeaderLinesGiveTheIdAndElevationButNoReading()
        Open()
        LoadFile("a.csv", WindWatch)
        Assert.Equal("2019-05-01_0630", w.winds_iD.Text)
        ' a Version 1.0 header whose id is a number, then one with a variation column after the elevation
        LoadFile("b.txt", "Version 1.0 [m] [m/s]|201905010630,Launch elev.  350ft|         100       270    3|         400       280    5")
        Assert.Equal("100/270/3 400/280/5", Readings())
        ' A third header field, MV -2, after the elevation raises no message, and the id and
        ' elevation 350 still come from the header.
        Assert.Null(MessageOf(Sub() LoadFile("b.txt", "Version 1.0 [m] [m/s]|LAUNCH01,Launch elev.  350ft,MV -2|         100       270    3")))
        Assert.Equal({"LAUNCH01", "350", "100/270/3"}, {Main.wrs(0).Id, Main.wrs(0).Elevation, Readings()})
        ' an elevation field too short: the readings still load
        Assert.Equal("The header line is not valid and will be skipped.", MessageOf(Sub() LoadFile("b.txt", "Version 1.0 [m] [m/s]|LAUNCH02,350m|         400       280    5")))
        Assert.Equal("400/280/5", Readings())
    End Sub

    <Fact>
    Public Sub GetFlightwindsTakesTheRecordedWindsWithTheProgramsUnits()
        ' BTN_GetFW takes its readings from Main's FWindsDS table.
        Dim recorded = Global.oziTarget.My.MyProject.Forms.Main.FWindsDS.fWindsT
        recorded.Clear()
        recorded.Rows.Add(Nothing, False, 800.0, 12.0, 45.0)
        recorded.Rows.Add(Nothing, False, 1600.0, 18.0, 60.0)
        Open()
        Click(w.BTN_GetFW)
        Assert.Equal("800/45/12 1600/60/18", Readings())
        Assert.Equal("Flight Winds", w.winds_iD.Text)
        ' The constructor set SpeedUnits Knots, AltitudeUnits Meters and magtrue True, and the
        ' fetched readings are labelled Kts, Meters and True to match.
        Assert.Equal("Kts Meters True", String.Join(" ", S.WindsSpd, S.WindsAlt, w.WindsD_MT.Text))
        ' The two fetched rows get different colours.
        Assert.NotEqual(Main.wr(0).Colour, Main.wr(1).Colour)
    End Sub

    <Fact>
    Public Sub RowsAreAddedDeletedSelectedClearedAndTheClearUndone()
        Open()
        LoadFile("a.csv", WindWatch)
        Click(w.rowAddBtn)
        Assert.Equal(4, w.windsDGV.RowCount)
        ' A new row takes wrDrawColour, set to Blue in the constructor, and becomes the current
        ' row 3.
        Assert.Equal(Color.Blue.ToArgb, Main.wr(3).Colour)
        Assert.Equal(3, w.windsDGV.CurrentCell.RowIndex)
        ' rowDeleteBtn removes the current row, the one just added.
        Click(w.rowDeleteBtn)
        Assert.Equal("500/270/5 1000/280/8 2000/300/12", Readings())
        Click(w.rowSelectAllBtn)
        Assert.All(Main.wr.Rows.Cast(Of DataRow), Sub(r) Assert.True(r("Selected")))
        Click(w.rowClearAllBtn)
        Assert.All(Main.wr.Rows.Cast(Of DataRow), Sub(r) Assert.False(r("Selected")))
        ' keyCLRform empties the table and shows Button4, which brings the cleared readings back
        ' and hides itself.
        Click(w.keyCLRform)
        Assert.Equal(0, w.windsDGV.RowCount)
        Assert.True(w.Button4.Visible)
        Click(w.Button4)
        Assert.Equal("500/270/5 1000/280/8 2000/300/12", Readings())
        Assert.False(w.Button4.Visible)
        ' The menu's Clear All removes every row from wr.
        Click(w.ClearAllWindsToolStripMenuItem)
        Assert.Equal(0, Main.wr.Rows.Count)
    End Sub

    <Fact>
    Public Sub AutoColourShadesTheReadingsFromBlueToRed()
        Open()
        LoadFile("a.csv", WindWatch)
        For Each r As DataRow In Main.wr.Rows
            ' All colours are set to zero, so autoColourBtn has to set all three.
            r("Colour") = 0
        Next
        Click(w.autoColourBtn)
        Dim first = Color.FromArgb(Main.wr(0).Colour), last = Color.FromArgb(Main.wr(2).Colour)
        ' The first, lowest reading is bluer than red, and the last is redder than blue.
        Assert.True(first.B > first.R AndAlso last.R > last.B)
        Assert.Equal(3, Main.wr.Rows.Cast(Of DataRow).Select(Function(r) r("Colour")).Distinct.Count)
    End Sub

    <Fact>
    Public Sub RecalculateConvertsTheReadingsAndRenameOnlyRelabels()
        ' With UnitsConv True the convert buttons change the numbers; unchecked, they only
        ' relabel.
        S.UnitsConv = True
        Open()
        Main.wr.Rows.Add(Nothing, False, 1000.0, 36.0, 90.0)
        Click(w.ConvertSpd)
        ' 36 km/h is 10 m/s or 19.44 kn: the first click gives knots, the second m/s, and the
        ' third returns to Km/h.
        Assert.Equal("1000/90/19.44", Readings())
        Click(w.ConvertSpd)
        Assert.Equal("1000/90/10", Readings())
        Click(w.ConvertSpd)
        Assert.Equal("Km/h", S.WindsSpd)
        Click(w.ConvertAltUnits)
        Click(w.convertBtn)
        w.winds_MV.Text = "2"
        Click(w.ConvetMT)
        w.winds_elev.Text = "100"
        Click(w.ConvertAgl)
        ' Worked through: 1000 ft is 304.8 m, and adding elevation 100 for AMSL gives 404.8; To
        ' becomes From with 90 + 180 = 270, and variation 2 makes it 272.
        Assert.Equal("404.8/272/36", Readings())
        Assert.Equal("Meters From True AMSL", String.Join(" ", S.WindsAlt, S.WindsTF, S.WindsMT, S.Winds_agl))
        Assert.Equal("100", Main.wrs(0).Elevation)
        w.UnitsConv.Checked = False
        ' With UnitsConv unchecked, ConvertAltUnits relabels the readings as Feet and leaves 404.8
        ' as it is.
        Click(w.ConvertAltUnits)
        Assert.Equal("404.8/272/36", Readings())
        Assert.Equal("Feet", Main.wrs(0).AltUnits)
    End Sub

    <Fact>
    Public Sub TheReadingIdGoesToTheHeaderAndAnElevationMustBeANumber()
        Open()
        ' Typing an id writes it to the header row, the WRid setting and the label.
        w.winds_iD.Text = "Morning pibal"
        Assert.Equal("Morning pibal", Main.wrs(0).Id)
        Assert.Equal("Morning pibal", S.WRid)
        Assert.Equal("Morning pibal", w.Winds_id_Lbl.Text)
        Click(w.settingsBtn)
        w.winds_elev.Text = "250"
        Assert.Equal("250", w.WindsD_Elev.Text)
        ' A non-number elevation is not stored, and the header keeps 250.
        w.winds_elev.Text = "25x"
        Assert.Equal("250", Main.wrs(0).Elevation)
    End Sub

    <Fact>
    Public Sub AFilesElevationAndVariationStayWhenTheSettingsPanelFirstOpens()
        Open()
        LoadFile("e.xml", "<Windreading>|<wR><Alt>300</Alt><Spd>10</Spd><Dir>90</Dir></wR>|<wRs><AltUnits>Feet</AltUnits><AglAmsl>AGL</AglAmsl><Elevation>250</Elevation><MagVariation>3</MagVariation></wRs>|</Windreading>")
        ' Opening the settings panel leaves the file's elevation 250 and variation 3 in place; AGL
        ' to AMSL then adds 250 to 300, giving 550.
        Click(w.settingsBtn)
        Assert.Equal({"250", "3"}, {Main.wrs(0).Elevation, Main.wrs(0).MagVariation})
        w.UnitsConv.Checked = True
        Click(w.ConvertAgl)
        Assert.Equal("550/90/10", Readings())
    End Sub

    <Fact>
    Public Sub TheSettingsPanelShowsTheDrawStyleAndFollowsItsButtons()
        ' WindP_selection 1 shows as 10 Colour even though WP_DrawSel says 1 Colour; Button1
        ' copies magVar -1 into the field, the header and the label.
        S.WindP_selection = 1 : S.WP_DrawSel = "1 Colour" : S.magVar = -1
        Open()
        Click(w.settingsBtn)
        Assert.Equal("10 Colour", w.WindP_DrawCB.Text)
        Click(w.Button1)
        Assert.Equal({"-1", "-1", "-1"}, {w.winds_MV.Text, Main.wrs(0).MagVariation, w.WindsD_Mv.Text})
        Click(w.wp3_btn)
        ' wp3_btn sets the vertical speed to 600, up from 400.
        Assert.Equal(600D, w.WindP_Vspd.Value)
    End Sub

    <Fact>
    Public Sub WindLinesAreDrawnForTheSelectedReadingsAtAPickedPointOrWaypoint()
        Open()
        LoadFile("a.csv", WindWatch)
        Main.wr(0).Selected = True
        Main.wr(2).Selected = True
        Click(w.wptIcon)
        ' Readings 0 and 2 are selected, so lines go on T18 and T18+1 from the clicked point, and
        ' T18+2 stays empty.
        oziStandInInput("mapclick 51.6 -0.1")
        Dim t = Main.T18
        Assert.All({t, t + 1}, Sub(n) Assert.Contains(Pts(n), Function(p) Math.Abs(p.Lat - 51.6) < 0.000001 AndAlso Math.Abs(p.Lon + 0.1) < 0.000001))
        Assert.Empty(Pts(t + 2))
        Assert.Equal(Maths.ColourToRGB(Color.Blue.ToArgb), Tracks(t + 1).Colour)
        ' Add keeps the lines; a waypoint can be picked too
        Click(w.wptIcon)
        ' With WRadd True, the lines at the picked waypoint go on T18+3 while the earlier lines
        ' stay.
        oziStandInInput("wpt Goal 51.55 -0.2" & vbLf & "objectclick Goal")
        Assert.Contains(Pts(t + 3), Function(p) Math.Abs(p.Lat - 51.55) < 0.000001)
        ' Table colours redraw the lines at the last point in the readings' colours
        w.OnOffBTN2.Checked = False
        Assert.Equal(Maths.ColourToRGB(Main.wr(2).Colour), Tracks(t + 1).Colour)
        Assert.Empty(Pts(t + 2))
        w.taWidth.Value = 5
        ' Setting Value raises no Scroll event, so OnScroll is raised to apply the width.
        UI.Raise(w.taWidth, "OnScroll", EventArgs.Empty)
        Assert.Equal(5, Tracks(t).Width)
        Click(w.clearIcon)
        Assert.Empty(Pts(t))
        Assert.Empty(Pts(t + 1))
    End Sub

    <Fact>
    Public Sub WindLinesAtTheCurrentPositionPointDownwind()
        S.Winds_D_TF = "From"
        Open()
        ' One selected reading at 500 with speed 10 from 270; the line starts at the current
        ' position _Lat, _Lon.
        Main.wr.Rows.Add(Nothing, True, 500.0, 10.0, 270.0)
        Main._Lat = 51.5
        Main._Lon = -0.12
        Click(w.currentIcon)
        Dim p = Pts(Main.T18)
        Assert.Equal(51.5, p(0).Lat, 6)
        Assert.Equal(-0.12, p(0).Lon, 6)
        ' a wind from the west blows to the east
        Assert.True(p(1).Lon > p(0).Lon)
        Assert.Equal(p(0).Lat, p(1).Lat, 6)
    End Sub

    <Fact>
    Public Sub TheWindPathIsDrawnFromAPickedStartAndCleared()
        Open()
        LoadFile("m.csv", "WindWatch Measurement|Altitude [m];Direction [deg];Speed [m/s]|100;90;5|400;90;5")
        Click(w.WindP_Locate)
        oziStandInInput("mapclick 51.6 -0.1")
        Dim p = Pts(Main.T23)
        ' Two readings at 100 m and 400 m, both 90 at 5 m/s, give three points: the start and one
        ' per reading, each further east.
        Assert.Equal(3, p.Count)
        Assert.Equal(51.6, p(0).Lat, 6)
        Assert.True(p(2).Lon > p(1).Lon AndAlso p(1).Lon > p(0).Lon)
        ' A WindPstart waypoint marks the start, and clearing the path removes it, so the number
        ' becomes 0.
        Assert.Equal(1, oziGetWpNumberFromName("WindPstart"))
        Click(w.WindP_Clear)
        Assert.Empty(Pts(Main.T23))
        Assert.Equal(0, oziGetWpNumberFromName("WindPstart"))
    End Sub

    <Fact>
    Public Sub TheColouredWindPathEndsWhereTheOneColourPathEnds()
        ' 23 readings at uneven heights: 10 Colour puts three in each track, two in the last
        Dim rows = Enumerable.Range(1, 23).Select(Function(i) $"{i * 100 + (i Mod 3) * 40};{60 + i * 5};{5 + i Mod 4}")
        Open()
        LoadFile("many.csv", "WindWatch Measurement|Altitude [m];Direction [deg];Speed [m/s]|" & String.Join("|", rows))
        Click(w.WindP_Locate)
        oziStandInInput("mapclick 51.6 -0.1")
        Dim one = Pts(Main.T23).Last
        S.WindP_selection = 1
        Click(w.WindP_Redraw)
        ' The last non-empty track among the 22 after T23 holds the end of the coloured path.
        Dim last = Pts(Enumerable.Range(Main.T23 + 1, 22).Last(Function(t) Pts(t).Count > 0)).Last
        Assert.Equal({one.Lat, one.Lon}, {last.Lat, last.Lon})
    End Sub

    <Fact>
    Public Sub UnderACommaCultureThePathKeepsItsAltitudes()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Open()
        LoadFile("a.csv", WindWatch)
        Try
            ' de-DE writes decimals with a comma, yet the path keeps 500, 1000 and 2000 ft as
            ' 152.4, 304.8 and 609.6 m after its start point.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            Click(w.WindP_Locate)
            oziStandInInput("mapclick 51.6 -0.1")
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Equal({152.4, 304.8, 609.6}, Pts(Main.T23).Skip(1).Select(Function(p) Math.Round(p.Alt, 1)))
    End Sub

    <Fact>
    Public Sub KnotReadingsDriftTheWindPathAsKnots()
        Open()
        LoadFile("ms.csv", "WindWatch Measurement|Altitude [m];Direction [deg];Speed [m/s]|100;90;10|400;90;10")
        Click(w.WindP_Locate)
        oziStandInInput("mapclick 51.6 -0.1")
        Dim driftMs = Pts(Main.T23).Last.Lon - Pts(Main.T23).First.Lon
        LoadFile("kn.csv", "WindWatch Measurement|Altitude [m];Direction [deg];Speed [kn]|100;90;10|400;90;10")
        Click(w.WindP_Redraw)
        Dim driftKn = Pts(Main.T23).Last.Lon - Pts(Main.T23).First.Lon
        ' The two files hold the same numbers in m/s and in kn, and 1 kn is 0.5144 m/s, so the
        ' knot path drifts 0.5144 times as far east.
        Assert.Equal(0.5144, driftKn / driftMs, 3)
    End Sub

    <Fact>
    Public Sub TheListGrowsAndShrinksByARowButNotBelowItsMinimum()
        Open()
        Click(w.listLong)
        Click(w.IncreaseListSizeToolStripMenuItem)
        Assert.Equal(252, w.windsDGV.Height)
        Assert.Equal(252, S.windsSize)
        For i As Integer = 1 To 8
            Click(w.DecreaseListSizeToolStripMenuItem)
        Next
        Click(w.listShort)
        ' Eight decreases and listShort cannot take the list below its MinimumSize height.
        Assert.Equal(w.windsDGV.MinimumSize.Height, S.windsSize)
    End Sub

    <Fact>
    Public Sub TheKeypadTypesIntoTheCurrentReadingAndMovesAlong()
        Open()
        LoadFile("a.csv", WindWatch)
        Click(w.keypadBtn)
        Assert.True(w.KeypadFLP.Visible)
        w.windsDGV.CurrentCell = w.windsDGV(w.Alt.Index, 0)
        ' keyCA clears the cell; then 4, 2, two decimal points and 5 give 42.5, so the second
        ' point is ignored, and key_Down commits it and moves to row 1.
        For Each k In {w.keyCA, w.key4, w.key2, w.keyDec, w.keyDec, w.key5}
            Click(k)
        Next
        Click(w.key_Down)
        Assert.Equal(42.5, Main.wr(0).Alt)
        Assert.Equal(1, w.windsDGV.CurrentCell.RowIndex)
        w.windsDGV.CurrentCell = w.windsDGV(w.windsDGV.ColumnCount - 1, 1)
        ' keyTab from the last column wraps to the Alt column of the next row.
        Click(w.keyTab)
        Assert.Equal(w.Alt.Index, w.windsDGV.CurrentCell.ColumnIndex)
        Assert.Equal(2, w.windsDGV.CurrentCell.RowIndex)
        Click(w.keypadBtn)
        Assert.False(w.KeypadFLP.Visible)
    End Sub

    <Fact>
    Public Sub EachSlotKeepsItsOwnReadings()
        Open()
        LoadFile("a.csv", WindWatch)
        ' Load2 switches to an empty second slot, so g.xml loads there while slot 1 keeps the
        ' WindWatch readings.
        Click(w.Load2)
        Assert.Equal(0, w.windsDGV.RowCount)
        LoadFile("g.xml", "<TeamWinds>|<wR><Alt>300</Alt><Spd>4</Spd><Dir>10</Dir></wR>|<wR><Alt>600</Alt><Spd>6</Spd><Dir>20</Dir></wR>|</TeamWinds>")
        Click(w.Load1)
        Assert.Equal("500/270/5 1000/280/8 2000/300/12", Readings())
        Click(w.Load2)
        ' The TeamWinds file's readings carry the id Team winds.
        Assert.Equal("Team winds", w.winds_iD.Text)
        Click(w.Load1)
    End Sub

End Class
