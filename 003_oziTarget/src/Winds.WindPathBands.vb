Option Compare Text

Imports System.ComponentModel
Imports System.Data
Imports OTGeo.CoordTranforms
Imports OTGeo.OTGeo
Imports System.IO

Partial Public Class Winds
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------------
    ' Trk2 - the line number used when opening Windpaths
    '----------------------------------------------------------
    '----------------------------------------------------------
    ' dgvCount - the number of rows in WINDS datagridview
    '----------------------------------------------------------
    ' ----------------------------------------------------------
    ' lat & lon are in OS if selected
    ' ----------------------------------------------------------
    ' ----------------------------------------------------------
    ' wgsLat & wgsLon are in WGS
    ' Drawing is a dictionary list of all the waypoints in the winds file
    ' ----------------------------------------------------------

    Public Structure WrSettings
        Public Id As String
        Public AltUnits As String
        Public SpdUnits As String
        Public MagVariation As String
        Public DirMagTrue As String
        Public DirToFrom As String
        Public AglAmsl As String
        Public Elevation As String
    End Structure

    ''' <summary>
    ''' This works from Main.wr rather than the grid and follows the unit settings. Every reading is
    ''' its own plot in its own colour.
    ''' </summary>
    Private Sub DrawAllColour()

        ' This sub draws each Wind path in its own Colour

        Dim altMilBand As Double
        Dim altHighBand As Double
        Dim altLowBand As Double
        Dim altBandDiff As Double
        Dim bandSecs As Double
        Dim ProjPreviousAlt As Double = 0
        Dim VectorDist As Double

        Dim pathLat As Double
        Dim pathLon As Double
        Dim wgsProjLat As Double
        Dim wgsProjLon As Double

        Dim i As Short = 0
        Dim j As Short = 0
        ' Working on a copy of Main.wr keeps the deletions and unit conversions below out of the
        ' shared table.
        Dim dt As New DataTable
        ' original datatable
        dt = Main.wr.Copy

        ' then copy into new dataview
        Dim v As New DataView(dt)

        ' calculate number to drop
        Dim total As Integer = v.Count
        Dim drop As Integer
        ' this calculates the number to drop - if the result is not a whole number then always round up.
        drop = Math.Ceiling(total / 50)
        Dim drow As DataRowView

        '-----------------------------------------------------------------------------------------------------------------
        ' check to make sure no dodgey lines in any band) - if so delete the line!
        '-----------------------------------------------------------------------------------------------------------------
        For Each drow In v
            ' Rows without Alt, Dir or Spd are removed so they are neither converted nor plotted.
            If String.IsNullOrEmpty(drow("Alt").ToString) Then
                drow.Delete()
            ElseIf String.IsNullOrEmpty(drow("Dir").ToString) Then
                drow.Delete()
            ElseIf String.IsNullOrEmpty(drow("Spd").ToString) Then
                drow.Delete()
            End If
        Next

        '-----------------------------------------------------------------------------------------------------------------
        ' convert the winds values if necessary
        '-----------------------------------------------------------------------------------------------------------------
        i = 0

        ' convert the speed if necessary
        If My.Settings.WindsSpd = "Km/h" Then
            For Each drow In v
                drow("Spd") = kph2ms(drow("Spd"))
            Next
        End If

        ' Option Compare Text makes these setting comparisons ignore case. Any other unit leaves
        ' the speeds as stored.
        If My.Settings.WindsSpd = "Kts" Then
            For Each drow In v
                drow("Spd") = kts2ms(drow("Spd"))
            Next
        End If

        ' convert the altitude if necessary
        If My.Settings.WindsAlt = "Feet" Then
            For Each drow In v
                drow("Alt") = f2m(drow("Alt"))
            Next
        End If

        ' ------------------------------------------------------------------------
        ' sort 
        ' ------------------------------------------------------------------------
        v.Sort = "Alt ASC"

        ' Legs are chained from the WGS start point; lat and lon are not used here.
        pathLat = wgsLat : pathLon = wgsLon

        ' ------------------------------------------------------------------------
        ' Find the two lowest alts
        ' ------------------------------------------------------------------------
        For Each drow In v
            ' This relies on the ascending sort: the first two rows are the two lowest altitudes.
            If i = 0 Then altLowBand = drow("Alt")
            If i = 1 Then altHighBand = drow("Alt") : Exit For
            i = i + 1
        Next

        i = 0

        ' ------------------------------------------------------------------------
        ' now we have the correct values plot accordingly
        ' ------------------------------------------------------------------------
        For Each drow In v

            altMilBand = drow("Alt")
            Dim dr1 As Double = drow("Dir")
            Dim windSpd As Double = drow("Spd")
            Dim c1 As Integer = drow("Colour")

            If i = 0 Then
                ' The lowest row has no previous altitude, so it uses the gap to the second
                ' lowest. The second row gets the same gap, because ProjPreviousAlt is then the
                ' lowest altitude. Readings at 100 and 300 give both first legs a descent of 200.
                ' With a single row altHighBand stays 0, so the gap is minus the lowest altitude.
                altBandDiff = altHighBand - altLowBand
            Else
                altBandDiff = altMilBand - ProjPreviousAlt
            End If

            '----------------------------------------------------------
            ' calc distance from profile to projection
            '----------------------------------------------------------
            bandSecs = altBandDiff / fpm2ms(CType(My.Settings.WindP_Vspd, Double))

            ' bandSecs is the time spent crossing the band, the gap over the descent
            ' rate. A gap of 200 with fpm2ms returning 5 gives 40; a wind speed of 10 then gives a
            ' leg of 400 along dr1.
            VectorDist = windSpd * bandSecs

            ' --------------------------------------------------------------
            ' calc the wind projection
            ' --------------------------------------------------------------

            ProjectPoint(pathLat, pathLon, VectorDist, dr1)
            ' ProjectPoint leaves its result in projected, which the next call overwrites, so it
            ' is copied out at once.
            wgsProjLat = projected.lat : wgsProjLon = projected.lon

            ' --------------------------------------------------------------
            ' set plot colour and write plot
            ' --------------------------------------------------------------
            If WindP_Add.Checked Then
                ' When adding to an existing drawing, each leg takes its plot string from drawing,
                ' and the key Trk2 + 1 + i must exist or the Dictionary lookup throws.
                plotStr = drawing(Trk2 + 1 + i)
            Else
                PrepPlot("Wind path", My.Settings.WindP_TrkW, ColourToRGB(c1))
            End If

            WindP_writePlot(pathLat, pathLon, 1, altMilBand)
            WindP_writePlot(wgsProjLat, wgsProjLon, 0, altMilBand)
            ' Each reading closes its own file, which is what gives each leg its own colour.
            CloseWPfile(i)

            i = i + 1
            j = j + 1
            ' The next leg starts where this one ended, so the path stays joined.
            pathLat = wgsProjLat
            pathLon = wgsProjLon
            ProjPreviousAlt = altMilBand
        Next

        OziDotNet.oziRefreshMap()

    End Sub
    Private Function VectorCalcX(ByVal d As Double, dt As Double) As Double
        Select Case d
            Case d <= 90
                Return Math.Sin(degtorad(d)) * dt
            Case d > 90 And d <= 180
                Return Math.Sin(degtorad(180 - d)) * dt
            Case d > 180 And d <= 270
                Return Math.Sin(degtorad(d - 180)) * dt * -1
            Case Else
                Return Math.Sin(degtorad(360 - d)) * dt * -1
        End Select
    End Function
    Private Function VectorCalcY(ByVal d As Double, dt As Double) As Double
        Select Case d
            Case d <= 90
                Return Math.Cos(degtorad(d)) * dt
            Case d > 90 And d <= 180
                Return Math.Cos(degtorad(180 - d)) * dt * -1
            Case d > 180 And d <= 270
                Return Math.Cos(degtorad(d - 180)) * dt * -1
            Case Else
                Return Math.Cos(degtorad(360 - d)) * dt
        End Select

    End Function
    ''' <summary>
    ''' This draws the path from the grid rows, four readings per plot; DrawMedium uses three and
    ''' DrawHigh one.
    ''' </summary>
    Private Sub DrawLow()
        '--------------------------------------------------------------------------
        ' wind direction is from
        '--------------------------------------------------------------------------
        Dim ProjPreviousAlt As Double = 0
        Dim VectorDist As Double
        Dim bandSecs As Double
        Dim total As Integer = dgvCount
        Dim pc100 As Integer = Math.Ceiling(total / 100)
        Dim SumOfAllVectorsX As Double = 0
        Dim SumOfAllVectorsY As Double = 0
        Dim wgslast As Double = wgsLat
        Dim wgslastLon As Double = wgsLon
        Dim wgsOld As Double = wgsLat
        Dim wgsOldLon As Double = wgsLon

        ' Rows are read by index after this sort, so they run from lowest to highest altitude.
        ' dgvCount must not exceed the grid's row count.
        windsDGV.Sort(windsDGV.Columns("Alt"), ListSortDirection.Ascending)

        Dim i As Integer = 0
        Dim j As Integer = 0

        For i = 0 To dgvCount - 1 Step 1

            ' this is the altitude of the reading
            Dim altMilBand As Double = windsDGV.Rows(i).Cells("Alt").Value

            ' this is the wind direction
            Dim dr1 As Double = windsDGV.Rows(i).Cells("Dir").Value

            ' this is the wind speed
            Dim windSpd As Double = windsDGV.Rows(i).Cells("Spd").Value

            ' this is the colour of the plot
            Dim c1 As Double = windsDGV.Rows(i).Cells("Colour").Value

            ' Grid speeds are always converted from km/h here, and altitude gaps from feet below,
            ' whatever the unit settings say.
            Dim convSpd As Double = kph2ms(windSpd)

            '---------------- -------------------------------------------
            ' now we have the correct values plot accordingly
            '----------------------------------------------------------
            If i > 0 Then

                '----------------------------------------------------------
                ' calc distance from profile to projection
                '----------------------------------------------------------
                bandSecs = f2m(altMilBand - ProjPreviousAlt) / fpm2ms(CType(My.Settings.WindP_Vspd, Double))

            End If

            ' On the first row bandSecs is still 0, so the first leg has no length.
            VectorDist = convSpd * bandSecs

            ' --------------------------------------------------------------
            ' calc the wind projection
            ' --------------------------------------------------------------

            ProjectPoint(wgslast, wgslastLon, VectorDist, dr1)

            ' ProjectPoint leaves its result in projected, which the next call overwrites, so it
            ' is copied out at once.
            wgslast = projected.lat
            wgslastLon = projected.lon

            SumOfAllVectorsX = SumOfAllVectorsX + VectorCalcX(dr1, VectorDist)
            SumOfAllVectorsY = SumOfAllVectorsY + VectorCalcY(dr1, VectorDist)

            ProjPreviousAlt = altMilBand

            ' --------------------------------------------------------------
            ' set plot colour and write plot. Wind pts are 0,1,0 from
            ' --------------------------------------------------------------

            Select Case i Mod 4

                ' Readings go in groups of four per plot. The first row of a group opens the plot
                ' and starts it at the end of the previous group; the other three only add points.
                Case 0

                    If WindP_Add.Checked Then
                        plotStr = drawing(Trk2 + 1 + j)
                    Else
                        PrepPlot("Wind path", My.Settings.WindP_TrkW, ColourToRGB(c1))
                    End If

                    WindP_writePlot(wgsOld, wgsOldLon, 1, altMilBand)
                    WindP_writePlot(wgslast, wgslastLon, 0, altMilBand)

                    ' The last row closes the file even mid-group, so a short final group is still
                    ' written.
                    If i = dgvCount - 1 Then
                        CloseWPfile(j)
                    End If

                Case 1

                    WindP_writePlot(wgslast, wgslastLon, 0, altMilBand)

                    If i = dgvCount - 1 Then
                        CloseWPfile(j)
                    End If

                Case 2

                    WindP_writePlot(wgslast, wgslastLon, 0, altMilBand)

                    If i = dgvCount - 1 Then
                        CloseWPfile(j)
                    End If

                Case 3

                    WindP_writePlot(wgslast, wgslastLon, 0, altMilBand)

                    ' The fourth point becomes the origin of the next group, so the groups join
                    ' end to start.
                    wgsOld = wgslast  ' this is used for origin
                    wgsOldLon = wgslastLon
                    CloseWPfile(j)
                    ' j counts finished groups and picks the file and the drawing key.
                    j = j + 1

            End Select

        Next

        OziDotNet.oziRefreshMap()

    End Sub
    Private Sub DrawMedium()
        '--------------------------------------------------------------------------
        ' wind direction is from
        '--------------------------------------------------------------------------
        Dim ProjPreviousAlt As Double = 0
        Dim VectorDist As Double
        Dim bandSecs As Double
        Dim total As Integer = dgvCount
        Dim pc100 As Integer = Math.Ceiling(total / 100)
        Dim SumOfAllVectorsX As Double = 0
        Dim SumOfAllVectorsY As Double = 0
        Dim wgslast As Double = wgsLat
        Dim wgslastLon As Double = wgsLon
        Dim wgsOld As Double = wgsLat
        Dim wgsOldLon As Double = wgsLon

        ' Rows are read by index after this sort, so they run from lowest to highest altitude.
        ' dgvCount must not exceed the grid's row count.
        windsDGV.Sort(windsDGV.Columns("Alt"), ListSortDirection.Ascending)

        Dim i As Integer = 0
        Dim j As Integer = 0

        For i = 0 To dgvCount - 1 Step 1

            ' this is the altitude of the reading
            Dim altMilBand As Double = windsDGV.Rows(i).Cells("Alt").Value

            ' this is the wind direction
            Dim dr1 As Double = windsDGV.Rows(i).Cells("Dir").Value

            ' this is the wind speed
            Dim windSpd As Double = windsDGV.Rows(i).Cells("Spd").Value

            ' this is the colour of the plot
            Dim c1 As Double = windsDGV.Rows(i).Cells("Colour").Value

            ' Grid speeds are always converted from km/h here, and altitude gaps from feet below,
            ' whatever the unit settings say.
            Dim convSpd As Double = kph2ms(windSpd)

            '---------------- -------------------------------------------
            ' now we have the correct values plot accordingly
            '----------------------------------------------------------
            If i > 0 Then

                '----------------------------------------------------------
                ' calc distance from profile to projection
                '----------------------------------------------------------
                bandSecs = f2m(altMilBand - ProjPreviousAlt) / fpm2ms(CType(My.Settings.WindP_Vspd, Double))

            End If

            ' On the first row bandSecs is still 0, so this leg has no length.
            VectorDist = convSpd * bandSecs

            ' --------------------------------------------------------------
            ' calc the wind projection
            ' --------------------------------------------------------------
            ProjectPoint(wgslast, wgslastLon, VectorDist, dr1)

            wgslast = projected.lat
            wgslastLon = projected.lon

            SumOfAllVectorsX = SumOfAllVectorsX + VectorCalcX(dr1, VectorDist)
            SumOfAllVectorsY = SumOfAllVectorsY + VectorCalcY(dr1, VectorDist)

            ProjPreviousAlt = altMilBand

            ' --------------------------------------------------------------
            ' set plot colour and write plot.  We now always write a 0,1,0 format
            ' --------------------------------------------------------------

            Select Case i Mod 3

                ' This follows the same scheme as DrawLow, with groups of three readings per plot.
                Case 0

                    If WindP_Add.Checked Then
                        plotStr = drawing(Trk2 + 1 + j)
                    Else
                        PrepPlot("Wind path", My.Settings.WindP_TrkW, ColourToRGB(c1))
                    End If

                    WindP_writePlot(wgsOld, wgsOldLon, 1, altMilBand)
                    WindP_writePlot(wgslast, wgslastLon, 0, altMilBand)

                    ' The last row closes the file even mid-group, so a short final group is still
                    ' written.
                    If i = dgvCount - 1 Then
                        CloseWPfile(j)
                    End If


                Case 1

                    WindP_writePlot(wgslast, wgslastLon, 0, altMilBand)

                    If i = dgvCount - 1 Then
                        CloseWPfile(j)
                    End If

                Case 2

                    WindP_writePlot(wgslast, wgslastLon, 0, altMilBand)


                    ' now update so that the points are continuous. Therefore the segment ends here

                    wgsOld = wgslast  ' this is used for origin
                    wgsOldLon = wgslastLon ' this is used for origin
                    CloseWPfile(j)
                    j = j + 1

            End Select

        Next

        OziDotNet.oziRefreshMap()
    End Sub
    Private Sub DrawHigh()
        '--------------------------------------------------------------------------
        ' wind direction is from
        '--------------------------------------------------------------------------
        Dim ProjPreviousAlt As Double = 0
        Dim VectorDist As Double
        Dim bandSecs As Double
        Dim total As Integer = dgvCount
        Dim pc100 As Integer = Math.Ceiling(total / 100)
        Dim SumOfAllVectorsX As Double = 0
        Dim SumOfAllVectorsY As Double = 0
        '-------------------------------------------------------------------------
        Dim wgslast As Double = wgsLat
        Dim wgslastLon As Double = wgsLon
        Dim wgsOld As Double = wgsLat
        Dim wgsoldlon As Double = wgsLon

        ' Rows are read by index after this sort, so they run from lowest to highest altitude.
        ' dgvCount must not exceed the grid's row count.
        windsDGV.Sort(windsDGV.Columns("Alt"), ListSortDirection.Ascending)

        Dim i As Integer = 0
        Dim j As Integer = 0

        For i = 0 To dgvCount - 1 Step 1

            ' this is the altitude of the reading
            Dim altMilBand As Double = windsDGV.Rows(i).Cells("Alt").Value

            ' this is the wind direction
            Dim dr1 As Double = windsDGV.Rows(i).Cells("Dir").Value

            ' this is the wind speed
            Dim windSpd As Double = windsDGV.Rows(i).Cells("Spd").Value

            ' this is the colour of the plot
            Dim c1 As Double = windsDGV.Rows(i).Cells("Colour").Value

            ' Grid speeds are always converted from km/h here, and altitude gaps from feet below,
            ' whatever the unit settings say.
            Dim convSpd As Double = kph2ms(windSpd)

            ' now we have the correct values plot accordingly
            '----------------------------------------------------------
            If i > 0 Then

                '----------------------------------------------------------
                ' calc distance from profile to projection
                '----------------------------------------------------------
                bandSecs = f2m(altMilBand - ProjPreviousAlt) / fpm2ms(CType(My.Settings.WindP_Vspd, Double))

            End If

            ' On the first row bandSecs is still 0, so this leg has no length.
            VectorDist = convSpd * bandSecs

            '--------------------------------------------------------------
            ' calc the wind projection
            '--------------------------------------------------------------
            ProjectPoint(wgslast, wgslastLon, VectorDist, dr1)

            wgslast = projected.lat
            wgslastLon = projected.lon

            SumOfAllVectorsX = SumOfAllVectorsX + VectorCalcX(dr1, VectorDist)
            SumOfAllVectorsY = SumOfAllVectorsY + VectorCalcY(dr1, VectorDist)

            ProjPreviousAlt = altMilBand

            ' --------------------------------------------------------------
            ' set plot colour and write plot.  We now always write a 0,1,0 format
            ' --------------------------------------------------------------
            If WindP_Add.Checked Then
                plotStr = drawing(Trk2 + 1 + j)
            Else
                '----------------
                ' Plot the path
                '----------------
                PrepPlot("Wind path", My.Settings.WindP_TrkW, ColourToRGB(c1))

                PrepPlot("Windpath", My.Settings.WindP_TrkW, ColourToRGB(c1))
            End If

            '-----------------------------------------------------------------------------------------------------------------------
            ' so now 0,1,0 - this means that the segment ends here and restarts again at the new point!
            ' so we ensure that the points are overlapping on the plot
            '-----------------------------------------------------------------------------------------------------------------------

            WindP_writePlot(wgsOld, wgsoldlon, 1, altMilBand)
            WindP_writePlot(wgslast, wgslastLon, 0, altMilBand)

            ' move orgin to new point
            wgsOld = wgslast
            wgsoldlon = wgslastLon

            ' Every reading is closed as its own plot, so each leg carries its own colour.
            CloseWPfile(j)
            j = j + 1
        Next

        OziDotNet.oziRefreshMap()

    End Sub
End Class
