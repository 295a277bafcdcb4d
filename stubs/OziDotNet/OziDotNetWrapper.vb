' Stand-in for the mapping host and its maker's .NET wrapper module (OziDotNet.OziDotNetWrapper),
' which cannot be had here. It holds only the members that oziTarget and its extensions call.
' What callers read back is computed for real: UTM (grid 1) and transverse Mercator from the
' user's parameters (grid 2) both ways on the WGS 84 ellipsoid, the WGS 84 datum only, a waypoint
' store, tracks by number, the current map as a .map text, and the GPS position feed.
' Its input, standing for what the host's user and GPS do, is one text file named by the
' environment variable OZI_STANDIN_INPUT (see README-input.md), or text given to oziStandInInput.
' Results: 0 = done, -1 = refused (the callers test none of them).

Imports System.IO
Imports System.Globalization
Imports System.Runtime.InteropServices

Namespace OziDotNet

    Public Module OziDotNetWrapper

        Public Delegate Sub OziMapObjectClickCallback(ByRef oType As String, ByVal lat As Double, ByVal lon As Double, ByRef UTMZone As String, ByVal easting As Double, ByVal northing As Double, ByRef sName As String)
        Public Delegate Sub OziMapSingleClickCallback(ByVal oType As String, ByVal X As Integer, ByVal Y As Integer, ByVal lat As Double, ByVal lon As Double, ByRef UTMZone As String, ByVal easting As Double, ByVal northing As Double)

        ' Shared storage that the callers' click callbacks fill.
        Public MOCCallBackPtr As OziMapObjectClickCallback
        Public MSCCallBackPtr As OziMapSingleClickCallback
        Public MOCDataLock As New Object
        Public MSCDataLock As New Object
        Public LastOType3, LastUTMZone3, LastsName3 As String
        Public LastLat3, LastLon3, LastEasting3, LastNorthing3 As Double
        Public LastOType, LastUTMZone As String
        Public LastX, LastY As Integer
        Public LastLat1, LastLon1, LastEasting, LastNorthing As Double

        Public Class StandInWaypoint
            Public Name As String
            Public Symbol As Integer
            Public Lat, Lon, Altitude As Double
            Public Description As String
            Public MapDisplayFormat, ForeColor, BackColor, ProximityDistance, FontSize, FontStyle, SymbolSize As Integer
        End Class

        Public Structure StandInTrackPoint
            Public Lat, Lon As Double
            Public Brk As Integer
            Public Alt As Double
        End Structure

        Public Class StandInTrack
            Public Name As String = ""
            Public Width As Integer
            Public Colour As Integer
            Public Points As New List(Of StandInTrackPoint)
        End Class

        ' The host's waypoints (a waypoint's number is its place in the list, from 1) and tracks.
        Public Waypoints As New List(Of StandInWaypoint)
        Public Tracks As New Dictionary(Of Integer, StandInTrack)

        Public Const InputVariable As String = "OZI_STANDIN_INPUT"
        Private Const WgsA As Double = 6378137.0
        Private Const WgsF As Double = 1 / 298.257223563
        Private ReadOnly inv As CultureInfo = CultureInfo.InvariantCulture

        ' What the input has said so far.
        Private fixLat, fixLon, fixAlt, fixSpeed, fixTrack, magVar As Double
        Private gotoName As String = ""
        Private mapFile As String = ""
        Private objectClickCb As OziMapObjectClickCallback
        Private mapClickCb As OziMapSingleClickCallback
        Private feedOn As Boolean
        Private WithEvents pollTimer As System.Windows.Forms.Timer
        Private lastInput As String = ""
        Private ansiStrings As New Dictionary(Of String, IntPtr)

#Region "Host, version, datum, elevation"

        ''' <summary>
        ''' Finds the host: 0 when the stand-in's input file is named and exists, -1 otherwise.
        ''' </summary>
        Public Function oziFindOzi() As Integer
            Dim path As String = Environment.GetEnvironmentVariable(InputVariable)
            If Not String.IsNullOrEmpty(path) AndAlso File.Exists(path) Then Return 0
            Return -1
        End Function

        Public Function oziGetOziVersion(ByRef Version As IntPtr, ByRef DataLength As Integer) As Integer
            Return AnsiResult("3.95.5m", Version, DataLength)
        End Function

        Public Function oziGetMapDatum(ByRef Datum As IntPtr, ByRef DataLength As Integer) As Integer
            Return AnsiResult("WGS 84", Datum, DataLength)
        End Function

        ''' <summary>
        ''' Only WGS 84 is known, so the position stays as it is; any other datum is refused.
        ''' </summary>
        Public Function oziConvertDatum(ByVal fromDatum As String, ByVal toDatum As String, ByRef lat As Double, ByRef lon As Double) As Integer
            If fromDatum = "WGS 84" And toDatum = "WGS 84" Then Return 0
            Return -1
        End Function

        ''' <summary>
        ''' The stand-in has no elevation data: 0 m everywhere, with empty file and resolution texts.
        ''' </summary>
        Public Function oziGetElevation(ByVal lat As Double, ByVal lon As Double, ByRef Elevation As Double, ByRef FileName As IntPtr, ByRef Resolution As IntPtr) As Integer
            Elevation = 0
            FileName = AnsiPtr("")
            Resolution = AnsiPtr("")
            Return 0
        End Function

        ' Each distinct text gets one null-terminated ANSI copy in HGlobal memory, kept for the run.
        Private Function AnsiPtr(ByVal text As String) As IntPtr
            SyncLock ansiStrings
                If Not ansiStrings.ContainsKey(text) Then ansiStrings(text) = Marshal.StringToHGlobalAnsi(text)
                Return ansiStrings(text)
            End SyncLock
        End Function

        Private Function AnsiResult(ByVal text As String, ByRef ptr As IntPtr, ByRef length As Integer) As Integer
            ptr = AnsiPtr(text)
            length = text.Length
            Return 0
        End Function

#End Region

#Region "Grids"

        ''' <summary>
        ''' Grid 1: UTM, zone text such as "31U" (zone number and latitude band). Grid 2: transverse
        ''' Mercator from lat0, lon0, k0, x0, y0 (zone text empty). On a refusal Easting and
        ''' Northing are 0 and the zone text is empty.
        ''' </summary>
        Public Function oziConvertLL2Grid(ByVal Grid As Integer, ByVal lat As Double, ByVal lon As Double, ByVal Datum As String, ByRef Zone As IntPtr, ByRef Easting As Double, ByRef Northing As Double,
                                          ByVal lat0 As Double, ByVal lon0 As Double, ByVal lat1 As Double, ByVal lat2 As Double, ByVal k0 As Double, ByVal x0 As Double, ByVal y0 As Double) As Integer
            Dim zoneText As String = ""
            Dim result As Integer = 0
            Easting = 0
            Northing = 0
            If Datum <> "WGS 84" Then
                result = -1
            ElseIf Grid = 1 And lat >= -80 And lat <= 84 Then
                zoneText = UtmZone(lat, lon)
                TMForward(lat, lon, 0, Val(zoneText) * 6 - 183, 0.9996, 500000, If(lat < 0, 10000000, 0), Easting, Northing)
            ElseIf Grid = 2 Then
                TMForward(lat, lon, lat0, lon0, k0, x0, y0, Easting, Northing)
            Else
                result = -1
            End If
            Zone = AnsiPtr(zoneText)
            Return result
        End Function

        ''' <summary>
        ''' The inverse. For grid 1 the zone number leads Zone; NS "N" or "S" gives the hemisphere
        ''' (when NS is empty, the band letter does).
        ''' </summary>
        Public Function oziConvertGrid2LL(ByVal Grid As Integer, ByVal Zone As String, ByVal NS As String, ByVal Easting As Double, ByVal Northing As Double, ByVal Datum As String, ByRef lat As Double, ByRef lon As Double,
                                          ByVal lat0 As Double, ByVal lon0 As Double, ByVal lat1 As Double, ByVal lat2 As Double, ByVal k0 As Double, ByVal x0 As Double, ByVal y0 As Double) As Integer
            If Datum <> "WGS 84" Then Return -1
            If Grid = 1 And Val(Zone) >= 1 And Val(Zone) <= 60 Then
                Dim south As Boolean
                If String.IsNullOrEmpty(NS) Then
                    south = Zone.Trim.Length > 0 AndAlso Zone.Trim.Substring(Zone.Trim.Length - 1).ToUpper < "N"
                Else
                    south = NS.ToUpper.StartsWith("S")
                End If
                TMInverse(Easting, Northing, 0, Val(Zone) * 6 - 183, 0.9996, 500000, If(south, 10000000, 0), lat, lon)
                Return 0
            ElseIf Grid = 2 Then
                TMInverse(Easting, Northing, lat0, lon0, k0, x0, y0, lat, lon)
                Return 0
            End If
            Return -1
        End Function

        Private Function UtmZone(ByVal lat As Double, ByVal lon As Double) As String
            Dim z As Integer = Math.Min(Int((lon + 180) / 6) + 1, 60)
            Dim band As Integer = Math.Min(Int((lat + 80) / 8), 19)
            Return z.ToString & "CDEFGHJKLMNPQRSTUVWX".Substring(band, 1)
        End Function

        ' Transverse Mercator on the WGS 84 ellipsoid, from the textbook series (Snyder, Map
        ' Projections - A Working Manual, 8-9 to 8-25). Angles in degrees.
        Private Function MeridianArc(ByVal phi As Double) As Double
            Dim e2 As Double = WgsF * (2 - WgsF)
            Dim e4 As Double = e2 * e2
            Dim e6 As Double = e4 * e2
            Return WgsA * ((1 - e2 / 4 - 3 * e4 / 64 - 5 * e6 / 256) * phi - (3 * e2 / 8 + 3 * e4 / 32 + 45 * e6 / 1024) * Math.Sin(2 * phi) _
                + (15 * e4 / 256 + 45 * e6 / 1024) * Math.Sin(4 * phi) - (35 * e6 / 3072) * Math.Sin(6 * phi))
        End Function

        Private Sub TMForward(ByVal lat As Double, ByVal lon As Double, ByVal lat0 As Double, ByVal lon0 As Double, ByVal k0 As Double, ByVal x0 As Double, ByVal y0 As Double, ByRef east As Double, ByRef north As Double)
            Dim e2 As Double = WgsF * (2 - WgsF)
            Dim ep2 As Double = e2 / (1 - e2)
            Dim phi As Double = lat * Math.PI / 180
            Dim dLon As Double = lon - lon0
            dLon = dLon - 360 * Math.Round(dLon / 360)
            Dim n As Double = WgsA / Math.Sqrt(1 - e2 * Math.Sin(phi) ^ 2)
            Dim t As Double = Math.Tan(phi) ^ 2
            Dim c As Double = ep2 * Math.Cos(phi) ^ 2
            Dim a As Double = dLon * Math.PI / 180 * Math.Cos(phi)
            east = x0 + k0 * n * (a + (1 - t + c) * a ^ 3 / 6 + (5 - 18 * t + t * t + 72 * c - 58 * ep2) * a ^ 5 / 120)
            north = y0 + k0 * (MeridianArc(phi) - MeridianArc(lat0 * Math.PI / 180) + n * Math.Tan(phi) * (a * a / 2 _
                + (5 - t + 9 * c + 4 * c * c) * a ^ 4 / 24 + (61 - 58 * t + t * t + 600 * c - 330 * ep2) * a ^ 6 / 720))
        End Sub

        Private Sub TMInverse(ByVal east As Double, ByVal north As Double, ByVal lat0 As Double, ByVal lon0 As Double, ByVal k0 As Double, ByVal x0 As Double, ByVal y0 As Double, ByRef lat As Double, ByRef lon As Double)
            Dim e2 As Double = WgsF * (2 - WgsF)
            Dim ep2 As Double = e2 / (1 - e2)
            Dim e1 As Double = (1 - Math.Sqrt(1 - e2)) / (1 + Math.Sqrt(1 - e2))
            Dim m As Double = MeridianArc(lat0 * Math.PI / 180) + (north - y0) / k0
            Dim mu As Double = m / (WgsA * (1 - e2 / 4 - 3 * e2 * e2 / 64 - 5 * e2 ^ 3 / 256))
            Dim phi1 As Double = mu + (3 * e1 / 2 - 27 * e1 ^ 3 / 32) * Math.Sin(2 * mu) + (21 * e1 ^ 2 / 16 - 55 * e1 ^ 4 / 32) * Math.Sin(4 * mu) _
                + (151 * e1 ^ 3 / 96) * Math.Sin(6 * mu) + (1097 * e1 ^ 4 / 512) * Math.Sin(8 * mu)
            Dim c1 As Double = ep2 * Math.Cos(phi1) ^ 2
            Dim t1 As Double = Math.Tan(phi1) ^ 2
            Dim n1 As Double = WgsA / Math.Sqrt(1 - e2 * Math.Sin(phi1) ^ 2)
            Dim r1 As Double = WgsA * (1 - e2) / (1 - e2 * Math.Sin(phi1) ^ 2) ^ 1.5
            Dim d As Double = (east - x0) / (n1 * k0)
            Dim phi As Double = phi1 - (n1 * Math.Tan(phi1) / r1) * (d * d / 2 - (5 + 3 * t1 + 10 * c1 - 4 * c1 * c1 - 9 * ep2) * d ^ 4 / 24 _
                + (61 + 90 * t1 + 298 * c1 + 45 * t1 * t1 - 252 * ep2 - 3 * c1 * c1) * d ^ 6 / 720)
            lat = phi * 180 / Math.PI
            lon = lon0 + (d - (1 + 2 * t1 + c1) * d ^ 3 / 6 + (5 - 2 * c1 + 28 * t1 - 3 * c1 * c1 + 8 * ep2 + 24 * t1 * t1) * d ^ 5 / 120) / Math.Cos(phi1) * 180 / Math.PI
        End Sub

#End Region

#Region "Waypoints"

        ''' <summary>
        ''' Adds a waypoint (position as given, altitude -777 = unknown) and returns its number.
        ''' </summary>
        Public Function oziCreateWP(ByVal Name As String, ByVal Symbol As Integer, ByVal lat As Double, ByVal lon As Double, ByVal Altitude As Double, ByVal wpDate As Double,
                                    ByVal MapDisplayFormat As Integer, ByVal PointerDirection As Integer, ByVal GarminDisplayFormat As Integer, ByVal ForeColor As Integer, ByVal BackColor As Integer,
                                    ByVal ProximityDistance As Integer, ByVal Description As String, ByVal FontSize As Integer, ByVal FontStyle As Integer, ByVal SymbolSize As Integer) As Integer
            Waypoints.Add(New StandInWaypoint With {.Name = Name, .Symbol = Symbol, .Lat = lat, .Lon = lon, .Altitude = Altitude, .Description = Description,
                          .MapDisplayFormat = MapDisplayFormat, .ForeColor = ForeColor, .BackColor = BackColor, .ProximityDistance = ProximityDistance, .FontSize = FontSize, .FontStyle = FontStyle, .SymbolSize = SymbolSize})
            Return Waypoints.Count
        End Function

        ''' <summary>
        ''' The number of the first waypoint of that name, 0 when there is none.
        ''' </summary>
        Public Function oziGetWpNumberFromName(ByVal Name As String) As Integer
            Return Waypoints.FindIndex(Function(w) w.Name = Name) + 1
        End Function

        Public Function oziDeleteWpByName(ByVal Name As String) As Integer
            Dim i As Integer = Waypoints.FindIndex(Function(w) w.Name = Name)
            If i < 0 Then Return -1
            Waypoints.RemoveAt(i)
            Return 0
        End Function

        ''' <summary>
        ''' Writes the waypoints as a .wpt file: 4 header lines, then one line for each waypoint
        ''' (number, name, lat, lon, date, symbol, status, display format, colours, description,
        ''' pointer, Garmin format, proximity, altitude, font size, font style, symbol size).
        ''' </summary>
        Public Function oziSaveWPfile(ByVal FileName As String) As Integer
            Dim sb As New Text.StringBuilder
            sb.Append("OziExplorer Waypoint File Version 1.1" & vbCrLf & "WGS 84" & vbCrLf & "Reserved 2" & vbCrLf & "Reserved 3" & vbCrLf)
            For i As Integer = 0 To Waypoints.Count - 1
                Dim w As StandInWaypoint = Waypoints(i)
                sb.Append(String.Format(inv, "{0},{1},{2:0.000000},{3:0.000000},,{4},1,{5},{6},{7},{8},0,0,{9},{10},{11},{12},{13}", i + 1, w.Name, w.Lat, w.Lon, w.Symbol,
                          w.MapDisplayFormat, w.ForeColor, w.BackColor, w.Description, w.ProximityDistance, w.Altitude, w.FontSize, w.FontStyle, w.SymbolSize) & vbCrLf)
            Next
            File.WriteAllText(FileName, sb.ToString)
            Return 0
        End Function

#End Region

#Region "Tracks"

        Private Function GetTrack(ByVal TrackNum As Integer) As StandInTrack
            If Not Tracks.ContainsKey(TrackNum) Then Tracks(TrackNum) = New StandInTrack
            Return Tracks(TrackNum)
        End Function

        ''' <summary>
        ''' Loads a .plt file into track TrackNum: the 5th line gives width, colour and name, points
        ''' ("lat,lon,brk,alt") follow the 6th line.
        ''' </summary>
        Public Function oziLoadTrackFile(ByVal TrackNum As Integer, ByVal FileName As String) As Integer
            If Not File.Exists(FileName) Then Return -1
            Dim lines() As String = File.ReadAllLines(FileName)
            Dim trk As StandInTrack = GetTrack(TrackNum)
            trk.Points.Clear()
            If lines.Length > 4 Then
                Dim h() As String = lines(4).Split(","c)
                If h.Length > 3 Then
                    Integer.TryParse(h(1), trk.Width)
                    Integer.TryParse(h(2), trk.Colour)
                    trk.Name = h(3)
                End If
            End If
            For i As Integer = 6 To lines.Length - 1
                Dim f() As String = lines(i).Split(","c)
                Dim p As New StandInTrackPoint
                If f.Length > 1 AndAlso Double.TryParse(f(0), NumberStyles.Float, inv, p.Lat) AndAlso Double.TryParse(f(1), NumberStyles.Float, inv, p.Lon) Then
                    If f.Length > 2 Then Integer.TryParse(f(2).Trim, p.Brk)
                    If f.Length > 3 Then Double.TryParse(f(3), NumberStyles.Float, inv, p.Alt)
                    trk.Points.Add(p)
                End If
            Next
            Return 0
        End Function

        Public Function oziSaveTrackFile(ByVal TrackNum As Integer, ByVal FileName As String) As Integer
            Dim trk As StandInTrack = GetTrack(TrackNum)
            Dim sb As New Text.StringBuilder
            sb.Append("OziExplorer Track Point File Version 2.0" & vbCrLf & "WGS 84" & vbCrLf & "Altitude is in Feet" & vbCrLf & "Reserved 3" & vbCrLf)
            sb.Append("0," & trk.Width & "," & trk.Colour & "," & trk.Name & ",0" & vbCrLf & trk.Points.Count & vbCrLf)
            For Each p As StandInTrackPoint In trk.Points
                sb.Append(String.Format(inv, "{0},{1},{2},{3}", p.Lat, p.Lon, p.Brk, p.Alt) & vbCrLf)
            Next
            File.WriteAllText(FileName, sb.ToString)
            Return 0
        End Function

        Public Function oziClearTrack(ByVal TrackNum As Integer) As Integer
            GetTrack(TrackNum).Points.Clear()
            Return 0
        End Function

        Public Function oziSetTrackColor(ByVal TrackNum As Integer, ByVal Color As Integer) As Integer
            GetTrack(TrackNum).Colour = Color
            Return 0
        End Function

        Public Function oziSetTrackWidth(ByVal TrackNum As Integer, ByVal Width As Integer) As Integer
            GetTrack(TrackNum).Width = Width
            Return 0
        End Function

        ' Display only: nothing to draw here.
        Public Function oziShowTrack(ByVal TrackNum As Integer) As Integer
            Return 0
        End Function

        Public Function oziShowAllTracks() As Integer
            Return 0
        End Function

        Public Function oziRefreshMap() As Integer
            Return 0
        End Function

        Public Function oziCenterMapAtPosition(ByVal lat As Double, ByVal lon As Double) As Integer
            Return 0
        End Function

#End Region

#Region "Map"

        ''' <summary>
        ''' Saves the current map as a .map text: a copy of the map file that the input named, or
        ''' a plain WGS 84 UTM map about 22 km across around the fix (its image name changes with
        ''' the fix rounded to 0.1 degree, so callers see a new map when the fix moves on).
        ''' </summary>
        Public Function oziSaveMap(ByVal FileName As String) As Integer
            If mapFile <> "" AndAlso File.Exists(mapFile) Then
                File.Copy(mapFile, FileName, True)
                Return 0
            End If
            Dim cLat As Double = Math.Round(fixLat, 1)
            Dim cLon As Double = Math.Round(fixLon, 1)
            Dim sb As New Text.StringBuilder
            sb.Append("OziExplorer Map Data File Version 2.2" & vbCrLf & "Stand-in UTM map" & vbCrLf)
            sb.Append(String.Format(inv, "standin_{0:0.0}_{1:0.0}.png", cLat, cLon) & vbCrLf)
            sb.Append("1 ,Map Code," & vbCrLf & "WGS 84,WGS 84,   0.0000,   0.0000,WGS 84" & vbCrLf)
            sb.Append("Map Projection,(UTM) Universal Transverse Mercator,PolyCal,No,AutoCalOnly,No,BSBUseWPX,No" & vbCrLf)
            sb.Append("Projection Setup,,,,,,,,,," & vbCrLf & "MMPNUM,4" & vbCrLf)
            sb.Append(String.Format(inv, "MMPLL,1,{0:0.000000},{1:0.000000}", cLon - 0.15, cLat + 0.1) & vbCrLf)
            sb.Append(String.Format(inv, "MMPLL,2,{0:0.000000},{1:0.000000}", cLon + 0.15, cLat + 0.1) & vbCrLf)
            sb.Append(String.Format(inv, "MMPLL,3,{0:0.000000},{1:0.000000}", cLon + 0.15, cLat - 0.1) & vbCrLf)
            sb.Append(String.Format(inv, "MMPLL,4,{0:0.000000},{1:0.000000}", cLon - 0.15, cLat - 0.1) & vbCrLf)
            File.WriteAllText(FileName, sb.ToString)
            Return 0
        End Function

#End Region

#Region "Clicks"

        Public Function oziObjectClickON(ByVal cb As OziMapObjectClickCallback) As Integer
            objectClickCb = cb
            Return 0
        End Function

        Public Function oziObjectClickOFF() As Integer
            objectClickCb = Nothing
            Return 0
        End Function

        Public Function oziMapSingleClickON(ByVal cb As OziMapSingleClickCallback) As Integer
            mapClickCb = cb
            Return 0
        End Function

        Public Function oziMapSingleClickOFF() As Integer
            mapClickCb = Nothing
            Return 0
        End Function

        ' A click reaches the kept callback (if any) with the position, its UTM zone text and grid.
        Private Sub FireMapClick(ByVal lat As Double, ByVal lon As Double)
            Dim cb As OziMapSingleClickCallback = mapClickCb
            If cb Is Nothing Then Exit Sub
            Dim zonePtr As IntPtr, east, north As Double
            oziConvertLL2Grid(1, lat, lon, "WGS 84", zonePtr, east, north, 0, 0, 0, 0, 0, 0, 0)
            cb("Map", 0, 0, lat, lon, Marshal.PtrToStringAnsi(zonePtr), east, north)
        End Sub

        Private Sub FireObjectClick(ByVal name As String)
            Dim cb As OziMapObjectClickCallback = objectClickCb
            Dim i As Integer = oziGetWpNumberFromName(name) - 1
            If cb Is Nothing Or i < 0 Then Exit Sub
            Dim w As StandInWaypoint = Waypoints(i)
            Dim zonePtr As IntPtr, east, north As Double
            oziConvertLL2Grid(1, w.Lat, w.Lon, "WGS 84", zonePtr, east, north, 0, 0, 0, 0, 0, 0, 0)
            cb("Waypoint", w.Lat, w.Lon, Marshal.PtrToStringAnsi(zonePtr), east, north, w.Name)
        End Sub

#End Region

#Region "Input and position feed"

        ''' <summary>
        ''' Switches the moving-map position feed on: from now on the input file is polled every
        ''' 500 ms on the UI thread, and each poll and each input writes Main's position fields.
        ''' </summary>
        Public Function oziPositionFeedON() As Integer
            feedOn = True
            If pollTimer Is Nothing Then
                pollTimer = New System.Windows.Forms.Timer With {.Interval = 500}
                pollTimer.Start()
            End If
            PollInput()
            Return 0
        End Function

        ''' <summary>
        ''' Switches the position feed off; the input is still read (clicks still fire).
        ''' </summary>
        Public Function oziPositionFeedOFF() As Integer
            feedOn = False
            Return 0
        End Function

        Private Sub pollTimer_Tick(sender As Object, e As EventArgs) Handles pollTimer.Tick
            PollInput()
        End Sub

        ' Reads the input file when it has changed: only its new complete lines when lines were
        ' added at the end, else all of it. Then the feed writes Main's fields.
        Private Sub PollInput()
            Dim path As String = Environment.GetEnvironmentVariable(InputVariable)
            Dim text As String = ""
            Try
                If Not String.IsNullOrEmpty(path) AndAlso File.Exists(path) Then text = File.ReadAllText(path)
            Catch ex As IOException
                Exit Sub
            End Try
            text = text.Substring(0, text.LastIndexOf(vbLf) + 1)
            If text <> lastInput Then
                Dim added As String = text
                If lastInput <> "" AndAlso text.StartsWith(lastInput) Then added = text.Substring(lastInput.Length)
                lastInput = text
                oziStandInInput(added)
            ElseIf feedOn Then
                WriteFeed()
            End If
        End Sub

        ''' <summary>
        ''' Takes input lines as if they had just been written to the input file (see
        ''' README-input.md): each line is carried out in order, each click line fires once.
        ''' </summary>
        Public Sub oziStandInInput(ByVal text As String)
            For Each line As String In text.Split(New Char() {ChrW(10), ChrW(13)}, StringSplitOptions.RemoveEmptyEntries)
                Dim f() As String = line.Trim.Split(New Char() {" "c, ChrW(9)}, StringSplitOptions.RemoveEmptyEntries)
                If f.Length = 0 OrElse f(0).StartsWith("#") Then Continue For
                Dim rest As String = line.Trim.Substring(f(0).Length).Trim
                Dim n() As Double = f.Skip(1).Select(Function(s) ToNumber(s)).ToArray
                Select Case f(0).ToLower
                    Case "fix"
                        If n.Length < 2 Then Continue For
                        fixLat = n(0)
                        fixLon = n(1)
                        fixAlt = If(n.Length > 2, n(2), 0)
                        fixSpeed = If(n.Length > 3, n(3), 0)
                        fixTrack = If(n.Length > 4, n(4), 0)
                    Case "magvar"
                        If n.Length > 0 Then magVar = n(0)
                    Case "goto"
                        gotoName = rest
                    Case "map"
                        mapFile = rest
                    Case "wpt"
                        If f.Length < 4 Then Continue For
                        Dim name As String = String.Join(" ", f, 1, f.Length - 3)
                        Dim i As Integer = oziGetWpNumberFromName(name) - 1
                        If i < 0 Then
                            oziCreateWP(name, -1, n(n.Length - 2), n(n.Length - 1), -777, -1, -1, -1, -1, -1, -1, 0, "", -1, -1, -1)
                        Else
                            Waypoints(i).Lat = n(n.Length - 2)
                            Waypoints(i).Lon = n(n.Length - 1)
                        End If
                    Case "mapclick"
                        If n.Length > 1 Then FireMapClick(n(0), n(1))
                    Case "objectclick"
                        FireObjectClick(rest)
                End Select
            Next
            If feedOn Then WriteFeed()
        End Sub

        Private Function ToNumber(ByVal s As String) As Double
            Dim d As Double
            Double.TryParse(s, NumberStyles.Float, inv, d)
            Return d
        End Function

        ' Main's moving-map fields: position, altitude m, speed km/h, track and bearing in degrees
        ' true, and the navigated waypoint's name and distance (m). No waypoint: "", 0, 0.
        Private Sub WriteFeed()
            Main._Lat = fixLat
            Main._Lon = fixLon
            Main._Altitude = fixAlt
            Main._Speed = fixSpeed
            Main._Track = fixTrack
            Main._MagVar = magVar
            Dim i As Integer = If(gotoName = "", -1, oziGetWpNumberFromName(gotoName) - 1)
            If i < 0 Then
                Main._WptName = ""
                Main._Dist = 0
                Main._Bearing = 0
            Else
                Main._WptName = Waypoints(i).Name
                Main._Dist = Maths.distHaversine(fixLat, fixLon, Waypoints(i).Lat, Waypoints(i).Lon)
                Main._Bearing = Maths.gcbearing(fixLat, fixLon, Waypoints(i).Lat, Waypoints(i).Lon) Mod 360
            End If
        End Sub

#End Region

    End Module

End Namespace
