Imports System.Net.Mail
Imports System.Threading
Imports System.IO
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports System.ComponentModel.Composition
Imports System.ComponentModel.Composition.Hosting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Global constants and variables"

    Dim loadFinished As Boolean 'flag to state when reading in file is completed.
    Friend WithEvents mruList As BrariLio.MRUMenu
    Public dev As Boolean
#End Region

#Region "Variable Declarations"

    ''' <summary>
    ''' Redirection is switched per thread and only affects a 32-bit process on 64-bit Windows. The
    ''' value returned through oldvalue is what restores it, so the restore has to run on the same
    ''' thread and get that same value back.
    ''' </summary>
    Public Declare Function Wow64DisableWow64FsRedirection Lib "kernel32" (ByRef oldvalue As Int64) As Boolean
    Public Declare Function Wow64EnableWow64FsRedirection Lib "kernel32" (ByRef oldvalue As Int64) As Boolean

    ''' <summary>
    ''' In VB.NET every name before an As takes that type, so taNumPv, trNumPV, cLat and cLon are
    ''' all Double. Long here is 64-bit, not the 32-bit Long of older Basic.
    ''' </summary>
    Dim taNumPv, trNumPV, cLat, cLon As Double, hwnd As Long, HWND_TOPMOST As Long, SWP_SHOWWINDOW As Long
    'OTX visible controls if T_ allows

    Public Shared T03, T04, T05, T06, T07, T08, T09, T10, T11, T12, T13, T14, T15, T16, T17, T18, T19, T20, T23, T35, T36, T37, T38, T39, T40, T41, T42, T43, T44, T45, T46, T47, T48, T49, T50 As Short

    Public Shared calPosition As Double
    ''' <summary>
    ''' Short holds at most 32767, which is enough for pixel sizes.
    ''' </summary>
    Dim h1, h2, w1, w3 As Short 'used to store screen and button sizes to control form resize
    Dim test As Double
    ''' <summary>
    ''' Shared fields have one copy for the whole process, so every form and worker reads and writes
    ''' the same position, bearing, track and wind values. A Double that has never been assigned
    ''' reads as 0, which is indistinguishable from a real zero bearing or altitude.
    ''' </summary>
    Public Shared windDir, _Dist, _Bearing, _BearingM, _Track, _TrackM, _turnVal, _Altitude, _Speed, _Lat, _Lon, _held, _MagVar, _latScale, _lonScale, _wgsLat, _wgsLon, _simAlt, _userMagVar As Double
    ''' <summary>
    ''' These strings start as Nothing. VB's = operator treats Nothing as equal to "", but calling a
    ''' member such as Length or Trim on one throws.
    ''' </summary>
    Public Shared _Wpt, _Turn, _wptMatch, _fName, lastSave, _magTrue, _windreaderMagTrue, _windColumnorder As String
    ''' <summary>
    ''' One shared copy, so every form and worker sees the same window size.
    ''' </summary>
    Public Shared winW, winH, fWindWrite As Integer
    ''' <summary>
    ''' VB checks integer overflow by default, so a counter that runs past Integer.MaxValue throws
    ''' instead of wrapping.
    ''' </summary>
    Public Shared timer1Count As Integer
    Public Shared lastOpen As System.Drawing.Rectangle
    ''' <summary>
    ''' All four are Boolean and start False.
    ''' </summary>
    Public Shared keypadOpen, AltSim, _Nav, flash As Boolean
    Private Shared f1Colour As Color
    Public Shared altAlarmLevel As Integer
    Public Shared user As String

    '5.8.17 waypointManager()
    Public _TRLat, _TRLon As Double
    ''' <summary>
    ''' The As clauses split this line: _WptName, _WptDesc and _WptZone are String, and _wptLat
    ''' through _WptNorthing are Double.
    ''' </summary>
    Public Shared _WptName, _WptDesc, _WptZone As String, _wptLat, _wptLon, _WptEasting, _WptNorthing As Double
    Public Shared _AltUnits, _SpeedUnits, _DTGUnits As String
    Public Shared _fW1, _fW2, _fW3 As Object
    ''' <summary>
    ''' Starts as TimeSpan.Zero until an ETE is calculated.
    ''' </summary>
    Public Shared _ete As TimeSpan
    Public Shared _Zone As String
    Public Shared _Easting As Double
    Public Shared _Northing As Double

    ' 5.8.18 Script to set variables for these
    Public Shared cHeldLineScale, cWptIDscale As Double, cWptIdPts, cRingPoints, cHeldColour, cTransitLW, cTransitLC, cfWindS, cfWindB, cfWindScroll, cfwindLast As Integer

    ' 5.8.27 
    Public Shared lat0 As Double
    Public Shared lon0 As Double
    Public Shared lat1 As Double
    Public Shared lat2 As Double
    Public Shared X0 As Double
    Public Shared Y0 As Double
    Public Shared K0 As Double

    Public Shared sAltitudeMode As String
    Public Shared sAltitude As Double

    ' from OTF
    Dim CompTime As Integer

    '5.9.7
    Public Shared _datapath As String
    Public Shared _datapath2 As String

    '5.10.27
    Public Shared _modifyMe As Object

    '5.10.29
    Private indexNo As Control

    '5.12.6
    Private slide As Boolean = False
    Private dragcursor As Cursor
    Private dragtype As Type

    '5.12.11
    Public Shared Elevation, _WptElev As Double

    '5.12.25
    Public Shared eFilename, eResolution As IntPtr
    ''' <summary>
    ''' Starts at 0 until extensions are counted.
    ''' </summary>
    Private extensionCount As Integer

    '5.13.3
    Public Shared vario As Integer
    Dim v1, v2, v3, v4, v5, v6 As Double
    Dim eRing As Object


    Dim data, last As String
    Public Shared winHandle As IntPtr

    'mefwork
    Private _container As CompositionContainer

    Public Shared logPath, logName As String
    Private logL As Integer
    ''' <summary>
    ''' StreamWriter buffers its output, so text written here can be lost unless it is flushed or
    ''' the writer is closed before the form goes away.
    ''' </summary>
    Private logFile As IO.StreamWriter
    ''' <summary>
    ''' These tables are Shared and reachable from the background workers. A DataTable only
    ''' tolerates concurrent reads, so writes from more than one thread need to be serialised.
    ''' </summary>
    Public Shared flightwindsData As DataTable
    Public Shared allData As DataTable
    Private fLog As fWinds.FlightreportDataTable

    'paths for use on different computers
    Public Shared appData, saveData, logData As String

    '6.4.5
    Public BV As Control
    ''' <summary>
    ''' cornerLat and cornerLon are String arrays and stay Nothing until allocated, so index or
    ''' Length access before that throws. dataLength and cornerCount are Integer.
    ''' </summary>
    Public Shared cornerLat(), cornerLon() As String, dataLength, cornerCount As Integer
    ''' <summary>
    ''' An unassigned Shared Integer is 0, so the grid system counts as GDA94 until something sets
    ''' it.
    ''' </summary>
    Public Shared _gridSystem As Integer '0=GDA94;1=WGS84
    ''' <summary>
    ''' Defaults to False until a map has been identified.
    ''' </summary>
    Public Shared mapKnown As Boolean
    Public Shared mapOtype, mapZone, mapNS, mapEW As String
    Public Shared mapEasting, mapNorthing, mapLat, mapLon, mapX, mapY As Double
    Public Shared mapID As String
    Public Shared OTL_days As Integer
    Public Shared FWalt, FWdir, FWspd As String
    Public Shared OT_user, OT_Reg As String
    Public Shared OTL_Id, OTL_Exp, OTL_Reg As String
    Public Shared _ArrowAMax, _ArrowAMin As Double

    'mefwork
    Private _extensions As IEnumerable(Of Lazy(Of IMethod, IMetaName))

    Public Shared OEfound, mode, ext2, VCdone, datumcheck As Boolean
    Public Shared mapdatum, mapName, ext2Status, OTL_Key, osk As String
    Public Shared hsh As New Hashtable
    Public Shared wr As New windreader.wRDataTable
    Public Shared wrs As New windreader.wRsDataTable

