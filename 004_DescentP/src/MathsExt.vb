' Builds OziExplorer track point text in the shared plotStr and calibrates the map from one UTM
' reference point. prepPlot replaces plotStr with a fresh header, so it must run before each
' series of writePlot calls, which append one point line apiece. Calibration converts grid points
' 5000 units north and east of the reference into latitude and longitude, stores the resulting
' scales and reference on oziTarget.Main, then refreshes the map.
Imports System.Globalization

Module MathsExt

    Public llNew As datumConv
    Public lastGroup As Integer
    Public d1, d2, d3, fwdAz As Double
    Public ctr As Integer = 1
    ''' <summary>
    ''' plotStr holds the whole track file text as it is built.
    ''' </summary>
    Public plotStr, plotStr2 As String
    ' OziExplorer Track Point File Version 2.0
    'WGS 84
    'Altitude is in Feet
    'Reserved 3
    '0,2,255,Tracing German U30,1,0,2,0,1,0

    '49.1514367,-121.9715850,1,0,0,-5,10-AUG-74 00:00:00


    Public Sub prepPlot(name As String, trkW As Integer, trkC As Integer, lineStyle As Integer)
        plotStr = "OziExplorer Track Point File Version 2.0" & Environment.NewLine
        plotStr = plotStr & "WGS 84" & Environment.NewLine
        plotStr = plotStr & "Altitude is in Feet" & Environment.NewLine
        plotStr = plotStr & "Reserved 3" & Environment.NewLine
        ' The track name goes in unchanged, and the colour is written in two fields.
        plotStr = plotStr & "0," & trkW & "," & trkC & "," & name & ",1,0,2," & trkC & ",-1," & lineStyle & Environment.NewLine
        plotStr = plotStr & "1" & Environment.NewLine
    End Sub

    Public Sub writePlot(lat As Double, lon As Double, brk As Integer, alt As Double)

        ' Converting to Decimal keeps the text out of exponent form, and InvariantCulture forces a
        ' "." decimal point in each number, the altitude too, since "," separates the fields.
        Dim sLat As Decimal = lat
        Dim sLon As Decimal = lon

        Dim plat = sLat.ToString(CultureInfo.InvariantCulture)
        Dim plon = sLon.ToString(CultureInfo.InvariantCulture)

        ' Each point line is latitude, longitude, the brk flag and altitude, separated by commas.
        plotStr = plotStr & plat & "," & plon & "," & brk & "," & alt.ToString(CultureInfo.InvariantCulture) & Environment.NewLine

    End Sub


    Public Sub Calibration(lat As Double, lon As Double, ByRef UTMzone As String, easting As Double, northing As Double)
        Dim lat1, lat2, lat3, lat4, lon1, lon2, lon3, lon4 As Double
        Dim ns As String
        Dim zone As String
        lat1 = lat
        ' A latitude of exactly 0 is treated as southern.
        If lat1 > 0 Then ns = "N" Else ns = "S"
        lon1 = lon
        zone = UTMzone.ToString
        lat2 = easting
        lat3 = northing
        Dim dummy1, dummy2 As Double
        Dim datum As String = ""
        dummy1 = 0

        ' The map's datum, which the conversions below are given, as oziTarget reads it.
        Maths.SetMapDatum()
        datum = oziTarget.Main.mapdatum

        ' Shifting northing by 5000 gives the latitude of a point due north; dividing the
        ' difference by 5 gives degrees per 1000 grid units, e.g. 49.0 against 49.045 gives
        ' -0.009.
        OziDotNet.oziConvertGrid2LL(1, UTMzone, ns, easting, northing + 5000, datum, lat4, lon4, dummy1, dummy1, dummy1, dummy1, dummy2, dummy1, dummy1)
        lat2 = lat4
        oziTarget.Main._latScale = CStr((lat - lat2) / 5)

        ' Same method for longitude, shifting easting by 5000 instead.
        OziDotNet.oziConvertGrid2LL(1, UTMzone, ns, easting + 5000, northing, datum, lat4, lon4, dummy1, dummy1, dummy1, dummy1, dummy2, dummy1, dummy1)
        lon2 = lon4
        oziTarget.Main._lonScale = CStr((lon - lon2) / 5)
        oziTarget.Main.mapKnown = True
        oziTarget.Main.mapZone = UTMzone
        oziTarget.Main.mapNS = ns
        oziTarget.Main.mapEasting = easting
        oziTarget.Main.mapNorthing = northing
        oziTarget.Main.mapLat = lat
        oziTarget.Main.mapLon = lon
        OziDotNet.oziRefreshMap()
    End Sub
    Public Structure datumConv
        Dim lat, lon As Double
    End Structure

End Module
