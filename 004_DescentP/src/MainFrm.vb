' Predicts where a descent from the current position will end, using a table of winds by altitude,
' and draws that path on the map as a track. While OnOffBTN1 is checked, a timer reads the current
' altitude. drawScaled then starts a plot at _Lat/_Lon, and drawDesc walks the wind rows from high
' to low altitude, moving the point by each layer's drift and appending it to plotStr. The
' finished plot is written to a temporary .plt file, loaded into track T40 and styled by
' updateTrk, while rowAddBtn copies T40 into T41 as a kept line and a single map click drops a
' "Descent Start" waypoint. getData must bind and sort the grid before drawing, since dgvcount and
' the row order are shared by the drawing methods.
Option Explicit On

Imports System.IO
Imports System.Math
Imports System.Threading.Thread
Imports System.Reflection
Imports System.ComponentModel
Imports System.Globalization


Imports oziTarget
Imports oziTarget.OziDotNet
Imports oziTarget.Maths
Imports oziTarget.Main
Imports MathsExt
Imports OTGeo
Imports Microsoft.VisualBasic.Strings
Imports Microsoft.VisualBasic


Public Class MainFrm
    Public Structure pWpts
        Dim lat As Double
        Dim lon As Double
    End Structure

    Dim recording As Boolean
    Dim loading As Boolean = True
    Dim startTime As String
    Dim endTime As String
    Dim versionNo As String
    Dim count As Integer
    Dim maxAlt As Integer
    Dim minAlt As Integer
    ''' <summary>
    ''' Index of the last grid row (RowCount - 1), so the loops run To dgvcount inclusive; it is set
    ''' by getData and again on each timer tick.
    ''' </summary>
    Dim dgvcount As Integer
    Dim dgvlast As Integer
    Dim DGVallLast As Integer
    Dim DGVallCount As Integer
    Dim points As Integer
    Dim lastAlt As Double
    Dim sumTrk As Double
    Dim avTrk As Double
    Dim fw0 As Double
    Dim min As Double = 200
    Dim max As Double = 1600
    Dim cDatum As String = ""
    Dim cZone As String = ""
    Dim cEast As Double
    Dim cNorth As Double

    Dim Lat0 As Double
    Dim Lon0 As Double
    Dim Lat1 As Double
    Dim Lat2 As Double
    Dim K0 As Double
    Dim X0 As Double
    Dim Y0 As Double
    Dim lat As Double
    Dim lon As Double
    Dim easting As Double
    Dim northing As Double
    Dim wgsLat As Double
    Dim wgsLon As Double
    Dim lrLength As Double
    ''' <summary>
    ''' Current displayed altitude; drawDesc skips wind rows above it, so the prediction starts from
    ''' the layers still below the aircraft.
    ''' </summary>
    Dim cAlt As Double
    Dim tAlt As Double

    Dim utmZone As String
    Dim sName As String
    Dim northSouth As String
    Dim Elev As Double

    Dim efname As String
    Dim Res As String


    ''' <summary>
    ''' Output slot of projectPoint; drawDesc reads the new position from this field rather than
    ''' from the return value.
    ''' </summary>
    Public projected As pWpts
    ''' <summary>
    ''' Set after the first live tick, so Calibration2 runs only once per window.
    ''' </summary>
    Private calDone As Boolean = False
    ' The settings box the number pad types into: the last one entered, since the pad's keys
    ' take the focus.
    Private oskBox As TextBox


    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' English culture, so the CDbl conversions of grid cells and the number-to-text
        ' conversions use a dot decimal whatever the machine setting.
        CurrentThread.CurrentCulture = New CultureInfo("En", True)

        TopMost = True
        Location = My.Settings.LP_Locn

        ' The shared hsh table records that this window is open; Form_Closing removes the key.
        If Not hsh.ContainsKey("DescentP") Then
            hsh.Add("DescentP", "Open")
        End If

        descentLBL.Text = My.Settings.vSpd.ToString & " Ft/min"
        taColour.Text = My.Settings.trackWidth.ToString

        getData()
        loading = False


        Dim vers = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()
        Text = "Descent v" & vers.Substring(0, vers.Length - 2)
        versionNo = "Version " & vers.Substring(0, vers.Length - 2)
        Notes.Text = versionNo
        ' Runs last, so the subscription check can override the Notes text set just above.
        checkPP()

    End Sub
    Private Sub Form_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        hsh.Remove("DescentP")
        My.Settings.LP_Locn = Location
        My.Settings.Save()
    End Sub
    Private Sub MainFrm_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LocationChanged
        ' Saved on every move as well as on closing.
        My.Settings.LP_Locn = Me.Location
        My.Settings.Save()
    End Sub
    Private Sub getData()

        ' Keeps NumericUpDown1_ValueChanged from restarting the timer while the grid is rebound.
        loading = True

        ' Binding and sorting sit in separate Try blocks, so a sort or column error does not undo
        ' the binding; a failed bind leaves dgvcount unchanged, and both blocks drop errors
        ' silently.
        Try
            DGV1.DataSource = flightwindsData

            DGV1.Refresh()
            dgvcount = DGV1.RowCount - 1
        Catch ex As Exception
        End Try
        Try

            ' Descending altitude is the order drawDesc walks, and it makes the last row the
            ' lowest altitude, which the timer reads as tAlt.
            DGV1.Sort(DGV1.Columns("Alt"), ListSortDirection.Descending)
            DGV1.Columns("Colour").Visible = False
            DGV1.Columns("Count").Visible = False
            DGV1.Columns("Sel").Visible = False

        Catch ex As Exception
        End Try
        loading = False
    End Sub

    Private Sub OnOffBTN2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OnOffBTN2.CheckedChanged
        getData()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Button1.Click, Button2.Click, Button3.Click
        ' sender.text is late bound: the caption is taken as a number and rounded down to a
        ' multiple of 50, e.g. "1234" gives 1234 - 34 = 1200.
        Dim b As Object = sender.text
        b = b - (b Mod 50)
        ' Setting the value raises vSpd_ValueChanged, which rounds again without change and saves.
        vSpd.Value = CDec(b)

        My.Settings.vSpd = CDec(b)

        descentLBL.Text = vSpd.Value.ToString & " Ft/min"
        My.Settings.Save()
    End Sub


    Private Sub makeWPTbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles makeWPTbtn.Click

        ' newWPTCallback switches map clicks off again, so one click gives one waypoint.
        MSCCallBackPtr = AddressOf Me.newWPTCallback
        oziMapSingleClickON(MSCCallBackPtr)
    End Sub
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        If File.Exists(Application.StartupPath.ToString & "\Extensions\Descent Readme.txt") Then
            System.Diagnostics.Process.Start("notepad.exe", Application.StartupPath.ToString & "\Extensions\Descent Readme.txt")
        Else
            MsgBox("Sorry, the Descent Readme.txt file is not available", MsgBoxStyle.MsgBoxSetForeground)
        End If
    End Sub
    Public Sub newWPTCallback(ByVal thisOType As String, ByVal thisX As Integer, ByVal thisY As Integer, ByVal thisLat1 As Double, ByVal thisLon1 As Double, ByRef thisUTMZone As String, ByVal thisEasting As Double, ByVal thisNorthing As Double)

        ' The click data shared with other code is written under MSCDataLock.
        SyncLock MSCDataLock
            LastOType = thisOType
            utmZone = thisUTMZone
            LastX = thisX
            LastY = thisY

            lat = thisLat1
            lon = thisLon1
            easting = thisEasting
            northing = thisNorthing
        End SyncLock

        oziObjectClickOFF()
        oziMapSingleClickOFF()

        If LastLat1 > 0 Then
            northSouth = "N"
        Else
            northSouth = "S"
        End If
        ' Calibration runs on the clicked values first, then WGS converts lat/lon, and the
        ' waypoint is placed at the converted position.
        Calibration(lat, lon, utmZone, easting, northing)

        WGS(lat, lon)

        ' WGS leaves its result in oziTarget's Maths.llNew, not in the MathsExt field of that name.
        wgsLat = Maths.llNew.lat
        wgsLon = Maths.llNew.lon

        ' Any earlier waypoint of this name is removed first, so at most one "Descent Start"
        ' remains.
        clearWpts()
        oziCreateWP("Descent Start", -1, wgsLat, wgsLon, Elev, -1, -1, -1, -1, -1, -1, 0, "Made by oziTarget", -1, -1, -1)
        oziRefreshMap()
    End Sub
    Private Sub clearWpts()
        ' Loops until the name lookup returns 0, so every duplicate is deleted, not just the
        ' first.
        While oziGetWpNumberFromName("Descent Start") <> 0
            oziDeleteWpByName("Descent Start")
        End While
    End Sub
    Private Function projectPoint(ByVal lat_A As Double, ByVal lon_A As Double, ByVal dist As Double, ByVal bearing As Double)
        ' distance in m
        ' brng in deg
        Dim latChg As Double = ((dist / 1000) * _latScale)
        ' dist in metres is divided by 1000 and scaled by _latScale and _lonScale; Cos and Sin
        ' split the move, so bearing 0 changes only latitude and bearing 90 only longitude.
        Dim lonChg As Double = ((dist / 1000) * _lonScale)
        bearing = degtorad(bearing)
        ' Offsets are subtracted, so a negative dist moves the point the other way from a positive
        ' one; drawDesc's distances are negative when descending.
        projected.lat = lat_A - (Cos(bearing) * (latChg))
        projected.lon = lon_A - (Sin(bearing) * lonChg)

        Return projected
    End Function
    Private Sub drawScaled()
        Dim lati As Double = _Lat
        Dim loni As Double = _Lon


        ' The plot begins here at the current position, and each drawDesc below appends one more
        ' line that again starts from _Lat/_Lon.
        prepPlot("Descent Prediction", trackWidth.Value, ColourToRGB(My.Settings.Colour.ToArgb), 0)
        writePlot(lati, loni, 1, -777)

        ' The main line ends in a circle passed 25; the optional minimum and maximum vertical
        ' speed lines end in smaller ones passed 10.
        drawDesc(My.Settings.vSpd, 25)
        If minVspdOn.Checked Then
            drawDesc(My.Settings.minVspd, 10)
        End If
        If maxVspdON.Checked Then
            drawDesc(My.Settings.maxVspd, 10)
        End If

        Dim sw As StreamWriter
        ' plotStr is written to a file because the track is loaded from one; the file is deleted
        ' once T40 holds it.
        sw = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "/tempLine.plt", False)

        sw.WriteLine(plotStr)
        sw.Close()


        oziLoadTrackFile(T40, Application.StartupPath & "/tempLine.plt")

        File.Delete(Application.StartupPath & "/tempLine.plt")

        oziShowTrack(T40)
        ' Re-applies the stored colour and width to T40 after loading.
        updateTrk()

    End Sub
    Private Sub drawDesc(ByVal vSpeed As Double, ByVal mRad As Integer)
        ' create line based on alt, dir & spd configured in file to create descent prediction

        Dim td As Double = 0
        Dim ts As Double
        Dim vx As Double = 0
        Dim vy As Double = 0
        Dim dist As Double

        Dim lati As Double
        Dim loni As Double

        Dim first As Boolean = True

        ' Thins the marked points: dgvcount 40 with points 10 gives i = 4, so rows 0, 4, 8 and so
        ' on get an extra point. When points is at least dgvcount, i is 1.
        Dim i As Integer = Math.Ceiling(dgvcount / CDbl(My.Settings.points))
        ' Re-sorted so rows are walked from highest to lowest altitude, whatever order the grid
        ' was left in.
        DGV1.Sort(DGV1.Columns("Alt"), ListSortDirection.Descending)

        lati = _Lat
        loni = _Lon

        For ind As Integer = 0 To dgvcount
            Dim fAlt As Double = CDbl(DGV1.Rows(ind).Cells("Alt").Value)
            ' Only layers below the current altitude add drift.
            If fAlt > cAlt Then Continue For

            Dim fDir As Double = CDbl(DGV1.Rows(ind).Cells("Dir").Value)
            Dim fSpd As Double = CDbl(DGV1.Rows(ind).Cells("Spd").Value)

            fDir = calcRecip(fDir)
            Dim fSpdinMS As Double = kph2ms(fSpd)

            ' The first kept row has no layer above it, so ts stays 0 and its point is the start
            ' position; later rows divide the altitude step to the previous row by the descent
            ' rate.
            If Not td = 0 Then
                ' Because rows go downward, fAlt - td is negative, so ts and dist are negative;
                ' halving vSpeed doubles the time spent in each layer and so the drift.
                ts = f2m(fAlt - td) / fpm2ms(vSpeed)
            End If

            dist = fSpdinMS * ts

            projectPoint(lati, loni, dist, fDir)

            ' Marked rows are written twice, here and below; the first marked row carries flag 1,
            ' like the start point.
            If ind Mod i = 0 Then
                If first = True Then
                    writePlot(projected.lat, projected.lon, 1, fAlt)
                    first = False
                Else
                    writePlot(projected.lat, projected.lon, 0, fAlt)
                End If
            End If


            writePlot(projected.lat, projected.lon, 0, fAlt)
            ' Each layer starts where the last one ended, so the drift builds up down the column.
            lati = projected.lat
            loni = projected.lon


            vx = vx + vectorCalcX(fDir, dist)
            vy = vy + vectorCalcY(fDir, dist)
            ' td stays 0 until the first kept row, which is what the zero test above relies on.
            td = fAlt
        Next
        If mRad > 0 Then
            ' drawCircle receives mRad divided by 1000, so 25 is passed as 0.025. It is oziTarget's
            ' and appends to Maths.plotStr, so its points are carried over into this plot.
            Maths.plotStr = ""
            drawCircle(30, lati, loni, mRad / 1000)
            plotStr = plotStr & Maths.plotStr
        End If
    End Sub
    Private Sub drawClimb(vSpeed As Double, mRad As Integer)
        ' create line based on alt, dir & spd configured in file to create descent prediction

        Dim td As Double = 0
        Dim ts As Double
        Dim vx As Double = 0
        Dim vy As Double = 0
        Dim dist As Double

        Dim lati As Double
        Dim loni As Double

        Dim first As Boolean = True

        Dim i As Integer = Math.Ceiling(dgvcount / CDbl(My.Settings.points))
        DGV1.Sort(DGV1.Columns("Alt"), ListSortDirection.Ascending)

        lati = _Lat
        loni = _Lon

        For ind As Integer = 0 To dgvcount
            Dim fAlt As Double = CDbl(DGV1.Rows(ind).Cells("Alt").Value)

            Dim fDir As Double = CDbl(DGV1.Rows(ind).Cells("Dir").Value)
            Dim fSpd As Double = CDbl(DGV1.Rows(ind).Cells("Spd").Value)

            fDir = calcRecip(fDir)
            Dim fSpdinMS As Double = kph2ms(fSpd)

            If Not td = 0 Then
                ts = f2m(fAlt - td) / fpm2ms(vSpeed)
            End If

            dist = fSpdinMS * ts

            projectPoint(lati, loni, dist, fDir)

            If ind Mod i = 0 Then
                If first = True Then
                    writePlot(projected.lat, projected.lon, 1, fAlt)
                    first = False
                Else
                    writePlot(projected.lat, projected.lon, 0, fAlt)
                End If
            End If


            writePlot(projected.lat, projected.lon, 0, fAlt)
            lati = projected.lat
            loni = projected.lon


            vx = vx + vectorCalcX(fDir, dist)
            vy = vy + vectorCalcY(fDir, dist)
            td = fAlt
        Next
        If mRad > 0 Then
            drawCircle(30, lati, loni, mRad / 1000)
        End If
    End Sub
    ''' <summary>
    ''' For every quadrant the result equals Sin(d) * dt, e.g. d = 135 and dt = 100 give Sin(45°) *
    ''' 100 ≈ 70.7, while d = 315 gives about -70.7.
    ''' </summary>
    Private Function vectorCalcX(d As Double, dt As Double) As Double
        ' 0-360 degree inputs ONLY
        ' dt - distance travelled
        Dim x As Double
        Select Case True
            Case d <= 90
                x = Sin(degtorad(d)) * dt
            Case (d > 90 And d <= 180)
                x = Sin(degtorad(180 - d)) * dt
            Case (d > 180 And d <= 270)
                x = Sin(degtorad(d - 180)) * dt * -1
            Case Else
                x = Sin(degtorad(360 - d)) * dt * -1
        End Select
        Return x
    End Function
    ''' <summary>
    ''' Likewise equals Cos(d) * dt: d = 135 and dt = 100 give -Cos(45°) * 100 ≈ -70.7.
    ''' </summary>
    Private Function vectorCalcY(d As Double, dt As Double) As Double
        ' 0-360 degree inputs ONLY
        ' dt - distance travelled
        Dim y As Double
        Select Case True
            Case d <= 90
                y = Cos(degtorad(d)) * dt
            Case (d > 90 And d <= 180)
                y = Cos(degtorad(180 - d)) * dt * -1
            Case (d > 180 And d <= 270)
                y = Cos(degtorad(d - 180)) * dt * -1
            Case Else
                y = Cos(degtorad(360 - d)) * dt
        End Select
        Return y
    End Function
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Needs dgvcount of at least 2, that is three or more wind rows.
        If dgvcount >= 2 Then
            drawScaled()
        End If
    End Sub
    Private Sub taColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles taColour.Click

        Dim colourDialog1 As New ColorDialog()

        colourDialog1.Color = taColour.BackColor
        If colourDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            taColour.BackColor = colourDialog1.Color
        End If

        ' Runs even when the dialog is cancelled, re-applying the stored colour and width to T40.
        updateTrk()
    End Sub
    Private Sub saColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saColour.Click

        Dim colourDialog1 As New ColorDialog()

        colourDialog1.Color = saColour.BackColor
        If colourDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' BackColor is bound to My.Settings.saColour, which rowAddBtn gives the saved line.
            saColour.BackColor = colourDialog1.Color
        End If
    End Sub


    Private Sub timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Nothing is drawn while the switch is off, even if the timer is running.
        If OEfound AndAlso OnOffBTN1.Checked Then
            If calDone = False Then
                Calibration2()
                calDone = True
            End If
            ' Recounted each tick, so rows added or removed since getData are included.
            dgvcount = DGV1.RowCount - 1
            If dgvcount >= 2 Then
                cAlt = displayAltitude(_Altitude)
                ' With the grid sorted by descending altitude, the last row holds the lowest wind
                ' altitude.
                tAlt = CDbl(DGV1.Rows(dgvcount).Cells("Alt").Value)
                cAltTB.Text = cAlt.ToString
                tAltTB.Text = tAlt.ToString
                drawScaled()
            End If

        End If

    End Sub
    Private Sub ShowWindsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowWindsToolStripMenuItem.Click
        If ShowWindsToolStripMenuItem.Checked = True Then
            DGV1.Visible = True
        Else
            DGV1.Visible = False
        End If

    End Sub

    Private Sub rowAddBtn_Click(sender As Object, e As EventArgs) Handles rowAddBtn.Click
        ' T40 is copied into T41 through a file, giving a line that stays on the map while T40 is
        ' redrawn each tick, with its own width and colour from settings.
        oziSaveTrackFile(T40, Application.StartupPath & "/tempLine2.plt")

        oziLoadTrackFile(T41, Application.StartupPath & "/tempLine2.plt")

        oziSetTrackWidth(T41, My.Settings.saTrackWidth)
        oziSetTrackColor(T41, ColourToRGB(My.Settings.saColour.ToArgb))
        oziShowTrack(T41)
        oziRefreshMap()

        File.Delete(Application.StartupPath & "/tempLine2.plt")
    End Sub

    Private Sub rowDeleteBtn_Click(sender As Object, e As EventArgs) Handles rowDeleteBtn.Click
        ' Clears only the kept line; the live prediction in T40 is untouched.
        oziClearTrack(T41)
    End Sub

    Private Sub settingsBtn_Click(sender As Object, e As EventArgs) Handles settingsBtn.Click
        If TLP2.Visible Then
            TLP2.Visible = False
            ' Hiding the settings also hides the number pad; showing them does not, since the pad
            ' appears when a box is entered.
            Nosk.Visible = False

        Else
            TLP2.Visible = True
        End If
    End Sub

    Private Sub PS1_Enter(sender As Object, e As EventArgs) Handles PS1.Enter, PS2.Enter, PS3.Enter, pointsTxt.Enter
        ' The number pad opens beside the settings for the box entered.
        oskBox = sender
        Nosk.Visible = True
    End Sub

    Private Sub Osk1_Click(sender As Object, e As EventArgs) Handles Osk1.Click, Osk2.Click, Osk3.Click, Osk4.Click, Osk5.Click, Osk6.Click, Osk7.Click, Osk8.Click, Osk9.Click, Osk0.Click
        ' The key's text is its digit. The box is bound to its setting, so the setting follows.
        oskBox.Text = oskBox.Text & sender.Text
    End Sub

    Private Sub OskClear_Click(sender As Object, e As EventArgs) Handles OskClear.Click
        oskBox.Text = ""
    End Sub

    Private Sub OskBack_Click(sender As Object, e As EventArgs) Handles OskBack.Click
        ' Guards Substring against an empty box.
        If oskBox.Text.Length > 0 Then
            oskBox.Text = oskBox.Text.Substring(0, oskBox.Text.Length - 1)
        End If
    End Sub

    Private Sub updateTrk()
        If OEfound Then

            ' Styles only T40, and only when OEfound is set; the map refresh makes the change show
            ' at once.
            OziDotNet.oziSetTrackColor(T40, ColourToRGB(My.Settings.Colour.ToArgb))
            OziDotNet.oziSetTrackWidth(T40, My.Settings.trackWidth)
            OziDotNet.oziRefreshMap()

        End If
    End Sub
    Private Sub trackWidth_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackWidth.Scroll
        ' taColour's caption shows the width number.
        taColour.Text = trackWidth.Value
        updateTrk()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        If loading = False Then
            ' Stop and Start restart the countdown with the new interval in seconds, e.g. 5 gives
            ' 5000 ms. The timer starts even if OnOffBTN1 is off, but its tick then does nothing.
            Timer1.Stop()
            Timer1.Interval = Convert.ToInt32(NumericUpDown1.Value) * 1000
            Timer1.Start()
        End If
    End Sub

    Private Sub OnOffBTN1_CheckedChanged(sender As Object, e As EventArgs) Handles OnOffBTN1.CheckedChanged
        If OnOffBTN1.Checked Then
            ' updateRate is in seconds, like NumericUpDown1.
            Timer1.Interval = Convert.ToInt32(My.Settings.updateRate) * 1000
            Timer1.Start()
        Else
            Timer1.Stop()
            ' Turning the switch off removes the live prediction from the map.
            oziClearTrack(T40)
        End If

    End Sub

    Private Sub vSpd_ValueChanged(sender As Object, e As EventArgs) Handles vSpd.ValueChanged
        ' Late bound like Button3_Click, so 775 becomes 750. Setting the rounded value raises this
        ' handler once more, where Mod 50 is 0 and the value stays the same, so it stops there.
        ' Unlike Button3_Click, it does not write My.Settings.vSpd.
        Dim b As Object = sender.value
        b = b - (b Mod 50)
        vSpd.Value = CDec(b)

        descentLBL.Text = vSpd.Value.ToString & " Ft/min"
        My.Settings.Save()
    End Sub
    Private Sub checkOTPP()
        Try
            If Not File.Exists(Application.StartupPath.ToString & "\Extensions\OTPP.dll") Then
                TLP1.Visible = False
                TLP2.Visible = False
                Notes.Visible = True
                Notes.Text = "Approved use list missing"
            Else
                checkRego()
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub checkPP()
        ' check if pro pack
        If ext2 Then
            TLP1.Visible = True

            OnOffBTN1.Enabled = True
            rowAddBtn.Enabled = True
            rowDeleteBtn.Enabled = True
            settingsBtn.Enabled = True
            Notes.Visible = False
            Notes.Text = versionNo

        Else

            TLP1.Visible = False

            OnOffBTN1.Enabled = False
            rowAddBtn.Enabled = False
            rowDeleteBtn.Enabled = False
            settingsBtn.Enabled = False
            Notes.Visible = True
            Notes.Text = "Pro Pack subscription required"

        End If

    End Sub


End Class