#End Region

    Private components As System.ComponentModel.IContainer

    Friend WithEvents T_DTG As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_BRG As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_TRN As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_ETE As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_SPD As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_VSI As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_WPT As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_HDG As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_HOLD As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_TRANSIT As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BackupLayout As System.Windows.Forms.Button
    Friend WithEvents T_Logger As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents logBtn As System.Windows.Forms.Button
    Friend WithEvents FlightReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents T_CPA As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents f13 As System.Windows.Forms.Label
    Friend WithEvents f13L As System.Windows.Forms.Label
    ''' <summary>
    ''' Same threading rule as BackgroundWorker1: any UI update belongs in the progress or completed
    ''' handlers, not in DoWork.
    ''' </summary>
    Friend WithEvents BWSendData As System.ComponentModel.BackgroundWorker
    Friend WithEvents T_light As System.Windows.Forms.Label
    Friend WithEvents ftpBW As System.ComponentModel.BackgroundWorker
    Friend WithEvents T_TRF As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button1 As Button
    Friend WithEvents CustPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cPicker As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CtrOnScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRings2 As ToolStripMenuItem

    ''' <summary>
    ''' Opens and closes the layout editing panel and the drop zone for hidden fields.
    ''' </summary>
    Public Sub customiseOpen()
        My.Settings.mainEdit = True
        CustPanel2.Visible = True
        removedFLP.Visible = True
    End Sub
    Public Sub customiseClose()
        My.Settings.mainEdit = False
        SlideCheck.Checked = False
        CustPanel2.Visible = False
        removedFLP.Visible = False
    End Sub
    ''' <summary>
    ''' Switch the host's moving-map position feed off and on, around bulk waypoint changes.
    ''' </summary>
    Public Shared Sub pauseMM()
        oziPositionFeedOFF()
    End Sub
    Public Shared Sub resumeMM()
        oziPositionFeedON()
    End Sub

    ''' <summary>
    ''' The instrument loop (Timer1, every 100 ms): timer1Count (Tasks2's follow timer counts on
    ''' it), the panel f1-f13 from the host's position feed, the altitude alarm and the flight
    ''' winds. The Maths functions called here also set the unit captions f3L, f4L, f5L, f9L
    ''' and f13L.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        timer1Count += 1
        flightwindsData = FWindsDS.fWindsT

        ' While AltSim (002) runs, its simulated altitude stands for the GPS altitude in ALT and AGL.
        Dim alt As Double = _Altitude
        If AltSim Then alt = _simAlt
        f1.Text = CStr(Maths.displayAltitude(alt))
        f2.Text = CStr(Math.Round(Maths.speedConv(_Speed), 1))
        f3.Text = Maths.Dtg(_Dist)
        f4.Text = CStr(Maths.precision(Maths.MagOrTrue(_Track)))
        f5.Text = CStr(Maths.precision(Maths.MagOrTrue(_Bearing)))
        ' TurnVal sets _turnVal, which eteCalc and CPA read, so it runs before them.
        f6.Text = Maths.Turn(_Track, _Bearing) & " " & CStr(Maths.precision(Maths.TurnVal(_Track, _Bearing)))
        f7.Text = _WptName
        ' eteCalc gives 99999 s when there is no time to go (no speed or distance, or turning away).
        _ete = Maths.eteCalc(_Dist)
        If _ete.TotalSeconds = 99999 Then
            f8.Text = "---"
        Else
            f8.Text = Maths.EteTime(_ete.TotalMinutes)
        End If
        f9.Text = Maths.dropAngleCalc(_Speed)
        oziGetElevation(_Lat, _Lon, Elevation, eFilename, eResolution)
        f10.Text = CStr(Maths.displayAltitude(Elevation))
        f11.Text = CStr(Maths.displayAgl(alt - Elevation))
        f12.Text = CStr(vario)
        f13.Text = Maths.CPAdist(Maths.CPA())
        ' With no waypoint being navigated to there is no distance, bearing or turn to show.
        If _WptName = "" Then f3.Text = "" : f5.Text = "" : f6.Text = ""

        ' Altitude alarm: level 1 past AltW1, level 2 past AltW2, none while AltWtype is "None".
        ' The warning window reads the level; it opens when the level rises from 0 and closes
        ' when the level falls back to 0.
        Dim level As Integer = 0
        If My.Settings.AltWtype <> "None" Then
            If Maths.displayAltitude(_Altitude) > My.Settings.AltW2 Then
                level = 2
            ElseIf Maths.displayAltitude(_Altitude) > My.Settings.AltW1 Then
                level = 1
            End If
        End If
        If level > 0 And altAlarmLevel = 0 Then warning.Show()
        If level = 0 And altAlarmLevel > 0 Then warning.Close()
        ' While the alarm is on, f1 flashes: every half second its own colour (f1Colour) and red
        ' take turns; it has its own colour again when the alarm ends. Its BackColor binding never
        ' writes back, so the red stays out of T_ALT_c.
        If level > 0 And altAlarmLevel = 0 Then f1Colour = f1.BackColor
        If level > 0 And timer1Count Mod 5 = 0 Then flash = Not flash
        If level > 0 Then f1.BackColor = If(flash, Color.Red, f1Colour)
        If level = 0 And altAlarmLevel > 0 Then f1.BackColor = f1Colour : flash = False
        altAlarmLevel = level

        ' Flight winds: the balloon drifts with the wind, so its track and speed on entering an
        ' altitude step (fwindSteps) are the wind there, in the units the Windreader reads them
        ' in (get_flightwinds). A later reading at the same step replaces the earlier one. Nothing
        ' is recorded before the host has given a position.
        If My.Settings.fwRecording And _Lat <> 0 Then
            Dim stepAlt As Double = Maths.snapTo(Maths.displayAltitude(_Altitude), My.Settings.fwindSteps, 0)
            If CStr(stepAlt) <> FWalt Then
                Dim dir As Double = Maths.MagOrTrue(_Track)
                If My.Settings.fWindTF Then dir = Maths.calcRecip(dir)
                dir = Maths.precision(dir)
                Dim spd As Double = Math.Round(Maths.speedConv(_Speed), 1)
                FWalt = CStr(stepAlt)
                FWdir = CStr(dir)
                FWspd = CStr(spd)
                Dim row As fWinds.fWindsTRow = FWindsDS.fWindsT.Rows.Cast(Of fWinds.fWindsTRow).FirstOrDefault(Function(r) r.Alt = stepAlt)
                If row Is Nothing Then row = CType(FWindsDS.fWindsT.Rows.Add(0, False, stepAlt), fWinds.fWindsTRow)
                row.Dir = dir
                row.Spd = spd
            End If
        End If
    End Sub

    ''' <summary>
    ''' Heading hold: btn01 holds the current heading and draws it ahead of the current position,
    ''' btn03 draws the held heading through the navigated waypoint, btn02 clears it. The line is
    ''' track T16 (heldScale km, heldColour). The heading is shown magnetic or true as the panel
    ''' is (magtrue) and drawn true.
    ''' </summary>
    Private Sub btn01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn01.Click
        _held = Maths.precision(Maths.MagOrTrue(_Track))
        heldTextbox.Text = CStr(_held)
        Maths.Calibration(_Lat, _Lon)
        Maths.lineCalcCurrent(T16, "Held heading", My.Settings.heldScale, heldTrue(), My.Settings.heldColour.ToArgb, 2)
    End Sub

    Private Sub btn02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn02.Click
        oziClearTrack(T16)
        oziRefreshMap()
        heldTextbox.Text = ""
    End Sub

    Private Sub btn03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn03.Click
        ' The form does not validate by itself (AutoValidate is off), so the typed heading is
        ' checked here.
        If Not heldValid() Then
            heldTextbox.Focus()
            Exit Sub
        End If
        ' lineCalc draws through _wgsLat/_wgsLon; WptLocation gives the waypoint in WGS 84.
        Maths.WptLocation()
        _wgsLat = _wptLat
        _wgsLon = _wptLon
        Maths.lineCalc(T16, "Held heading", My.Settings.heldScale, heldTrue(), My.Settings.heldColour.ToArgb, 2, False)
        oziRefreshMap()
    End Sub

    ' The held heading as the map takes it: true. TrueToMag undoes MagOrTrue's magnetic variation.
    Private Function heldTrue() As Double
        If My.Settings.magtrue = "Magnetic" Then Return Maths.TrueToMag(_held)
        Return _held
    End Function

    ' A held heading is a number from 0 to 360.
    Private Function heldValid() As Boolean
        Dim h As Double
        Return Double.TryParse(heldTextbox.Text, h) AndAlso h >= 0 AndAlso h <= 360
    End Function

    ''' <summary>
    ''' The heading box, also the keypad's target (eRing, with its text in last, as in Tasks2).
    ''' </summary>
    Private Sub heldTextbox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles heldTextbox.Enter
        heldTextbox.BackColor = Color.Honeydew
        last = heldTextbox.Text
        eRing = sender
    End Sub

    Private Sub heldTextbox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles heldTextbox.Leave
        heldTextbox.BackColor = Color.White
    End Sub

    Private Sub heldTextbox_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles heldTextbox.MouseClick
        last = heldTextbox.Text
        eRing = sender
    End Sub

    Private Sub heldTextbox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles heldTextbox.TextChanged
        eRing = sender
        last = heldTextbox.Text
        If heldValid() Then _held = CDbl(heldTextbox.Text)
    End Sub

    ' An empty box holds nothing and passes; anything else must be a heading.
    Private Sub heldTextbox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles heldTextbox.Validating
        e.Cancel = heldTextbox.Text <> "" AndAlso Not heldValid()
    End Sub

    ''' <summary>
    ''' Keypad for the heading box: btn04 opens and closes it, or starts the Windows on-screen
    ''' keyboard when the Keypad setting is not "Original" (as Tasks2 does); Label2 closes it.
    ''' </summary>
    Private Sub btn04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn04.Click
        If My.Settings.Keypad = "Original" Then
            keypadOpen = Not keypadOpen
            KeypadFLP.Visible = keypadOpen
        Else
            startOsk()
            heldTextbox.Select()
        End If
    End Sub

    ''' <summary>
    ''' Starts the Windows on-screen keyboard (Main.osk), for every keypad button whose Keypad
    ''' setting is not "Original".
    ''' </summary>
    Public Shared Sub startOsk()
        If Environment.Is64BitOperatingSystem Then
            Dim previousState As Long
            ' WOW64 file-system redirection is turned off only for the launch and restored
            ' straight after. If turning it off fails, no keyboard is started.
            If Wow64DisableWow64FsRedirection(previousState) Then
                System.Diagnostics.Process.Start(osk)
                Wow64EnableWow64FsRedirection(previousState)
            End If
        Else
            System.Diagnostics.Process.Start(osk)
        End If
    End Sub

    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        KeypadFLP.Visible = False
        keypadOpen = False
    End Sub

    Private Sub key_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles key0.MouseUp, key1.MouseUp, key2.MouseUp,
        key3.MouseUp, key4.MouseUp, key5.MouseUp, key6.MouseUp, key7.MouseUp, key8.MouseUp, key9.MouseUp, keyDec.MouseUp
        If Not TypeOf eRing Is TextBox Then eRing = heldTextbox
        Dim c As Char = sender.Text
        ' A second "." is ignored.
        If c = "."c AndAlso last IsNot Nothing AndAlso last.IndexOf(c) <> -1 Then Exit Sub
        Dim uscText As TextBox = CType(eRing, TextBox)
        data = last & c
        uscText.Text = data
        uscText.Focus()
        uscText.Select(uscText.Text.Length, 0)
        last = data
    End Sub

    Private Sub keyCA_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles keyCA.MouseUp
        If Not TypeOf eRing Is TextBox Then eRing = heldTextbox
        Dim uscText As TextBox = CType(eRing, TextBox)
        uscText.Text = ""
        last = Nothing
        data = Nothing
        uscText.Focus()
    End Sub

    ''' <summary>
    ''' Transit: btn05 draws the transit arc around the navigated waypoint (Maths.navTransit:
    ''' track T07, the "Transit" waypoint and transitLBL); btn06 clears them.
    ''' </summary>
    Private Sub btn05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn05.Click
        Maths.navTransit()
    End Sub

    Private Sub btn06_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn06.Click
        oziClearTrack(T07)
        oziDeleteWpByName("Transit")
        oziRefreshMap()
        transitLBL.Text = "TRANSIT point"
    End Sub

    ''' <summary>
    ''' Log Point: the time, position, grid and altitude go into the flight report (fLog) and as
    ''' a line into the log file, and onto the map as waypoint "Log n" when flightLogMarker is set.
    ''' </summary>
    Private Sub logBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles logBtn.Click
        fLog = FWindsDS.Flightreport
        Dim t As Date = Now
        ' The grid is read in the map's datum and grid system, as the map shows it.
        Maths.toMAP(_Lat, _Lon)
        Maths.LL2Grid(_gridSystem, Maths.llNew.lat, Maths.llNew.lon)
        Dim grid As String = (_Zone & " " & Maths.trimGrid(_Easting, 0) & " " & Maths.trimGrid(_Northing, 1)).Trim
        Dim alt As Double = Maths.displayAltitude(_Altitude)
        fLog.AddFlightreportRow(t, _Lat, _Lon, grid, alt, "")
        logFile.WriteLine(t.ToString("yyyy-MM-dd HH:mm:ss") & "," & Format(_Lat, "0.000000") & "," & Format(_Lon, "0.000000") & "," & grid & "," & CStr(alt))
        logFile.Flush()
        If My.Settings.flightLogMarker Then
            oziCreateWP("Log" & fLog.Count, -1, _Lat, _Lon, Maths.m2f(_Altitude), -1, -1, -1, -1, -1, -1, 0, t.ToString("HH:mm:ss"), -1, -1, -1)
            oziRefreshMap()
        End If
    End Sub

    Private Sub FlightReportToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlightReportToolStripMenuItem.Click
        fLog = FWindsDS.Flightreport
        FlightReport.ReportGrid.DataSource = fLog
        FlightReport.Show()
        FlightReport.Activate()
    End Sub

End Class
