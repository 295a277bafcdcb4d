Option Compare Text

Imports System.Globalization


Partial Public Class Winds
    Inherits System.Windows.Forms.Form

    Public WithEvents windsDGV As System.Windows.Forms.DataGridView

    ' this is for the oziExplorer calibration

    ' track number and plot data of each drawn track



    Sub NewOBJWindPathCallback(ByRef thisOType As String, ByVal thisLat As Double, ByVal thisLon As Double, ByRef thisUTMZone As String, ByVal thiseasting As Double, ByVal thisnorthing As Double, ByRef thissName As String)
        ' Only the copying of the callback values is held under the lock; the conversion and
        ' drawing run after it is released.
        SyncLock MOCDataLock
            LastOType = thisOType
            utmZone = thisUTMZone
            LastsName3 = thissName
            lat = thisLat
            lon = thisLon
            easting = thiseasting
            northing = thisnorthing
        End SyncLock


        oziObjectClickOFF()
        oziMapSingleClickOFF()

        ' A latitude of exactly 0 is marked S.
        If lat > 0 Then
            northSouth = "N"
        Else
            northSouth = "S"
        End If

        ' Convert to WGS84
        WGS(lat, lon)
        wgsLat = llNew.lat
        wgsLon = llNew.lon

        Calibration(wgsLat, wgsLon)

        ClearWpts()

        oziRefreshMap()
        Drawnow()

    End Sub

    Sub NewWPTWindPathCallback(ByVal thisOType As String, ByVal thisX As Integer, ByVal thisY As Integer, ByVal thisLat1 As Double, ByVal thisLon1 As Double, ByRef thisUTMZone As String, ByVal thisEasting As Double, ByVal thisNorthing As Double)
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

        If lat > 0 Then
            northSouth = "N"
        Else
            northSouth = "S"
        End If

        ' Convert to WGS84
        WGS(lat, lon)
        wgsLat = llNew.lat
        wgsLon = llNew.lon

        Calibration(wgsLat, wgsLon)

        ' Clearing runs before the new start waypoint is created, so the new one is never deleted
        ' along with the old ones.
        ClearWpts()

        oziCreateWP("WindPstart", -1, wgsLat, wgsLon, -777, -1, -1, -1, -1, -1, -1, 0, "Made by oziTarget", -1, -1, -1)

        oziRefreshMap()
        Drawnow()

    End Sub


    '#####################################################################################################

    ' start drawing routine
    Private Sub Drawnow()

        If Main.OEfound = False Then
            Return
        End If

        'Autocalibrate Map
        If calDone = False Then
            ' calDone is only ever set True in this file, so the map calibration runs once per
            ' form instance.
            Calibration3()
            calDone = True
        End If

        ' if Add Drawing is unchecked, we want to remove any prev. traces
        If WindP_Add.Checked = False Then
            ' Cleanup clears every track from Trk2 to Trk2+22, so one hit is enough and the later
            ' checks then find nothing.
            If drawing.ContainsKey(Trk2) = True Then Cleanup()
            If drawing.ContainsKey(Trk2 + 2) = True Then Cleanup()
            If drawing.ContainsKey(Trk2 + 12) = True Then Cleanup()
        End If

        ' The grid has no new-row line, so every grid row is a reading; fewer than two draws
        ' nothing, as a layer depth needs two altitudes.
        dgvCount = windsDGV.RowCount
        ' leave if there is no data to draw ?
        If dgvCount < 2 Then Return

        ' otherwise, draw 

        If My.Settings.WindP_selection = 1 Then
            ' Selections 1 and 2 both draw in several colours and differ only in breakCnt, while
            ' any other value draws one colour.
            DrawMultiColour()
            Return
        End If

        If My.Settings.WindP_selection = 2 Then
            DrawMultiColour()
            Return
        End If

        DrawOneColour()
    End Sub

    ' start drawing routine
    Private Sub DrawOneColour()
        Dim windDir As Double
        Dim windSpd As Double
        Dim layerDepth As Double
        Dim layerAlt As Double
        Dim prevAlt As Double
        Dim layerSecs As Double
        Dim drift As Double
        Dim secondAlt As Double
        Dim lowestAlt As Double
        Dim pathLat As Double
        Dim pathLon As Double
        Dim X As Double
        Dim Y As Double

        ' set up the plotting bits
        If WindP_Add.Checked Then
            If drawing.ContainsKey(Trk2) = True Then
                plotStr = drawing.Item(Trk2)
            Else
                ' With Add checked and an earlier Trk2 path stored, drawing continues that plot
                ' text instead of starting anew.
                PrepPlot("Wind path", My.Settings.WindP_TrkW, ColourToRGB(My.Settings.WindP_TrkC.ToArgb))
            End If
        Else
            PrepPlot("Wind path", My.Settings.WindP_TrkW, ColourToRGB(My.Settings.WindP_TrkC.ToArgb))
        End If

        ' copy the winds table
        Dim dt As New DataTable

        ' The work is done on a copy, so the deletions and unit conversions below never change
        ' Main.wr.
        dt = Main.wr.Copy

        ' create a DataView and DataRowView object to loop through the records
        Dim dv As New DataView(dt)
        Dim numPts As Integer = CInt(Math.Ceiling(dv.Count / 100))
        Dim drv As DataRowView

        ' first up, to avoid errors, delete any rows in the DataView that have blank alt, dir or speed fields
        For Each drv In dv
            ' Rows missing any of Alt, Dir or Spd are deleted before the conversions below read
            ' them.
            If String.IsNullOrEmpty(drv("Alt").ToString()) Then 'Alt
                drv.Delete()
            Else
                If String.IsNullOrEmpty(drv("Dir").ToString()) Then 'Dir
                    drv.Delete()
                Else
                    If String.IsNullOrEmpty(drv("Spd").ToString()) Then 'Speed
                        drv.Delete()
                    End If
                End If
            End If
        Next


        ' convert speeds to m/s
        If My.Settings.WindsSpd = "Km/h" Then
            For Each drv In dv
                drv("Spd") = kph2ms(drv("Spd"))
            Next
        End If


        If My.Settings.WindsSpd = "Kts" Then
            For Each drv In dv
                drv("Spd") = kts2ms(drv("Spd"))
            Next
        End If

        'convert altitudes to m
        If My.Settings.WindsAlt = "Feet" Then
            For Each drv In dv
                drv("Alt") = f2m(drv("Alt"))
            Next

        End If

        ' convert to direction from
        If My.Settings.WindsTF = "From" Then
            For Each drv In dv
                drv("Dir") = calcRecip(drv("Dir"))
            Next

        End If

        ' re-sort on alt just to be sure
        dv.Sort = "Alt ASC"


        pathLat = wgsLat
        pathLon = wgsLon

        ' prep the plotting sting
        WindP_writePlot(pathLat, pathLon, 1, -777)

        ' get the first two altitudes

        Dim q As Short = 0
        ' This runs after the sort, so lowestAlt gets the lowest altitude and secondAlt the
        ' next one.
        For Each drv In dv
            If q = 0 Then
                lowestAlt = drv("Alt") ' get altitude
            End If
            If q = 1 Then
                secondAlt = drv("Alt") ' get altitude
                Exit For
            End If

            q = q + 1

        Next

        q = 0  ' reset

        ' loop round the data and plot the winds path
        For Each drv In dv
            layerAlt = drv("Alt") ' get altitude

            windDir = drv("Dir") ' get direction

            windSpd = drv("Spd") ' get windspeed

            ' alt difference
            If q = 0 Then
                ' The lowest row has no previous altitude, so its depth is taken as the gap to the
                ' second row.
                layerDepth = secondAlt - lowestAlt
            Else
                layerDepth = layerAlt - prevAlt
            End If

            ' layerDepth is in metres, and dividing it by the converted vertical speed
            ' gives the seconds spent in that layer. Multiplied by the wind speed in m/s below,
            ' this gives the drift in metres. For example, 300 m at 2 m/s takes 150 s, and a 10
            ' m/s wind then gives 1500 m.
            layerSecs = layerDepth / fpm2ms(CDbl(My.Settings.WindP_Vspd))

            ' new winds method
            drift = windSpd * layerSecs
            ProjectPoint(pathLat, pathLon, drift, windDir)

            ' plot the point
            WindP_writePlot(projected.lat, projected.lon, 0, layerAlt)

            pathLat = projected.lat
            pathLon = projected.lon

            ' the new vector
            X = X + VectorCalcX(windDir, drift)
            Y = Y + VectorCalcY(windDir, drift)

            ' keep this altitude for the next step
            prevAlt = layerAlt

            q = q + 1

        Next


        ' close the file and draw on map
        '----------------------------------------------------

        Dim file As System.IO.StreamWriter
        ' The file is overwritten and loaded straight away, because the same windPath.plt is
        ' reused for every track this form draws.
        file = My.Computer.FileSystem.OpenTextFileWriter(Main.appData & "windPath.plt", False)
        file.WriteLine(plotStr)
        file.Close()
        oziLoadTrackFile(Trk2, Main.appData & "windPath.plt")

        ' add to dictionary
        Try
            ' The full plot text for Trk2 is kept so that a later draw with Add checked can append
            ' to it and Cleanup can find the track.
            If drawing.ContainsKey(Trk2) Then
                drawing.Remove(Trk2)
                drawing.Add(Trk2, plotStr)
            Else
                drawing.Add(Trk2, plotStr)
            End If
        Catch ex As Exception
        End Try

        ' display
        oziShowTrack(Trk2)

        ' draw it
        UpdateTrk()

    End Sub

    ' start drawing routine
    Private Sub DrawMultiColour()
        Dim windDir As Double
        Dim windSpd As Double
        Dim layerDepth As Double
        Dim layerAlt As Double
        Dim prevAlt As Double
        Dim layerSecs As Double
        Dim drift As Double
        Dim secondAlt As Double
        Dim lowestAlt As Double
        Dim pathLat As Double
        Dim pathLon As Double
        Dim nextLat As Double
        Dim nextLon As Double
        Dim Clr As Integer
        Dim linesCnt As Short
        Dim fileCnt As Short

        linesCnt = 0
        fileCnt = 0

        ' copy the winds table
        Dim dt As New DataTable
        ' These are the same copy, filter and convert steps as in DrawOneColour, and they must
        ' stay in step with them.
        dt = Main.wr.Copy

        ' create a DataView and DataRowView object to loop through the records
        Dim dv As New DataView(dt)
        Dim numPts As Integer = CInt(Math.Ceiling(dv.Count / 100))
        Dim drv As DataRowView

        ' first up, to avoid errors, delete any rows in the DataView that have blank alt, dir or speed fields
        For Each drv In dv
            If String.IsNullOrEmpty(drv("Alt").ToString()) Then 'Alt
                drv.Delete()
            Else
                If String.IsNullOrEmpty(drv("Dir").ToString()) Then 'Dir
                    drv.Delete()
                Else
                    If String.IsNullOrEmpty(drv("Spd").ToString()) Then 'Speed
                        drv.Delete()
                    End If
                End If
            End If
        Next


        ' convert speeds to m/s
        If My.Settings.WindsSpd = "Km/h" Then
            For Each drv In dv
                drv("Spd") = kph2ms(drv("Spd"))
            Next
        End If


        If My.Settings.WindsSpd = "Kts" Then
            For Each drv In dv
                drv("Spd") = kts2ms(drv("Spd"))
            Next
        End If

        'convert altitudes to m
        If My.Settings.WindsAlt = "Feet" Then
            For Each drv In dv
                drv("Alt") = f2m(drv("Alt"))
            Next

        End If

        ' convert to direction from
        If My.Settings.WindsTF = "From" Then
            For Each drv In dv
                drv("Dir") = calcRecip(drv("Dir"))
            Next

        End If

        ' re-sort on alt just to be sure
        dv.Sort = "Alt ASC"


        pathLat = wgsLat
        pathLon = wgsLon


        ' get the first two altitudes

        For Each drv In dv
            If fileCnt = 0 Then
                lowestAlt = drv("Alt") ' get altitude
            End If
            If fileCnt = 1 Then
                secondAlt = drv("Alt") ' get altitude
                Exit For
            End If

            fileCnt = fileCnt + 1

        Next

        fileCnt = 0  ' reset

        ' loop round the data and plot the winds path
        For Each drv In dv
            layerAlt = drv("Alt") ' get altitude

            windDir = drv("Dir") ' get direction

            windSpd = drv("Spd") ' get windspeed

            ' colour
            Clr = drv("Colour") ' get colour

            ' alt difference
            If linesCnt = 0 Then
                layerDepth = secondAlt - lowestAlt
            Else
                layerDepth = layerAlt - prevAlt
            End If

            ' This is the same time-in-layer and drift calculation as the one-colour path, so Spd
            ' must already be in m/s and Alt in metres here.
            layerSecs = layerDepth / fpm2ms(CDbl(My.Settings.WindP_Vspd))

            ' new winds method
            drift = windSpd * layerSecs
            ProjectPoint(pathLat, pathLon, drift, windDir)

            nextLat = projected.lat
            nextLon = projected.lon


            ' set break to be every 10 lines
            Dim breakCnt As Short = 10
            If My.Settings.WindP_selection = 1 Then
                breakCnt = 10
            End If
            If My.Settings.WindP_selection = 2 Then
                breakCnt = 20
            End If
            ' breakNum is the number of rows per track file, not the number of files. With 25 rows
            ' and breakCnt 10 it is 3, so a new file starts on every third row and about nine
            ' files result. With breakCnt rows or fewer it is 1, and each row gets its own file.
            Dim breakNum As Short = Math.Ceiling(dv.Count / breakCnt)
            If breakNum = 1 Then
                ' only 1 track required

                If WindP_Add.Checked Then
                    ' Track numbers Trk2+1+fileCnt hold the multicolour files. With Add checked,
                    ' an earlier file's plot text is continued instead of a new one being started.
                    If drawing.ContainsKey(Trk2 + 1 + fileCnt) = True Then
                        plotStr = drawing.Item(Trk2 + 1 + fileCnt)
                    Else
                        ' set up the plotting bits
                        PrepPlot("Wind path", My.Settings.WindP_TrkW, ColourToRGB(Clr))
                    End If
                Else
                    ' set up the plotting bits
                    PrepPlot("Wind path", My.Settings.WindP_TrkW, ColourToRGB(Clr))
                End If

                ' prep the plotting sting
                WindP_writePlot(pathLat, pathLon, 1, layerAlt)

                ' Each segment runs from the previous end point to the new point, so the
                ' single-row files join end to end.
                WindP_writePlot(nextLat, nextLon, 0, layerAlt)

                ' close the file and draw on map
                CloseWPfile(fileCnt)

                ' new file !
                fileCnt = fileCnt + 1
            Else
                ' plot  it
                Dim r As Short = linesCnt Mod breakNum
                ' A row where linesCnt mod breakNum is 0 opens a file, a row where it is breakNum
                ' minus 1 or the last row closes it, and rows between only append.
                If r = 0 Then
                    ' first line of a .plt file, so need to start a new .plt file

                    If WindP_Add.Checked Then
                        If drawing.ContainsKey(Trk2 + 1 + fileCnt) = True Then
                            plotStr = drawing.Item(Trk2 + 1 + fileCnt)
                        Else
                            ' set up the plotting bits
                            PrepPlot("Wind path", My.Settings.WindP_TrkW, ColourToRGB(Clr))
                        End If
                    Else
                        ' set up the plotting bits
                        PrepPlot("Wind path", My.Settings.WindP_TrkW, ColourToRGB(Clr))
                    End If

                    ' prep the plotting sting
                    WindP_writePlot(pathLat, pathLon, 1, layerAlt)

                    WindP_writePlot(nextLat, nextLon, 0, layerAlt)
                    If linesCnt = dv.Count - 1 Then
                        ' close the file and draw on map
                        CloseWPfile(fileCnt)
                    End If
                Else
                    If r = breakNum - 1 OrElse linesCnt = dv.Count - 1 Then
                        WindP_writePlot(nextLat, nextLon, 0, layerAlt)
                        pathLat = nextLat
                        pathLon = nextLon
                        ' close the file and draw on map
                        CloseWPfile(fileCnt)

                        ' new file !
                        fileCnt = fileCnt + 1
                    Else
                        WindP_writePlot(nextLat, nextLon, 0, layerAlt)
                        pathLat = nextLat
                        pathLon = nextLon
                    End If
                End If
            End If

            linesCnt = linesCnt + 1

            ' reset pathLat, pathLon
            pathLat = nextLat
            pathLon = nextLon

            ' keep this altitude for the next step
            prevAlt = layerAlt
        Next

        oziRefreshMap()

    End Sub

    Private Sub Cleanup()
        If Main.OEfound = False Then Return

        ' Delete and then Close and Unload the track files
        Dim item As KeyValuePair(Of Integer, String)

        For Each item In drawing

        Next

        ' Trk2 to Trk2+22 are the track numbers this form uses: Trk2 for the one-colour path and
        ' Trk2+1 onward for the multicolour files.
        For n As Integer = 0 To 22
            If drawing.ContainsKey(Trk2 + n) = True Then
                oziClearTrack(Trk2 + n)
                drawing.Remove(Trk2 + n)
            End If
        Next

        If wgsLat = 0 Then ' cant remove a wpt unless we've got a lat !
            For n As Integer = 0 To 22
                oziClearTrack(Trk2 + n)
            Next
            Do While oziGetWpNumberFromName("WindPstart") <> 0
                oziDeleteWpByName("WindPstart")
            Loop
        End If

    End Sub
    Private Sub ClearWindPWpts()
        If Main.OEfound = False Then Return

        ' delete any earlier waypoints used before ****************
        If WindP_Add.Checked = False Then
            Do While oziGetWpNumberFromName("WindPstart") <> 0
                oziDeleteWpByName("WindPstart")
            Loop
        End If
        ' ****************
    End Sub
    Private Sub ClearWpts()
        ' delete any earlier waypoints used before ****************
        If Main.OEfound = False Then Return
        If WindP_Add.Checked = False Then
            ' Waypoints are deleted by name until none is left, so every WindPstart waypoint goes,
            ' not just the first. With Add checked, the earlier start points stay.
            Do While oziGetWpNumberFromName("WindPstart") <> 0
                oziDeleteWpByName("WindPstart")
            Loop
        End If
        ' ****************

    End Sub
    Private Sub WindP_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindP_Clear.Click
        windpathClear()

    End Sub

    Private Sub windpathClear()
        If Main.OEfound = False Then Return
        Cleanup()

        ' delete any earlier waypoints used before ****************

        Do While oziGetWpNumberFromName("WindPstart") <> 0
            oziDeleteWpByName("WindPstart")
        Loop
        ClearWindPWpts()
    End Sub

    ' used to select vertical scale
    Private Sub wp1_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wp1_btn.Click, wp2_btn.Click, wp3_btn.Click, wp4_btn.Click

        If sender Is wp1_btn Then
            ' The four buttons set the vertical speed read by both draw routines to 200, 400, 600
            ' or 800, and highlight the pressed button.
            My.Settings.WindP_Vspd = 200
            sender.backcolor = Color.SteelBlue
            wp2_btn.BackColor = Color.LightSteelBlue
            wp3_btn.BackColor = Color.LightSteelBlue
            wp4_btn.BackColor = Color.LightSteelBlue
        End If

        If sender Is wp2_btn Then
            My.Settings.WindP_Vspd = 400
            sender.backcolor = Color.SteelBlue
            wp1_btn.BackColor = Color.LightSteelBlue
            wp3_btn.BackColor = Color.LightSteelBlue
            wp4_btn.BackColor = Color.LightSteelBlue
        End If

        If sender Is wp3_btn Then
            My.Settings.WindP_Vspd = 600
            sender.backcolor = Color.SteelBlue
            wp1_btn.BackColor = Color.LightSteelBlue
            wp2_btn.BackColor = Color.LightSteelBlue
            wp4_btn.BackColor = Color.LightSteelBlue
        End If

        If sender Is wp4_btn Then
            My.Settings.WindP_Vspd = 800
            sender.backcolor = Color.SteelBlue
            wp1_btn.BackColor = Color.LightSteelBlue
            wp2_btn.BackColor = Color.LightSteelBlue
            wp3_btn.BackColor = Color.LightSteelBlue
        End If
        WindP_Vspd.Value = My.Settings.WindP_Vspd

    End Sub

    Private Sub BTN_GetFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_GetFW.Click
        get_flightwinds()

    End Sub

    Private Sub get_flightwinds()
        Main.wr.Clear()
        Main.wrs.Clear()

        ' wr is emptied before the merge, so rows from an earlier import are not kept alongside
        ' the flight winds.
        Main.wr.Merge(Main.FWindsDS.fWindsT)

        ' Note. the wrs table should never have more than 1 set of winds settings
        If Main.wrs.Rows.Count = 0 Then Main.wrs.Rows.Add()

        ' wrs(0) is the single settings row, and it exists even when the table started empty.
        Main.wrs(0).Id = "Flight Winds"
        Main.wrs(0).DirMagTrue = My.Settings.magtrue
        If My.Settings.fWindTF = False Then
            Main.wrs(0).DirToFrom = "To"
        Else
            Main.wrs(0).DirToFrom = "From"

        End If

        Main.wrs(0).AltUnits = My.Settings.AltitudeUnits
        ' the Windreader names knots Kts
        Main.wrs(0).SpdUnits = Replace(My.Settings.SpeedUnits, "Knots", "Kts")
        Main.wrs(0).AglAmsl = "AMSL"
        Main.wrs(0).Elevation = ""
        Main.wrs(0).MagVariation = CStr(My.Settings.magVar)


        ' reload the wind values
        ImportUpdate()
        ' Colours are assigned after the values are reloaded.
        Autosetcolours()

    End Sub

    Private Sub WindP_DrawCB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WindP_DrawCB.SelectedIndexChanged
        ' Option Compare Text makes this check and the unit checks in the draw routines
        ' case-insensitive.
        If WindP_DrawCB.Text = "1 Colour" Then
            WindP_TrkColour.Visible = True
        Else

            WindP_TrkColour.Visible = False
        End If


        ' Before loadingDone is True, changing the combo only toggles the colour label, without
        ' saving the choice or redrawing.
        If loadingDone = True Then

            ' Indexes 1 and 2 select the multicolour drawing, and Drawnow treats any other index
            ' as one colour.
            My.Settings.WindP_selection = WindP_DrawCB.SelectedIndex

            ' refresh screen
            Refresh()
            ' trash whatever was there before
            windpathClear()
            ' go redraw
            windpathRedraw()

        End If

    End Sub
    Private Sub WindP_TrkWidth_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindP_TrkWidth.Scroll
        Dim n As Integer
        If Main.OEfound = False Then Return

        ' just work from the Trk2+1 from the Other Data points.
        For n = Trk2 To Trk2 + 22
            ' Only track numbers present in drawing are changed, which covers both the one-colour
            ' and the multicolour tracks.
            If drawing.ContainsKey(n) = True Then oziSetTrackWidth(n, WindP_TrkWidth.Value)
        Next

        'refresh map
        oziRefreshMap()

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.WindsMV = CStr(My.Settings.magVar)
        winds_MV.Text = My.Settings.WindsMV
    End Sub

    Private Sub WindP_Redraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindP_Redraw.Click
        windpathRedraw()

    End Sub

    Private Sub windpathRedraw()
        ' ReDraw everything
        If Main.OEfound = False Then Return
        ' A latitude of exactly 0 counts as no start point chosen, so nothing is redrawn.
        If wgsLat = 0 Then Return

        Drawnow()
    End Sub
    Private Function ProjectPoint(ByVal lat_A As Double, ByVal lon_A As Double, ByVal dist As Double, ByVal bearing As Double)
        ' Returns pt B projected from pt A, given a bearing (degrees) and distance (m)
        Dim brads As Double
        ' equation to calculate this is B = A + C, where C = distance in Lat and Long, scaled for current zoom size

        ' first get distance in Lat and Long that equals "dist" metres (A-B)
        Dim distLat As Double
        Dim distLon As Double

        ' dist is in metres and the scales are applied per kilometre, so 1500 m with a _latScale
        ' of 0.009 gives a distLat of 0.0135.
        distLat = ((dist / 1000) * Main._latScale)
        distLon = ((dist / 1000) * Main._lonScale)

        ' convert bearing to radians
        brads = degtorad(bearing)

        ' The point moves against the bearing: with bearing 0 and a positive distLat the latitude
        ' decreases. Callers read the shared projected rather than the return value, so each call
        ' replaces the last result.
        projected.lat = lat_A - (Math.Cos(brads) * distLat)
        projected.lon = lon_A - (Math.Sin(brads) * distLon)

        Return projected

    End Function

    Public Sub WindP_writePlot(ByVal lat As Double, ByVal lon As Double, ByVal brk As Integer, ByVal alt As Double)
        Dim _lat As Decimal
        Dim _lon As Decimal

        _lat = lat
        _lon = lon

        ' Invariant culture keeps the dot as the decimal separator, so the commas only separate
        ' fields. Decimal prints plain digits where a Double could print an exponent such as
        ' 1E-05.
        Dim lat_str As String = _lat.ToString(CultureInfo.InvariantCulture)
        Dim lon_str As String = _lon.ToString(CultureInfo.InvariantCulture)

        ' Each point is one line of lat, lon, break flag and altitude. The flag is 1 on the first
        ' point of a segment and 0 after it.
        plotStr = plotStr & String.Join(",", lat_str, lon_str, brk, alt.ToString(CultureInfo.InvariantCulture)) & Environment.NewLine
    End Sub

    ' update track colour and width

    Private Sub UpdateTrk()

        If Main.OEfound = True Then
            oziSetTrackColor(Main.T40, ColourToRGB(My.Settings.WindP_TrkC.ToArgb))
            oziSetTrackWidth(Main.T40, My.Settings.WindP_TrkW)

            oziRefreshMap()
        End If
    End Sub
    Private Sub CloseWPfile(ByVal ii As Integer)
        ' first close the file and draw on the map
        Dim file As System.IO.StreamWriter
        ' This is the same shared file as the one-colour path, so the load must follow the write
        ' before the next file replaces its contents.
        file = My.Computer.FileSystem.OpenTextFileWriter(Main.appData & "windPath.plt", False)
        file.WriteLine(plotStr)
        file.Close()
        oziLoadTrackFile(Trk2 + 1 + ii, Main.appData & "windPath.plt")

        ' add unique number to dictionary
        If drawing.ContainsKey(Trk2 + 1 + ii) = True Then
            drawing.Remove(Trk2 + 1 + ii)
            drawing.Add(Trk2 + 1 + ii, plotStr)
        Else
            drawing.Add(Trk2 + 1 + ii, plotStr)
        End If

        oziShowTrack(Trk2 + 1 + ii)

        ' change colour and width for original track
        oziSetTrackColor(Trk2, ColourToRGB(Color.Black.ToArgb))
        oziSetTrackWidth(Trk2, My.Settings.WindP_TrkW + 4)
    End Sub

End Class
