Option Compare Text

Imports System.IO
Imports System.Text
Imports System.Xml
Imports System.Security.Cryptography
Imports OziDotNet.OziDotNetWrapper
Imports System.Drawing.Drawing2D
Imports System.Net.Mail
Imports System.Runtime.InteropServices

''' <summary>
''' Public module, so its members are called unqualified from the rest of the program. Most routines
''' read and write shared state on Main and in the fields below, so call order matters: for example,
''' the degree-per-km scales must be calibrated before any of the flat-offset drawing routines run.
''' </summary>
Public Module Maths

    Public UTMfixed As utmPts
    ''' <summary>
    ''' Holds the last point computed by projectWpt, which returns this same field.
    ''' </summary>
    Public projected As pWpts
    ''' <summary>
    ''' Result slot for vincDir; Calibration3, Calibration4 and WptLocation_backup read its lat and
    ''' lon straight after calling vincDir. When vincDir does not converge it leaves the previous
    ''' values here.
    ''' </summary>
    Public vinDirect As pWpts
    Public lastGroup As Integer
    Public d1 As Double
    Public d2 As Double
    Public d3 As Double
    Public rainbow As System.Drawing.Color
    ''' <summary>
    ''' Text buffer for an OziExplorer track file. PrepPlot and prepPlot3 reset it with a header,
    ''' writePlot appends one point line, and writePlotLine overwrites it with a single point line.
    ''' Callers then write it to a temporary .plt file.
    ''' </summary>
    Public plotStr As String
    ''' <summary>
    ''' Second track buffer, reset by prepPlot2 and appended to by writePlot2, so a second track can
    ''' be built alongside plotStr; drawMtarget writes here.
    ''' </summary>
    Public plotStr2 As String
    ''' <summary>
    ''' Corners 1 to 4 are filled from the first four MMPLL rows in mapDetails; checkMapTooWide
    ''' measures corner 1 against corners 2 and 4.
    ''' </summary>
    Public mapCorner1 As New mapCorners
    Public mapCorner2 As New mapCorners
    Public mapCorner3 As New mapCorners
    Public mapCorner4 As New mapCorners
    Public ctr As Integer = 1

    Sub functTimer()
        Dim lOld3 As Date
        lOld3 = Now
        Now.Subtract(lOld3)

    End Sub

    ''' <summary>
    ''' Copies user settings into Main fields and resolves the save and log folders. SaveFolder is
    ''' used only if it already exists; otherwise saves go to a Saves folder beside the executable.
    ''' Both paths end in a backslash so callers can append file names directly, and both folders
    ''' are created if missing.
    ''' </summary>
    Public Sub updateVars()
        Main._AltUnits = My.Settings.AltitudeUnits
        Main._SpeedUnits = My.Settings.SpeedUnits
        Main._DTGUnits = My.Settings.DTGUnits
        Main._magTrue = My.Settings.magtrue
        Main._userMagVar = My.Settings.magVar
        Main.OTL_Key = My.Settings.OTL_Key
        Main.OTL_Id = My.Settings.OTL_Id
        Main._ArrowAMax = My.Settings.arrowAMax
        Main._ArrowAMin = My.Settings.arrowAMin
        Main._windColumnorder = My.Settings.WindColumnOrder

        Main.saveData = My.Settings.SaveFolder + "\"
        If Not Directory.Exists(Main.saveData) Then
            Main.saveData = Windows.Forms.Application.StartupPath.ToString + "\Saves\"
        End If

        Main.logData = Windows.Forms.Application.StartupPath.ToString + "\Logs\"

        ' create directories is needed
        If Not Directory.Exists(Main.saveData) Then
            Directory.CreateDirectory(Main.saveData)
        End If
        If Not Directory.Exists(Main.logData) Then
            Directory.CreateDirectory(Main.logData)
        End If
    End Sub

    ''' <summary>
    ''' Reads the OziExplorer version string and stops the program when it is older than 3.95.5m.
    ''' The string is split into its numeric part and one trailing letter; "3.95.5m" gives "3.95.5"
    ''' and "m". Nothing happens when Main.OEfound is False or the string is empty. Main.VCdone is
    ''' set True only when the version is accepted.
    ''' </summary>
    Public Sub versionCheck()

        ' get oe version
        Dim oeVer As String
        Dim ptr As IntPtr

        If Main.OEfound Then

            ' The version text comes back through an unmanaged pointer and is read as exactly
            ' Main.dataLength ANSI bytes.
            OziDotNet.oziGetOziVersion(ptr, Main.dataLength)
            oeVer = Runtime.InteropServices.Marshal.PtrToStringAnsi(ptr, Main.dataLength)

            If Not String.IsNullOrEmpty(oeVer) Then
                Dim oeVerNum As String
                Dim oeVerLet As String
                ' The final character is always taken as the release letter, whatever it is, and
                ' the rest as the number.
                oeVerNum = oeVer.Substring(0, oeVer.Length - 1)
                oeVerLet = oeVer.Substring(oeVer.Length - 1)

                Dim otVerNum As String = "3.95.5"
                Dim otVerLet As String = "m"


                Try
                    ' The oe string might be "3.95.3" with no second part
                    If Not oeVerNum.Contains(".") Then
                        ' Version.Parse needs at least two numeric parts, so a bare "4" becomes
                        ' "4.0" before parsing.
                        oeVerNum = String.Concat(oeVerNum, ".0")
                    End If

                    ' set missing components to zero
                    Dim parts As String() = oeVerNum.Split("."c)
                    ' Empty parts become "0" so the string stays parsable: "3..5" turns into
                    ' "3.0.5".
                    For i As Integer = 0 To parts.Length - 1
                        If String.IsNullOrEmpty(parts(i)) Then
                            parts(i) = "0"
                        End If
                    Next
                    oeVerNum = String.Join(".", parts)


                    ' Version compares part by part as numbers, so 3.100 counts as newer than
                    ' 3.95, unlike a plain string comparison.
                    Dim oeInfo = Version.Parse(oeVerNum)
                    Dim otInfo = Version.Parse(otVerNum)

                    ' Compare versions
                    If oeInfo < otInfo Then
                        ' Old version - show error and exit
                        ShowVersionError(oeVer, otVerNum & otVerLet)

                    ElseIf oeInfo > otInfo Then
                        ' Newer version
                        Main.VCdone = True

                    Else
                        ' The major components are equal, compare release types
                        Dim oe_type As String = oeVerLet
                        Dim ot_type As String = otVerLet
                        ' Under Option Compare Text this comparison ignores case, so "M" and "m"
                        ' are equal and accepted. Example: "3.95.5k" has the same numbers as the
                        ' required version, "k" sorts before "m", and the error is shown.
                        If oe_type < ot_type Then
                            ' Letter portion in alphabetical order, e.g. K less than M. Old version
                            ' - show error and exit
                            ShowVersionError(oeVer, otVerNum & otVerLet)
                        Else
                            ' Newer or the same version
                            Main.VCdone = True
                        End If

                    End If


                Catch ex As Exception
                    ' A parse failure is handled like an unsupported version: the user sees the
                    ' raw string, VCdone is cleared and the program is asked to exit.
                    MsgBox("Error comparing versions: " + ex.Message + Environment.NewLine + "Version string: " + oeVer)
                    Main.VCdone = False
                    Application.Exit()
                End Try

            End If

        End If
    End Sub

    ''' <summary>
    ''' Tells the user which version is installed and which is required, clears Main.VCdone and asks
    ''' the application to exit. Application.Exit returns to its caller, so statements after this
    ''' call in versionCheck still run before the message loops close.
    ''' </summary>
    Private Sub ShowVersionError(ByVal currentVer As String, ByVal requiredVer As String)
        MsgBox(
            "Sorry, you are running version " & currentVer & " of Oziexplorer." & Environment.NewLine & _
            "Ozitarget requires version " & requiredVer & " or greater." & Environment.NewLine & _
            "oziTarget will now exit")

        Main.VCdone = False
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Assigns fixed OziExplorer track numbers to the Main.Txx slots that other routines pass to
    ''' oziClearTrack, oziLoadTrackFile and oziShowTrack; navTransit, for example, draws into
    ''' Main.T07, number 110. Each slot gets a distinct number.
    ''' </summary>
    Public Sub changeTracks()
        Main.T08 = 101 'wptId
        Main.T09 = 102 'turnMarksB
        Main.T10 = 103 'turnMarksA
        Main.T11 = 104 'wind
        Main.T12 = 105 'F1
        Main.T13 = 106 'F2
        Main.T14 = 107 'F3
        Main.T15 = 108 'CPA
        Main.T16 = 109 'DROP
        Main.T07 = 110 'Transit
        Main.T06 = 111 'arcTrkPoint
        Main.T05 = 112 'runLine
        Main.T04 = 113 'LRN
        Main.T35 = 114 'MTARGET
        Main.T03 = 115 'HWZ
        Main.T36 = 116 'metres
        Main.T37 = 117 'R1
        Main.T38 = 118 'R2
        Main.T39 = 119 'R3
        Main.T40 = 120 'azimuth
        Main.T41 = 121 'NDB
        Main.T42 = 122 'VOR
        Main.T43 = 123 'TACAN
        Main.T44 = 124 ' A
        Main.T45 = 125 ' B
        Main.T46 = 126 ' C
        Main.T47 = 127 ' D
        Main.T48 = 128 ' E
        Main.T49 = 129 ' F
        Main.T50 = 130 ' G
        Main.T18 = 150 'PH cycle
        Main.T17 = 300 'calib
        Main.T23 = 451

    End Sub

    ''' <summary>
    ''' Makes sure a form lies inside the combined working area of all screens. If any part is
    ''' outside, the form is moved: its left edge is clamped so the full width fits between the
    ''' desktop's left and right edges, and its top is set to 50 pixels.
    ''' </summary>
    Public Sub CheckAndCenterForm(ByVal form As Form)
        ' Make sure the form is on the screen - reset if not
        Dim allScreens As Screen() = Screen.AllScreens()
        Dim desktopBounds As Rectangle = Rectangle.Empty

        For Each scr As Screen In allScreens
            desktopBounds = Rectangle.Union(desktopBounds, scr.WorkingArea)
        Next
        Dim p As Rectangle = New Rectangle(form.Left, form.Top, form.Width, form.Height)
        If Not desktopBounds.Contains(p) Then
            Dim x As Integer = Math.Max(desktopBounds.Left, Math.Min(desktopBounds.Right - form.Width, form.Left))
            Dim y As Integer = Math.Max(desktopBounds.Top, Math.Min(desktopBounds.Bottom - form.Height, form.Top))

            form.Location = New Point(x, 50)
        End If

    End Sub

    Public Sub dlog(ByVal x As String)
        ' for debugging
    End Sub

    ''' <summary>
    ''' Input is metres. Returns whole feet when AltitudeUnits is "Feet", otherwise whole metres.
    ''' Example: 1000 m gives 3281 in feet mode.
    ''' </summary>
    Public Function displayAltitude(ByVal alt As Double) As Double
        If My.Settings.AltitudeUnits = "Feet" Then
            alt = Math.Round(m2f(alt), 0)
        Else
            alt = Math.Round(alt, 0)
        End If

        Return alt

    End Function

    ''' <summary>
    ''' Same rounding as displayAltitude but driven by the separate aglUnits setting, so height
    ''' above ground can use different units from altitude.
    ''' </summary>
    Public Function displayAgl(ByVal alt As Double) As Double
        If My.Settings.aglUnits = "Feet" Then
            alt = Math.Round(m2f(alt), 0)
        Else
            alt = Math.Round(alt, 0)
        End If
        Return alt
    End Function


    ''' <summary>
    ''' Degrees to radians: 180 becomes π. The geometry routines below rely on it.
    ''' </summary>
    Public Function degtorad(ByVal x As Double) As Double
        x = (x/180)*Math.PI

        Return x
    End Function

    Public Function radtodeg(ByVal x As Double) As Double

        x = (x/Math.PI)*180

        Return x
    End Function

    ''' <summary>
    ''' Input is km/h. Returns knots when SpeedUnits is "Knots", otherwise the km/h value unchanged.
    ''' Example: 100 km/h gives about 54 kts.
    ''' </summary>
    Public Function speedConv(ByVal speed As Double) As Double
        If My.Settings.SpeedUnits = "Knots" Then
            speed = kph2kts(speed)
        End If

        Return speed

    End Function

    ''' <summary>
    ''' Converts with m2nm when DTGUnits is "Nm" and relabels the DTG and CPA captions on Main. In
    ''' every other case the value passes through unchanged and the captions read Km.
    ''' </summary>
    Public Function dtgConv(ByVal dtg As Double) As Double
        If My.Settings.DTGUnits = "Nm" Then
            dtg = m2nm(dtg)
            Main.f3L.Text = "DTG (Nm)"
            Main.f13L.Text = "CPA (Nm)"
        Else
            Main.f3L.Text = "DTG (Km)"
            Main.f13L.Text = "CPA (Km)"
        End If

        Return dtg
    End Function

    'conversion functions

    Public Function m2km(ByVal x As Double)
        ' Metres to kilometres: 2500 becomes 2.5. Like the other converters here it has no
        ' declared return type, so the result comes back as Object and is converted at the caller.
        x = x/1000
        Return x
    End Function

    Public Function km2m(ByVal x As Double)

        x = x*1000
        Return x
    End Function

    Public Function m2f(ByVal x As Double)

        ' Metres to feet: 100 m gives about 328.08 ft.
        x = x*3.2808399
        Return x
    End Function

    Public Function f2m(ByVal x As Double)
        x = x*0.3048
        Return x
    End Function

    Public Function ms2kph(ByVal x As Double)
        x = x*3.6
        Return x
    End Function

    Public Function ms2kts(ByVal x As Double)
        ' m/s to knots: 10 m/s gives about 19.44 kts.
        x = x*1.94384449
        Return x
    End Function

    Public Function kph2ms(ByVal x As Double)
        x = x/3.6
        Return x
    End Function

    Public Function kph2kts(ByVal x As Double)
        x = x * 0.539957 'divide by 1.852
        Return x
    End Function

    Public Function kts2ms(ByVal x As Double)
        x = x * 0.514444
        Return x
    End Function

    Public Function kts2kph(ByVal x As Double)
        x = x * 1.852
        Return x
    End Function

    Public Function m2nm(ByVal x As Double)
        x = x * 0.539956803
        Return x
    End Function

    Public Function nm2km(ByVal x As Double)
        x = x * 1.852
        Return x
    End Function

    Public Function nm2m(ByVal x As Double)
        x = x * 1852
        Return x
    End Function

    Public Function fpm2ms(ByVal x As Double)
        ' Feet per minute to metres per second: divide by 60 for feet per second, then convert
        ' feet to metres. Example: 600 fpm is 10 ft/s, which is 3.048 m/s.
        x = (x / 60)
        x = f2m(x)
        Return x
    End Function

    ''' <summary>
    ''' Zero latitude counts as south, because only values strictly above zero are N. The letter is
    ''' also stored in Main.mapNS.
    ''' </summary>
    Public Function NorthSouth(ByVal lat As Double) As String
        Dim yy As String
        If lat > 0 Then
            yy = "N"
        Else
            yy = "S"
        End If
        Main.mapNS = yy
        Return yy

    End Function
    ''' <summary>
    ''' Zero longitude counts as east, since only negative values are W. The letter is also stored
    ''' in Main.mapEW.
    ''' </summary>
    Public Function EastWest(ByVal lon As Double) As String
        Dim yy As String
        If lon < 0 Then
            yy = "W"
        Else
            yy = "E"
        End If
        Main.mapEW = yy
        Return yy
    End Function
    ''' <summary>
    ''' Rounds a direction to one decimal when DirPrecision is "0.0", otherwise to a whole degree.
    ''' Math.Round uses banker's rounding, so 2.5 becomes 2.
    ''' </summary>
    Public Function precision(ByVal x As Double) As Double
        If My.Settings.DirPrecision = "0.0" Then
            x = Math.Round(x, 1)
        Else
            x = Math.Round(x, 0)
        End If
        Return x
    End Function

    ''' <summary>
    ''' Waypoint record; easting and northing are kept as text, while position and elevation are
    ''' numbers.
    ''' </summary>
    Public Structure WPTdata
        Dim Zone As String
        Dim Name As String
        Dim lat As Double
        Dim lon As Double
        Dim east As String
        Dim north As String
        Dim elev As Double
        Dim wpNumber As Integer
    End Structure

    ''' <summary>
    ''' Great-circle distance in metres on a sphere of radius 6,371,000 m by the haversine formula.
    ''' Both longitudes are negated, but only their difference is used and its half-angle sine is
    ''' squared, so the flip does not change the result. Example: one degree of latitude along a
    ''' meridian gives about 111,195 m.
    ''' </summary>
    Public Function distHaversine(ByVal lat_a As Double, ByVal lon_a As Double, ByVal lat_b As Double, ByVal lon_b As Double) As Double

        lat_a = degtorad(lat_a)
        lat_b = degtorad(lat_b)
        lon_a = degtorad(lon_a*-1)
        lon_b = degtorad(lon_b*-1)

        Dim dLat As Double
        Dim dLon As Double

        dLat = lat_b - lat_a
        dLon = lon_b - lon_a

        Dim d As Double
        d = 6371000*2*Math.Asin(Math.Sqrt((Math.Sin(dLat/2))^2 + Math.Cos(lat_a)*Math.Cos(lat_b)*(Math.Sin(dLon/2))^2))

        Return d

    End Function

    ''' <summary>
    ''' Initial great-circle course in degrees from A to B. Longitudes are negated so west counts
    ''' positive, the sign convention this atan2 formula is written for.
    ''' </summary>
    Public Function gcbearing(ByVal lat_a As Double, ByVal lon_a As Double, ByVal lat_b As Double, ByVal lon_b As Double) As Double

        lat_a = degtorad(lat_a)
        lat_b = degtorad(lat_b)
        lon_a = degtorad(lon_a*-1)
        lon_b = degtorad(lon_b*-1)

        Dim Bd As Double
        ' At a pole every direction is the same. The formula gives π (180°) from the north pole,
        ' where the sine is 1, and 2π (360°) from the south pole, where it is -1.
        If Math.Abs(Math.Cos(lat_a)) < 1.0E-16 Then
            Bd = ((3 - Math.Sin(lat_a))*Math.PI)/2
            Bd = radtodeg(Bd)
        Else
            ' atan2 returns -π..π; Modcrs shifts it into the positive range before the degree
            ' conversion.
            Bd = Modcrs(Math.Atan2(Math.Sin(lon_a - lon_b)*Math.Cos(lat_b),
            Math.Cos(lat_a)*Math.Sin(lat_b) - Math.Sin(lat_a)*Math.Cos(lat_b)*Math.Cos(lon_a - lon_b)))
            Bd = radtodeg(Bd)
        End If

        Return Bd

    End Function

    ''' <summary>
    ''' Normalises an angle in radians into the range above 0 up to 2π. Example: -π/2 gives 2π -
    ''' md(2.5π, 2π) = 2π - 0.5π = 1.5π, i.e. 270°. An input of 0 comes back as 2π, i.e. 360°.
    ''' </summary>
    Public Function Modcrs(ByVal crs As Double) As Double

        Dim D2 As Double = 2*Math.PI
        Modcrs = D2 - md((D2 - crs), D2)
    End Function

    ''' <summary>
    ''' Floored modulo: Int rounds toward negative infinity, so the result takes the sign of X.
    ''' Example: md(-1, 4) = -1 - 4*Int(-0.25) = -1 + 4 = 3, where VB's Mod would give -1.
    ''' </summary>
    Public Function md(ByVal Y As Double, ByVal X As Double) As Double
        md = Y - X*Int(Y/X)
    End Function

    ''' <summary>
    ''' Projects from the current position Main._Lat/_Lon along bearingT degrees for distanceM
    ''' metres on a sphere of radius 6,378,137 m. It then drops a waypoint named "Projection" at the
    ''' result; nothing is returned.
    ''' </summary>
    Public Sub projectLL(ByVal bearingT As Double, ByVal distanceM As Double)
        ' convert to a point at distance distanceM and bearing bearingT
        Dim lat2 As Double
        Dim lon2 As Double

        Dim R As Double = 6378137 ' earth radius in meters
        Dim d As Double = distanceM

        Dim brng As Double = degtorad(bearingT)
        Dim lat1 As Double = degtorad(Main._Lat)
        Dim lon1 As Double = degtorad(Main._Lon)
        Dim dr As Double = d/R

        ' Spherical destination-point formula; d/R and dr are the same angular distance in
        ' radians.
        lat2 = Math.Asin(Math.Sin(lat1)*Math.Cos(d/R) + Math.Cos(lat1)*Math.Sin(dr)*Math.Cos(brng))
        lon2 = lon1 + Math.Atan2(Math.Sin(brng)*Math.Sin(dr)*Math.Cos(lat1),
            Math.Cos(dr) - Math.Sin(lat1)*Math.Sin(lat2))

        ' convert back to degrees
        lat2 = radtodeg(lat2)
        lon2 = radtodeg(lon2)

        OziDotNet.oziCreateWP("Projection", -1, lat2, lon2, 50, -1, -1, -1, -1, -1, -1, 0, "Projection test", -1, -1, -1)

    End Sub

    ''' <summary>
    ''' Ellipsoidal distance in metres on WGS-84 by Vincenty's inverse method, rounded to the
    ''' millimetre. lambda is refined until successive values differ by less than 1e-12 or the pass
    ''' limit is reached. As a side effect it stores the forward azimuth, in radians, in fwdAz.
    ''' </summary>
    Public Function distVincenty(ByVal lat1 As Double, _
            ByVal lon1 As Double, _
            ByVal lat2 As Double, _
            ByVal lon2 As Double) As Double

        Dim a As Double = 6378137
        Dim b As Double = 6356752.314245
        Dim f As Double = 1 / 298.257223563 ' WGS-84 ellipsiod

        Dim L As Double = degtorad(lon2 - lon1)
        Dim U1 As Double = Math.Atan((1 - f) * Math.Tan(degtorad(lat1)))
        Dim U2 As Double = Math.Atan((1 - f) * Math.Tan(degtorad(lat2)))
        Dim sinU1 As Double = Math.Sin(U1)
        Dim cosU1 As Double = Math.Cos(U1)
        Dim sinU2 As Double = Math.Sin(U2)
        Dim cosU2 As Double = Math.Cos(U2)
        Dim cosSqAlpha As Double
        Dim sinSigma As Double
        Dim cos2SigmaM As Double
        Dim cosSigma As Double
        Dim sigma As Double
        Dim sinLambda As Double
        Dim cosLambda As Double

        Dim lambda As Double = L
        Dim lambdaP As Double
        Dim iterLimit As Integer = 10

        ' Interlocked.Decrement returns the new value, so starting from 10 the body runs at most
        ' nine times. iterLimit is left at 0 only when the limit, not convergence, ended the loop.
        Do While Math.Abs(lambda - lambdaP) > 1.0E-12 AndAlso _
                Threading.Interlocked.Decrement(iterLimit) > 0

            sinLambda = Math.Sin(lambda)
            cosLambda = Math.Cos(lambda)
            sinSigma = Math.Sqrt((cosU2 * sinLambda) * (cosU2 * sinLambda) + _
                    (cosU1 * sinU2 - sinU1 * cosU2 * cosLambda) * _
                    (cosU1 * sinU2 - sinU1 * cosU2 * cosLambda))

            ' Coincident points give a sinSigma of zero, which would otherwise divide into
            ' sinAlpha; the distance returned is 0.
            If sinSigma = 0 Then
                Return 0 'concentric points
            End If

            cosSigma = sinU1 * sinU2 + cosU1 * cosU2 * cosLambda
            sigma = Math.Atan2(sinSigma, cosSigma)
            Dim sinAlpha As Double = cosU1 * cosU2 * sinLambda / sinSigma
            cosSqAlpha = 1 - sinAlpha * sinAlpha

            cos2SigmaM = cosSigma - 2 * sinU1 * sinU2 / cosSqAlpha

            ' With both points on the equator cosSqAlpha is 0, the division above yields NaN, and
            ' the term is taken as 0.
            If Double.IsNaN(cos2SigmaM) Then
                cos2SigmaM = 0 ' line is N/S or on the equator
            End If

            Dim C As Double = f / 16 * cosSqAlpha * (4 + f * (4 - 3 * cosSqAlpha))
            lambdaP = lambda
            lambda = L + (1 - C) * f * sinAlpha * (sigma + C * _
                sinSigma * (cos2SigmaM + C * cosSigma * _
                (-1 + 2 * cos2SigmaM * cos2SigmaM)))
        Loop

        ' When the pass limit ends the loop, the function returns 1 instead of a computed
        ' distance.
        If iterLimit = 0 Then
            Return 1 'formula failed to converge
        End If


        ' WGS84    
        Dim uSq As Double = cosSqAlpha * (a * a - b * b) / (b * b)

        Dim A1 As Double = 1 + uSq / 16384 * (4096 + uSq * _
            (-768 + uSq * (320 - 175 * uSq)))

        Dim B1 As Double = uSq / 1024 * (256 + uSq * _
            (-128 + uSq * (74 - 47 * uSq)))

        Dim deltaSigma As Double = B1 * sinSigma * _
            (cos2SigmaM + B1 / 4 * (cosSigma * _
                (-1 + 2 * cos2SigmaM * cos2SigmaM) - _
                        B1 / 6 * cos2SigmaM * (-3 + 4 * _
                            sinSigma * sinSigma) * (-3 + 4 * cos2SigmaM * cos2SigmaM)))

        Dim S As Double = Math.Round(b * A1 * (sigma - deltaSigma), 3)
        ' fwdAz uses the final lambda and stays in radians, so callers wanting degrees must apply
        ' radtodeg. It is not written on the early-return paths.
        fwdAz = Math.Atan2(cosU2 * sinLambda, cosU1 * sinU2 - sinU1 * cosU2 * cosLambda)

        Return S

    End Function

    ''' <summary>
    ''' Same inverse method as distVincenty, with up to 99 passes and the shorter A and B series,
    ''' and it never touches fwdAz. Returns metres to the millimetre, 0 for coincident points and 1
    ''' when the pass limit is reached.
    ''' </summary>
    Public Function distVincenty2(ByVal lat_a As Double, _
                ByVal lon_a As Double, _
                ByVal lat_b As Double, _
                ByVal lon_b As Double) As Double

        Dim a As Double = 6378137
        Dim b As Double = 6356752.314245
        Dim f As Double = 1 / 298.257223563 ' WGS-84 ellipsiod


        Dim L As Double = degtorad(lon_b - lon_a)
        Dim U1 As Double = Math.Atan((1 - f) * Math.Tan(degtorad(lat_a)))
        Dim U2 As Double = Math.Atan((1 - f) * Math.Tan(degtorad(lat_b)))
        Dim sinU1 As Double = Math.Sin(U1)
        Dim cosU1 As Double = Math.Cos(U1)
        Dim sinU2 As Double = Math.Sin(U2)
        Dim cosU2 As Double = Math.Cos(U2)
        Dim cosSqAlpha As Double
        Dim sinSigma As Double
        Dim cos2SigmaM As Double
        Dim cosSigma As Double
        Dim sigma As Double
        Dim sinLambda As Double
        Dim cosLambda As Double

        Dim lambda As Double = L
        Dim lambdaP As Double
        Dim iterLimit As Integer = 100


        While Math.Abs(lambda - lambdaP) > 1.0E-12 AndAlso Threading.Interlocked.Decrement(iterLimit) > 0
            sinLambda = Math.Sin(lambda)
            cosLambda = Math.Cos(lambda)
            sinSigma = Math.Sqrt((cosU2 * sinLambda) * (cosU2 * sinLambda) + (cosU1 * sinU2 - sinU1 * cosU2 * cosLambda) * (cosU1 * sinU2 - sinU1 * cosU2 * cosLambda))
            If sinSigma = 0 Then
                Return 0
            End If
            cosSigma = sinU1 * sinU2 + cosU1 * cosU2 * cosLambda
            sigma = Math.Atan2(sinSigma, cosSigma)
            Dim sinAlpha As Double = cosU1 * cosU2 * sinLambda / sinSigma
            cosSqAlpha = 1 - sinAlpha * sinAlpha
            cos2SigmaM = cosSigma - 2 * sinU1 * sinU2 / cosSqAlpha
            If Double.IsNaN(cos2SigmaM) Then
                cos2SigmaM = 0
                ' line is N/S or on the equator
            End If
            Dim C As Double = f / 16 * cosSqAlpha * (4 + f * (4 - 3 * cosSqAlpha))
            lambdaP = lambda
            lambda = L + (1 - C) * f * sinAlpha * (sigma + C * sinSigma * (cos2SigmaM + C * cosSigma * (-1 + 2 * cos2SigmaM * cos2SigmaM)))

        End While

        If iterLimit = 0 Then

            Return 1
        End If


        ' WGS84 
        Dim uSq As Double = cosSqAlpha * (a * a - b * b) / (b * b)
        Dim A1 As Double = 1 + uSq / 256 * (64 + uSq * (-12 + 5 * uSq))
        Dim B1 As Double = uSq / 512 * (128 + uSq * (-64 + 37 * uSq))
        Dim deltaSigma As Double = B1 * sinSigma * (cos2SigmaM + B1 / 4 * (cosSigma * (-1 + 2 * cos2SigmaM * cos2SigmaM)))

        Return Math.Round(b * A1 * (sigma - deltaSigma), 3)
    End Function

    ''' <summary>
    ''' Latitude/longitude pair returned by the datum helpers WGS, WGStoMap and toMAP.
    ''' </summary>
    Public Structure datumConv
        Public lat As Double
        Public lon As Double

    End Structure

    ''' <summary>
    ''' Shared result slot filled by WGS, WGStoMap and toMAP. Each returns it by value; being a
    ''' structure, the caller gets its own copy, so a later call does not change a value already
    ''' returned.
    ''' </summary>
    Public llNew As Maths.datumConv

    ''' <summary>
    ''' Forward azimuth in radians from the last distVincenty run that reached the end of the
    ''' method.
    ''' </summary>
    Public fwdAz As Double

    ''' <summary>
    ''' Vincenty's direct method on WGS-84. From lat/lon in degrees, an initial bearing in degrees
    ''' and a distance in metres, it writes the destination, in degrees, to vinDirect. The work is
    ''' held in Decimal, with every Math call converting through Double. If 200 passes run without
    ''' convergence, vinDirect is not updated and keeps the previous point.
    ''' </summary>
    Public Sub vincDir(ByVal lat As Decimal, _
                ByVal lon As Decimal, _
                ByVal initialbearing As Double, _
                ByVal distance As Double)

        Dim lat1 As Decimal = degtorad(lat)
        Dim lon1 As Decimal = degtorad(lon)
        Dim tc1 As Decimal = degtorad(initialbearing)
        Dim dist As Decimal = distance
        Dim radiusEarthMetres As Decimal = 6378137
        Dim semiMinorMetres As Decimal = 6356752.314245D
        Dim f As Decimal = 1 / 298.257223563 ' WGS-84 ellipsiod

        Dim sinAlpha1 As Decimal = Math.Sin(tc1)
        Dim cosAlpha1 As Decimal = Math.Cos(tc1)
        Dim tanU1 As Decimal = (1 - f) * Math.Tan(lat1)
        Dim cosU1 As Decimal = 1 / Math.Sqrt(1 + tanU1 * tanU1)
        Dim sinU1 As Decimal = tanU1 * cosU1
        ' sigma1 is the angular distance on the auxiliary sphere from the equator to the start
        ' point, measured along the course.
        Dim sigma1 As Decimal = Math.Atan2(tanU1, cosAlpha1)
        Dim sinAlpha As Decimal = cosU1 * sinAlpha1
        Dim cosSqAlpha As Decimal = 1 - sinAlpha * sinAlpha
        Dim uSq As Decimal = cosSqAlpha * (radiusEarthMetres * radiusEarthMetres - semiMinorMetres * semiMinorMetres) / (semiMinorMetres * semiMinorMetres)
        Dim A As Decimal = 1 + uSq / 16384 * (4096 + uSq * (-768 + uSq * (320 - 175 * uSq)))
        Dim B As Decimal = uSq / 1024 * (256 + uSq * (-128 + uSq * (74 - 47 * uSq)))

        Dim cos2SigmaM As Decimal
        Dim sinSigma As Decimal
        Dim cosSigma As Decimal
        Dim deltaSigma As Decimal
        ' Starting value only; the first pass replaces sigma with dist/(b*A) plus deltaSigma.
        Dim sigma As Decimal = dist / (semiMinorMetres * radiusEarthMetres)
        Dim sigmaP As Decimal
        Dim iterations As Integer = 0

        ' Stops when sigma changes by less than 1e-13 between passes or after 200 passes.
        While System.Convert.ToDouble(Math.Abs(sigma - sigmaP)) > 1.0E-13 And iterations < 200

            iterations = iterations + 1

            cos2SigmaM = Math.Cos(2 * sigma1 + sigma)
            sinSigma = Math.Sin(sigma)
            cosSigma = Math.Cos(sigma)
            deltaSigma = B * sinSigma * (cos2SigmaM + B / 4 * (cosSigma * (-1 + 2 * cos2SigmaM * cos2SigmaM) - B / 6 * cos2SigmaM * (-3 + 4 * sinSigma * sinSigma) * (-3 + 4 * cos2SigmaM * cos2SigmaM)))

            sigmaP = sigma
            sigma = dist / (semiMinorMetres * A) + deltaSigma

        End While
        ' A count below 200 means the tolerance, not the pass limit, ended the loop.
        If iterations < 200 Then


            Dim tmp As Decimal = sinU1 * sinSigma - cosU1 * cosSigma * cosAlpha1
            Dim lat2 As Decimal = Math.Atan2(sinU1 * cosSigma + cosU1 * sinSigma * cosAlpha1, (1 - f) * Math.Sqrt(sinAlpha * sinAlpha + tmp * tmp))
            Dim lambda As Decimal = Math.Atan2(sinSigma * sinAlpha1, cosU1 * cosSigma - sinU1 * sinSigma * cosAlpha1)
            Dim C As Decimal = f / 16 * cosSqAlpha * (4 + f * (4 - 3 * cosSqAlpha))
            Dim L As Decimal = lambda - (1 - C) * f * sinAlpha * (sigma + C * sinSigma * (cos2SigmaM + C * cosSigma * (-1 + 2 * cos2SigmaM * cos2SigmaM)))
            ' Wraps the longitude into -π..π by adding 3π, taking Mod 2π and subtracting π.
            ' Example: lon1 + L = 3.5 rad gives (3.5 + 3π) Mod 2π - π, about -2.78, which equals
            ' 3.5 - 2π.
            Dim lon2 As Decimal = (lon1 + L + 3 * Math.PI) Mod (2 * Math.PI) - Math.PI
            Dim tc2 As Decimal = Math.Atan2(sinAlpha, -tmp)
            tc2 = (tc2 + 2 * Math.PI) Mod (2 * Math.PI)

            vinDirect.lat = radtodeg(lat2)
            vinDirect.lon = radtodeg(lon2)
        End If

    End Sub

    ''' <summary>
    ''' Spherical law-of-cosines distance in kilometres. The central angle in degrees times 60 gives
    ''' nautical miles, times 1.1515 statute miles, and times 1.609344 kilometres; one degree of arc
    ''' comes to about 111.2 km. Identical inputs return 0 at once, which also keeps Acos from
    ''' receiving a value rounded slightly above 1.
    ''' </summary>
    Public Function distance(ByVal lat1 As Double, ByVal lon1 As Double, ByVal lat2 As Double, ByVal lon2 As Double) As Double
        Dim theta As Double

        If lat1 = lat2 And lon1 = lon2 Then
            Return 0
        Else
            theta = lon1 - lon2
            Return rad2deg(Math.Acos(Math.Sin(deg2rad(lat1)) * Math.Sin(deg2rad(lat2)) + Math.Cos(deg2rad(lat1)) * Math.Cos(deg2rad(lat2)) * Math.Cos(deg2rad(theta)))) * 60 * 1.1515 * 1.609344
        End If

    End Function

    Private Function deg2rad(ByVal deg As Double) As Double
        Return (deg * Math.PI / 180.0)
    End Function

    Private Function rad2deg(ByVal rad As Double) As Double
        Return rad / Math.PI * 180.0
    End Function

    ''' <summary>
    ''' Drop angle from the ratio of ground speed to the set descent rate. mSpeed is treated as feet
    ''' per minute and gSpd as km/h; both become m/s, and the angle is atan(ground/descent) in
    ''' degrees. Example: 18 km/h (5 m/s) over 10 m/s gives 27°, or 63° in "90 Down" mode, which
    ''' measures from the other axis. Returns an empty string when the DROP field is off.
    ''' </summary>
    Public Function dropAngleCalc(ByVal gSpd As Double) As String

        If My.Settings.T_DRP_v = False Then
            Return ""
        End If

        Dim tas As Double = fpm2ms(My.Settings.mSpeed)
        gSpd = kph2ms(gSpd)

        Dim angleAlt As Double
        Dim aAL As String
        'drop angle calc
        If My.Settings.mClino = "90 Down" Then
            ' A descent rate of zero makes the ratio infinite; Atan of infinity is 90°, so this
            ' mode then shows 0.
            angleAlt = Maths.radtodeg(Math.Atan(gSpd/tas))
            angleAlt = 90 - angleAlt
            angleAlt = Math.Round(angleAlt, 0)
            Main.f9L.Text = "DROP (90 Down)"
        Else
            angleAlt = Maths.radtodeg(Math.Atan(gSpd/tas))
            angleAlt = Math.Round(angleAlt, 0)
            Main.f9L.Text = "DROP (0 Down)"
        End If

        aAL = angleAlt.ToString

        Return aAL

    End Function

    ''' <summary>
    ''' Loads the registration and tracking codes from settings and reads a licence file if either
    ''' registration value is empty. It then checks each code against a digest built from the stored
    ''' user name. Main.mode records the registration result and Main.ext2 the tracking result. On a
    ''' failed registration the main form is made transparent and the routine ends before tracking
    ''' is examined.
    ''' </summary>
    Public Sub checkRego()
        Main.OT_user = My.Settings.OT_User
        Main.OT_Reg = My.Settings.OT_Reg
        Main.OTL_Id = My.Settings.OTL_Id
        Main.OTL_Exp = My.Settings.OTL_Exp
        Main.OTL_Reg = My.Settings.OTL_Reg

        If String.IsNullOrEmpty(Main.OT_user) Or String.IsNullOrEmpty(Main.OT_Reg) Then
            ' enterLicence may overwrite the settings, so the Main copies are reloaded right after
            ' it.
            enterLicence()

            Main.OT_user = My.Settings.OT_User
            Main.OT_Reg = My.Settings.OT_Reg
            Main.OTL_Id = My.Settings.OTL_Id
            Main.OTL_Exp = My.Settings.OTL_Exp
            Main.OTL_Reg = My.Settings.OTL_Reg

        End If

        ' now check

        Dim check As String = String.Concat(Main.OT_user, "<REGISTRATION_SALT>")
        ' The stored registration code must equal the Base64 MD5 digest, from GenerateHash, of the
        ' user name joined to a fixed string.
        check = GenerateHash(check)

        If Main.OT_Reg = check Then
            Main.mode = True
            About.Registration_note.Text = "Registered"
            Main.user = Main.OT_user
            Main.Opacity = 100
        Else
            Main.mode = False
            Main.Opacity = 0
            ' A mismatch wipes every stored code, so the next start begins unregistered and
            ' enterLicence is tried again.
            My.Settings.OT_User = ""
            My.Settings.OT_Reg = ""
            My.Settings.OTL_Id = ""
            My.Settings.OTL_Exp = ""
            My.Settings.OTL_Reg = ""

            Main.OT_user = My.Settings.OT_User
            Main.OT_Reg = My.Settings.OT_Reg
            Main.OTL_Id = My.Settings.OTL_Id
            Main.OTL_Exp = My.Settings.OTL_Exp
            Main.OTL_Reg = My.Settings.OTL_Reg

            DressAboutBox()

            Exit Sub

        End If

        'check extensions

        Dim checkOTL As String = GenerateExtCode(Main.OT_user & "<TRACKING_SALT>" & Main.OTL_Exp & Main.OTL_Id)

        ' The tracking code is checked the same way through GenerateExtCode. The digest covers the
        ' user, a fixed string, the expiry and the tracking id, so changing any of them
        ' invalidates it.
        If Main.OTL_Reg = checkOTL Then
            ' extension 2 available
            Main.ext2 = True

            'settings.save locally
            My.Settings.Save()
            DressAboutBox()
        Else
            Main.ext2 = False
            My.Settings.OTL_Id = ""
            My.Settings.OTL_Exp = ""
            My.Settings.OTL_Reg = ""

            Main.OTL_Id = My.Settings.OTL_Id
            Main.OTL_Exp = My.Settings.OTL_Exp
            Main.OTL_Reg = My.Settings.OTL_Reg

            ' Without a valid tracking code these three options are switched off in settings.
            My.Settings.TaskRingsPP = False
            My.Settings.WPTtoolPP = False
            My.Settings.WPTmeters = False
            Main.ext2Status = "Not Registered"
            DressAboutBox()
            Exit Sub
        End If

        ' check expired date
        If Main.mode And expireddate() Then
            Main.ext2 = False
            DressAboutBox()
        Else
            Main.ext2 = True
        End If

    End Sub


    ''' <summary>
    ''' Builds the About box text from Main.mode, Main.ext2 and Main.ext2Status. Each later matching
    ''' block clears the builder, so the last true condition wins. The expired block comes last, so
    ''' when both apply it replaces the "No Live Tracking" text.
    ''' </summary>
    Public Sub DressAboutBox()
        Dim note As New Text.StringBuilder

        ' The label text set here is replaced by the final assignment at the end, which shows "Not
        ' registered".
        If Main.mode = False Then
            'Not registered 
            About.Registration_note.Text = "Not Registered"
            note.Clear()
            note.Append("Not registered")
        End If

        If Main.mode = True And Main.ext2 = True Then
            note.Clear()
            note.Append("Registered to")
            note.Append(Environment.NewLine)
            note.Append(Main.OT_user)
            note.Append(Environment.NewLine)
            note.Append(Environment.NewLine)
            note.Append("Tracking subscribed until")
            note.Append(Environment.NewLine)
            note.Append(TrackingExpiryDate(Main.OTL_Exp))
            note.Append(Environment.NewLine)
            note.Append(Environment.NewLine)
            note.Append("Tracking ID: " + Main.OTL_Id)
        End If
        If Main.mode = True And Main.ext2 = False Then
            note.Clear()
            note.Append("Registered to")
            note.Append(Environment.NewLine)
            note.Append(Main.OT_user)
            note.Append(Environment.NewLine)
            note.Append(Environment.NewLine)
            note.Append("No Live Tracking subscription")
        End If
        If Main.mode = True And Main.ext2 = False And Main.ext2Status = "Expired" Then
            note.Clear()
            note.Append("Registered to")
            note.Append(Environment.NewLine)
            note.Append(Main.OT_user)
            note.Append(Environment.NewLine)
            note.Append(Environment.NewLine)
            note.Append("Tracking subscription expired")
            note.Append(Environment.NewLine)
            note.Append(TrackingExpiryDate(Main.OTL_Exp))
        End If

        About.Registration_note.Text = note.ToString


    End Sub

    ''' <summary>
    ''' Formats the tracking expiry, stored as yyyymmdd, as a day with an English ordinal suffix
    ''' followed by the month abbreviation and year. The digits are read from My.Settings.OTL_Exp.
    ''' Any parse failure returns an empty string.
    ''' </summary>
    Public Function TrackingExpiryDate(ByVal dCode As String) As String
        ' get expiry date
        ' expiry date converted from yyyymmdd format
        Dim tED As String = ""
        Try

            Dim y As String = My.Settings.OTL_Exp.Substring(0, 4)
            Dim m As String = My.Settings.OTL_Exp.Substring(4, 2)
            Dim d As String = My.Settings.OTL_Exp.Substring(6, 2)
            Dim stry As String = "th"
            ' Days 11, 12 and 13 fall to Case Else and get "th", as do all days not listed.
            Select Case CInt(d)
                Case 1, 21, 31
                    stry = "st"
                Case 2, 22
                    stry = "nd"
                Case 3, 23
                    stry = "rd"
                Case Else
                    stry = "th"
            End Select

            ' The string parts are converted to Integer implicitly.
            Dim dt As New DateTime(y, m, d)

            ' " d" with its leading space is a custom format giving the day without a leading
            ' zero; a lone "d" would be the short-date pattern. "yyy" prints at least three year
            ' digits, so a four-digit year prints in full.
            tED += dt.ToString(" d") & stry & dt.ToString(" MMM yyy")

            dt.ToString(dt.ToString(" MMM yyy"))

            Return tED
        Catch ex As Exception

            Return tED
        End Try


    End Function
    ''' <summary>
    ''' Reports whether the tracking subscription has run out. An empty expiry counts as not expired
    ''' and leaves Main.ext2Status alone. OTL_Exp must hold eight digits as yyyymmdd; otherwise
    ''' Substring or the DateTime constructor throws to the caller.
    ''' </summary>
    Public Function expireddate() As Boolean
        If String.IsNullOrEmpty(My.Settings.OTL_Exp) Then
            Return False
        End If

        Dim d2 As New Date()

        d2 = Today.Date

        ' expiry date converted from yyyymmdd format
        Dim y As String = My.Settings.OTL_Exp.Substring(0, 4)
        Dim m As String = My.Settings.OTL_Exp.Substring(4, 2)
        Dim d As String = My.Settings.OTL_Exp.Substring(6, 2)

        Dim dt As New DateTime(y, m, d)

        ' compare dates
        If DateTime.Compare(d2, dt) >= 0 Then
            Main.ext2Status = "Expired"
            Return True ' code has expired
        End If

        ' check days remain
        Dim x As Integer = (dt.Date - d2.Date).Days
        If x < 0 Then
            x = 0
        End If
        Main.OTL_days = x
        Return False

    End Function

    Public Sub sendRegistration()

    End Sub

    ''' <summary>
    ''' Encrypts ASCII text with AES in ECB mode and returns Base64. The 32-byte key comes from the
    ''' MD5 digest of pass: the 16-byte digest is copied in at offset 0 and again at offset 15. Any
    ''' exception is swallowed, leaving an empty string.
    ''' </summary>
    Public Function AES_Encrypt(ByVal input As String, ByVal pass As String) As String

        Dim AES As New RijndaelManaged
        Dim Hash_AES As New MD5CryptoServiceProvider
        Dim hash As String = ""

        Try
            Dim hash_byte(31) As Byte
            Dim temp() As Byte = Hash_AES.ComputeHash(ASCIIEncoding.ASCII.GetBytes(pass))
            Array.Copy(temp, 0, hash_byte, 0, 16)
            Array.Copy(temp, 0, hash_byte, 15, 16)
            AES.Key = hash_byte
            AES.Mode = Security.Cryptography.CipherMode.ECB

            Dim DESEncrypter As ICryptoTransform = AES.CreateEncryptor
            Dim Buffer As Byte() = ASCIIEncoding.ASCII.GetBytes(input)
            hash = Convert.ToBase64String(DESEncrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))

            Return hash
        Catch ex As Exception

        End Try

        Return hash

    End Function

    ''' <summary>
    ''' Reverse of AES_Encrypt with the same key derivation. Bad Base64, a different pass or bad
    ''' padding all end in an empty string.
    ''' </summary>
    Public Function AES_Decrypt(ByVal input As String, ByVal pass As String) As String
        Dim AES As New RijndaelManaged
        Dim Hash_AES As New MD5CryptoServiceProvider
        Dim hash As String = ""

        Try
            Dim hash_byte(31) As Byte
            Dim temp() As Byte = Hash_AES.ComputeHash(ASCIIEncoding.ASCII.GetBytes(pass))
            Array.Copy(temp, 0, hash_byte, 0, 16)
            Array.Copy(temp, 0, hash_byte, 15, 16)
            AES.Key = hash_byte
            AES.Mode = Security.Cryptography.CipherMode.ECB

            Dim DESDecrypter As ICryptoTransform = AES.CreateDecryptor
            Dim Buffer As Byte() = Convert.FromBase64String(input)
            hash = ASCIIEncoding.ASCII.GetString(DESDecrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))

            Return hash
        Catch ex As Exception

        End Try

        Return hash
    End Function

    ''' <summary>
    ''' Returns the physical address of the first adapter, in GetAllNetworkInterfaces order, that is
    ''' not PPP, loopback or tunnel and whose address is neither empty nor the one excluded string.
    ''' Returns an empty string when none qualifies or enumeration throws.
    ''' </summary>
    Public Function getMacAddress() As String
        Try
            Dim nics() As System.Net.NetworkInformation.NetworkInterface = Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            Dim adapter As System.Net.NetworkInformation.NetworkInterface
            Dim mac As String = String.Empty

            For Each adapter In nics

                ' check network interface type so some tunnels can be ignored.

                Select Case adapter.NetworkInterfaceType
                    Case Net.NetworkInformation.NetworkInterfaceType.Ppp _
                        , Net.NetworkInformation.NetworkInterfaceType.Loopback _
                        , Net.NetworkInformation.NetworkInterfaceType.Tunnel
                        ' skipped
                    Case Else
                        ' get phys address
                        If adapter.GetPhysicalAddress().ToString() <> String.Empty _
                            And adapter.GetPhysicalAddress().ToString() <> "00000000000000E0" Then
                            mac = adapter.GetPhysicalAddress().ToString()
                            Exit For
                        End If
                End Select


            Next
            Return mac
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Looks for a licence file in the current working directory. ozitarget.lic takes priority and
    ''' licence.Xml is read only when it is absent; nothing happens when neither exists.
    ''' </summary>
    Public Sub enterLicence()
        If File.Exists("ozitarget.lic") Then
            enterCodes("ozitarget.lic")
        Else
            If File.Exists("licence.Xml") Then
                enterCodes("licence.Xml")
            End If
        End If


    End Sub
    ''' <summary>
    ''' Lets the user pick a .xml or .lic licence file and hands it to enterCodes; cancelling the
    ''' dialog does nothing.
    ''' </summary>
    Public Sub loadLicence()
        Dim ofd As New OpenFileDialog

        ofd.InitialDirectory = "C:\oziTarget"
        ofd.Title = "Load my tracking registration"
        ofd.Filter = "Registration Files|" & "*.xml;" & "*.lic"

        If ofd.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            enterCodes((ofd.FileName))

        End If

    End Sub


    ''' <summary>
    ''' Reads codes from an XML licence file into Main and My.Settings. Only the first Registration,
    ''' Tracking and Extensions elements are used, and values are taken by child position, not child
    ''' name. Registration child 0 is the user and child 1 the code. Tracking children 0 to 2 are
    ''' id, expiry and code. Extensions children 0 and 1 are ext1 and ext2.
    ''' </summary>
    Public Sub enterCodes(ByVal f As String)
        Try
            ' define codes read from file

            Dim doc As New XmlDocument()
            ' With no resolver, external DTDs and entities referenced by the file are not fetched.
            doc.XmlResolver = Nothing

            Dim i As Integer = 0
            Dim nodeList As XmlNodeList
            Using dfs As New IO.FileStream(f, IO.FileMode.Open, IO.FileAccess.Read)
                doc.Load(dfs)
            End Using
            ' get registration
            nodeList = doc.GetElementsByTagName("Registration")
            ' The Registration section has no inner Try, so a failure there jumps to the outer
            ' Catch and the Tracking and Extensions sections are skipped.
            If (nodeList IsNot Nothing) AndAlso (nodeList.Count > 0) AndAlso (nodeList.Item(i) IsNot Nothing) Then
                Dim node As XmlNode = nodeList.Item(i)
                ' Needs at least two children; with fewer, the stored registration is left as it
                ' was.
                If (node.ChildNodes.Count > 1) Then
                    Main.OT_user = (If(node.ChildNodes.Item(0).InnerText, String.Empty)).Trim()
                    Main.OT_Reg = (If(node.ChildNodes.Item(1).InnerText, String.Empty)).Trim()
                    My.Settings.OT_User = Main.OT_user
                    My.Settings.OT_Reg = Main.OT_Reg
                    My.Settings.Save()
                End If
            End If

            ' get tracking
            nodeList = doc.GetElementsByTagName("Tracking")
            Try
                ' Each later section has its own Try, so a fault in one does not stop the next.
                If (nodeList IsNot Nothing) AndAlso (nodeList.Count > 0) AndAlso (nodeList.Item(i) IsNot Nothing) Then
                    Dim node As XmlNode = nodeList.Item(i)
                    If (node.ChildNodes.Count > 2) Then
                        Dim trkId As String = (If(node.ChildNodes.Item(0).InnerText, String.Empty)).Trim()
                        Dim trkExp As String = (If(node.ChildNodes.Item(1).InnerText, String.Empty)).Trim()
                        Dim trkReg = (If(node.ChildNodes.Item(2).InnerText, String.Empty)).Trim()
                        Main.OTL_Id = trkId
                        Main.OTL_Exp = trkExp
                        Main.OTL_Reg = trkReg

                        My.Settings.OTL_Id = trkId
                        My.Settings.OTL_Exp = trkExp
                        My.Settings.OTL_Reg = trkReg
                        My.Settings.Save()
                    End If
                End If
            Catch ex As Exception
                ' resign to fate
            End Try
            ' get extensions

            nodeList = doc.GetElementsByTagName("Extensions")
            Dim ext1 As String
            Try
                If (nodeList IsNot Nothing) AndAlso (nodeList.Count > 0) AndAlso (nodeList.Item(i) IsNot Nothing) Then
                    Dim node As XmlNode = nodeList.Item(i)
                    If (node.ChildNodes.Count > 0) Then
                        ext1 = (If(node.ChildNodes.Item(0).InnerText, String.Empty)).Trim()
                        My.Settings.ext1 = ext1

                    End If
                End If
            Catch ex As Exception
            End Try
            ' ext2 reads the same Extensions element as ext1, one child further on.
            Dim ext2 As String
            Try
                If (nodeList IsNot Nothing) AndAlso (nodeList.Count > 0) AndAlso (nodeList.Item(i) IsNot Nothing) Then
                    Dim node As XmlNode = nodeList.Item(i)
                    If (node.ChildNodes.Count > 1) Then
                        ext2 = (If(node.ChildNodes.Item(1).InnerText, String.Empty)).Trim()
                        My.Settings.ext2 = ext2
                    End If
                End If
            Catch ex As Exception
                ' resign to Fate
            End Try
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Encodes the text as UTF-16 little-endian bytes, hashes it with MD5 and returns the 16-byte
    ''' digest as a 24-character Base64 string. The same input always gives the same output, which
    ''' checkRego relies on.
    ''' </summary>
    Public Function GenerateHash(ByVal SourceText As String) As String

        'Create a UnicodeEncoder to convert between byte array and string.
        Dim ue As New UnicodeEncoding()
        Dim ByteSourceText As Byte() = ue.GetBytes(SourceText)

        'Create a MD5 Crypto Service Provider to compute the hashvalue
        'There are other options, one chould use The SHA1, SHA256Managed, 
        'SHA384Managed or SHA512Managed classes for other representations of the hash value.
        Dim Md5 As New MD5CryptoServiceProvider()
        Dim ByteHash As Byte() = Md5.ComputeHash(ByteSourceText)

        'And return the computed hash value.
        Return Convert.ToBase64String(ByteHash)

    End Function

    ''' <summary>
    ''' Same UTF-16 and MD5 steps as GenerateHash, but keeps only the first 10 digest bytes and
    ''' renders them with Base32.ToBase32String.
    ''' </summary>
    Public Function GenerateExtCode(ByVal SourceText As String) As String

        'Create a UnicodeEncoder to convert between byte array and string.
        Dim ue As New UnicodeEncoding()
        Dim ByteSourceText As Byte() = ue.GetBytes(SourceText)

        'Create a MD5 Crypto Service Provider to compute the hashvalue
        'There are other options, one chould use The SHA1, SHA256Managed, 
        'SHA384Managed or SHA512Managed classes for other representations of the hash value.
        Dim Md5 As New MD5CryptoServiceProvider()
        Dim ByteHash As Byte() = Md5.ComputeHash(ByteSourceText)

        ' Resizing to a smaller length keeps the leading bytes and drops the rest.
        Array.Resize(ByteHash, 10)


        Return Base32.ToBase32String(ByteHash, True)

    End Function


    ''' <summary>
    ''' Starts a fresh track in plotStr: a WGS 84 header, the width and colour on the fifth line,
    ''' and the track name. Points already in plotStr are discarded, so this must run before the
    ''' writePlot calls for a track, never after.
    ''' </summary>
    Public Sub PrepPlot(ByVal Name As String, ByVal trkW As Integer, ByVal trkC As Integer)

        Dim sb As New Text.StringBuilder()
        sb.Append("OziExplorer Track Point File Version 2.0" + Environment.NewLine)
        sb.Append("WGS 84" + Environment.NewLine)
        sb.Append("Altitude is in Feet" + Environment.NewLine)
        sb.Append("Reserved 3" + Environment.NewLine)
        sb.Append("0," & trkW & "," & trkC & "," & Name & ",0" & Environment.NewLine)
        sb.Append("1" + Environment.NewLine)
        plotStr = sb.ToString

    End Sub


    ''' <summary>
    ''' Same header as PrepPlot, but into plotStr2, for a second track built alongside.
    ''' </summary>
    Public Sub prepPlot2(ByVal name As String, ByVal trkW As Integer, ByVal trkC As Integer)

        Dim sb2 As New Text.StringBuilder()
        sb2.Append("OziExplorer Track Point File Version 2.0" + Environment.NewLine)
        sb2.Append("WGS 84" + Environment.NewLine)
        sb2.Append("Altitude is in Feet" + Environment.NewLine)
        sb2.Append("Reserved 3" + Environment.NewLine)
        sb2.Append("0," & trkW & "," & trkC & "," & name & ",0" & Environment.NewLine)
        sb2.Append("1" + Environment.NewLine)
        plotStr2 = sb2.ToString
    End Sub

    ''' <summary>
    ''' Like PrepPlot, but asks OziExplorer for the current map datum and writes it into the header
    ''' instead of WGS 84; Main.mapdatum is updated as well.
    ''' </summary>
    Public Sub prepPlot3(ByVal name As String, ByVal trkW As Integer, ByVal trkC As Integer)
        Dim ptr As IntPtr
        OziDotNet.oziGetMapDatum(ptr, Main.dataLength)
        Main.mapdatum = Runtime.InteropServices.Marshal.PtrToStringAnsi(ptr, Main.dataLength)

        Dim sb3 As New Text.StringBuilder()
        sb3.Append("OziExplorer Track Point File Version 2.0" + Environment.NewLine)
        sb3.Append(Main.mapdatum + Environment.NewLine)
        sb3.Append("Altitude is in Feet" + Environment.NewLine)
        sb3.Append("Reserved 3" + Environment.NewLine)
        sb3.Append("0," & trkW & "," & trkC & "," & name & ",0" & Environment.NewLine)
        sb3.Append("1" + Environment.NewLine)
        plotStr = sb3.ToString
    End Sub



    ''' <summary>
    ''' Appends one point line to plotStr: latitude, longitude, the break flag and a fixed trailing
    ''' value. Callers here pass 1 for the first point of a piece and 0 for points joined to the
    ''' previous one. Values go through Decimal and InvariantCulture so the text always uses a dot
    ''' as the decimal separator, whatever the user's locale.
    ''' </summary>
    Public Sub writePlot(ByVal lat As Double, ByVal lon As Double, ByVal brk As Integer)
        Dim AA As New Decimal(lat)
        Dim A As String = AA.ToString(Globalization.CultureInfo.InvariantCulture)
        Dim BB As New Decimal(lon)
        Dim B As String = BB.ToString(Globalization.CultureInfo.InvariantCulture)

        plotStr = plotStr & A & "," & B & "," & brk & ", -777" & Environment.NewLine
    End Sub

    ''' <summary>
    ''' As writePlot, but appends to plotStr2.
    ''' </summary>
    Public Sub writePlot2(ByVal lat As Double, ByVal lon As Double, ByVal brk As Integer)
        Dim AA As New Decimal(lat)
        Dim A As String = AA.ToString(Globalization.CultureInfo.InvariantCulture)
        Dim BB As New Decimal(lon)
        Dim B As String = BB.ToString(Globalization.CultureInfo.InvariantCulture)

        plotStr2 = plotStr2 & A & "," & B & "," & brk & ", -777" & Environment.NewLine
    End Sub

    ''' <summary>
    ''' Replaces plotStr with a single point line without a header, discarding whatever was built.
    ''' </summary>
    Public Sub writePlotLine(ByVal lat As Double, ByVal lon As Double, ByVal brk As Integer)
        Dim AA As New Decimal(lat)
        Dim A As String = AA.ToString(Globalization.CultureInfo.InvariantCulture)
        Dim BB As New Decimal(lon)
        Dim B As String = BB.ToString(Globalization.CultureInfo.InvariantCulture)

        plotStr = A & "," & B & "," & brk & ", -777"
    End Sub

    ''' <summary>
    ''' Rounds input to the nearest multiple of gap, counted from start. Example: input 127, gap 25,
    ''' start 10 gives 117/25 = 4.68, rounded to 5, so 10 + 125 = 135. Exact halves round to even. A
    ''' gap of 0 returns the input unchanged.
    ''' </summary>
    Public Function snapTo(ByVal input As Double, ByVal gap As Double, ByVal start As Double) As Double
        If gap = 0 Then
            Return input
        End If

        input -= start
        input = gap*Math.Round(input/gap)
        Return start + input
    End Function

    Sub Calibration(ByVal lat As Double, ByVal lon As Double)

        ' Calibrates at a given point; Calibration2 does the same at the current position.
        Calibration4(lat, lon)
    End Sub


    Sub Calibration2()
        Calibration3()
    End Sub

    ''' <summary>
    ''' Measures how many degrees one kilometre covers at the current position. vincDir projects 10
    ''' km north and 10 km east, and the differences divided by 10 go to Main._latScale and
    ''' Main._lonScale. Both come out negative, because the projected points have the larger
    ''' latitude and longitude. The drawing routines subtract offset times scale, so points move
    ''' north for bearing 0 and east for 90. Near 52° N the scales are about -0.009 and -0.0146
    ''' degrees per km.
    ''' </summary>
    Sub Calibration3()
        Dim wptLat0 As Double
        Dim wptLon0 As Double
        Dim lat As Double = Main._Lat
        Dim lon As Double = Main._Lon
        Dim latD As Double
        Dim lonD As Double

        ' define arrow to calibrate the scale
        Maths.vincDir(Main._Lat, Main._Lon, 0, 10000)
        wptLat0 = Maths.vinDirect.lat
        latD = lat - wptLat0
        latD = latD/10
        Main._latScale = latD

        Maths.vincDir(Main._Lat, Main._Lon, 90, 10000)
        wptLon0 = Maths.vinDirect.lon
        lonD = lon - wptLon0
        lonD = lonD/10
        Main._lonScale = lonD

        OziDotNet.oziRefreshMap()

    End Sub

    ''' <summary>
    ''' Same calibration as Calibration3, but for a given point instead of the current position. The
    ''' resulting scales describe only the area around that point.
    ''' </summary>
    Sub Calibration4(ByVal lat As Double, ByVal lon As Double)
        Dim wptLat0 As Double
        Dim wptLon0 As Double
        Dim aLat As Double = lat
        Dim aLon As Double = lon
        Dim latD As Double
        Dim lonD As Double

        vincDir(aLat, aLon, 0, 10000)
        wptLat0 = vinDirect.lat
        latD = aLat - wptLat0
        latD = latD/10
        Main._latScale = latD


        vincDir(aLat, aLon, 90, 10000)
        wptLon0 = vinDirect.lon
        lonD = aLon - wptLon0
        lonD = lonD/10
        Main._lonScale = lonD

        OziDotNet.oziRefreshMap()

    End Sub

    ''' <summary>
    ''' When OziExplorer is running, saves the current map description to tempMap.txt and compares
    ''' its third line, the map id, with Main.mapID. If they differ it reparses the file: the grid
    ''' system from the Map Projection row, the projection parameters from Projection Setup, and the
    ''' corners from the MMPLL rows. The first four corners are then converted to grid with LL2Grid.
    ''' When the id is unchanged, nothing after the read is done.
    ''' </summary>
    Public Sub mapDetails()
        Dim count As Integer

        If Main.OEfound Then

            Dim path As String = Main.appData + "tempMap.txt"
            OziDotNet.oziSaveMap(path)

            '  retrieve name of current map

            Dim mapN As String
            Dim line2 As String

            ' The first line is skipped, the second is the map name, and the third is the id
            ' compared below.
            Using sr As New StreamReader(path)
                sr.ReadLine()
                line2 = sr.ReadLine()
                mapN = sr.ReadLine()
            End Using

            If Not Main.mapID = mapN Then
                Main.mapName = line2
                Main.mapID = mapN
                count = 0

                SetMapDatum()

                ' clear previous methods of corner reference
                Try
                    ' Corner arrays are cleared so the MMPLL rows below rebuild them from scratch
                    ' for the new map.
                    Main.cornerLat = Nothing
                    Main.cornerLon = Nothing
                Catch ex As Exception

                End Try


                Using MyReader = New Microsoft.VisualBasic.FileIO.TextFieldParser(path) ' map file

                    MyReader.TextFieldType = FileIO.FieldType.Delimited
                    MyReader.SetDelimiters(",")
                    Dim currentRow As String()
                    Dim lineNumber As Integer = 0
                    ' Loop through all fields in the file.
                    ' If any lines are corrupt, report an error and continue parsing.
                    While Not MyReader.EndOfData
                        Try
                            currentRow = MyReader.ReadFields()
                            lineNumber += 1

                            ' Array Contains matches a whole field exactly, so "Map Projection"
                            ' must appear as a field of its own in the row.
                            If currentRow.Contains("Map Projection") Then
                                ' get projection system
                                Dim rtnzone As Integer = 1
                                For Each zz As String In currentRow

                                    If rtnzone = 2 Then

                                        ' Only the second field of the row holds the projection
                                        ' name. Under Option Compare Text, Select Case matches
                                        ' these names regardless of case.
                                        Select Case zz
                                            Case "Latitude/Longitude"
                                                Main._gridSystem = 1
                                            Case "(UTM) Universal Transverse Mercator"
                                                Main._gridSystem = 1
                                            Case "Mercator"
                                                Main._gridSystem = 1
                                            Case "Transverse Mercator"
                                                Main._gridSystem = 2
                                            Case "(BNG) British National Grid"
                                                Main._gridSystem = 3
                                            Case "(IG) Irish Grid"
                                                Main._gridSystem = 4
                                            Case "(NZG) New Zealand Grid"
                                                Main._gridSystem = 5
                                            Case "(SG) Swedish Grid"
                                                Main._gridSystem = 6
                                            Case "(SUI) Swiss Grid"
                                                Main._gridSystem = 7
                                            Case "(I) France Zone I"
                                                Main._gridSystem = 8
                                            Case "(II) France Zone II"
                                                Main._gridSystem = 9
                                            Case "(III) France Zone III"
                                                Main._gridSystem = 10
                                            Case "(IV) France Zone IV"
                                                Main._gridSystem = 11
                                            Case "(ITA1) Italy Grid Zone 1"
                                                Main._gridSystem = 12
                                            Case "(ITA2) Italy Grid Zone 2"
                                                Main._gridSystem = 13
                                            Case "(VICMAP-TM) Victoria Aust.(pseudo AMG)"
                                                Main._gridSystem = 14
                                            ' An unlisted projection falls back to system 1; the
                                            ' warning is shown only while Main.datumcheck is still
                                            ' False.
                                            Case Else
                                                ' project grid not tested
                                                Main._gridSystem = 1 ' treat as LatLon for a moment
                                                If Not Main.datumcheck Then
                                                    MessageBox.Show(Main._gridSystem &
                                                                    " The map projection in use has not been tested with oziTarget yet.  Some functions may not work as intended.",
                                                                    "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                                    Main.datumcheck = True
                                                End If

                                        End Select
                                    End If
                                    rtnzone += 1
                                Next
                            End If

                            If currentRow.Contains("Projection Setup") Then
                                Dim rtnProjSt As Integer = 1
                                For Each El As String In currentRow
                                    ' Empty fields are replaced with 0 before being assigned, so
                                    ' Main.lat0 and the others get 0 rather than an empty string.
                                    If String.IsNullOrEmpty(El) Then
                                        El = 0
                                    End If

                                    ' Fields 2 to 6 of the row are lat0, lon0, K0, X0 and Y0, in
                                    ' that order.
                                    If rtnProjSt = 2 Then
                                        Main.lat0 = El
                                    End If
                                    If rtnProjSt = 3 Then
                                        Main.lon0 = El
                                    End If
                                    If rtnProjSt = 4 Then
                                        Main.K0 = El
                                    End If
                                    If rtnProjSt = 5 Then
                                        Main.X0 = El
                                    End If
                                    If rtnProjSt = 6 Then
                                        Main.Y0 = El
                                    End If
                                    rtnProjSt += 1
                                Next
                            End If

                            If currentRow.Contains("MMPLL") Then
                                ' get the map corners
                                Dim rtn As Integer = 1
                                ' count numbers the MMPLL rows. Rows one to four fill mapCorner1
                                ' to mapCorner4, while every row, including any beyond four, is
                                ' appended to Main.cornerLon and Main.cornerLat.
                                count = count + 1
                                For Each z As String In currentRow
                                    If String.IsNullOrEmpty(z) Then
                                        z = 0
                                    End If

                                    ' Field 3 is longitude and field 4 latitude. A value of
                                    ' exactly 0 is labelled W here, and S below, since only
                                    ' positives count as E or N.
                                    If rtn = 3 Then
                                        Dim dbl As Double = CDbl(z)
                                        Dim ew As String
                                        If dbl > 0 Then
                                            ew = "E"
                                        Else
                                            ew = "W"
                                        End If
                                        Select Case count
                                            Case 1
                                                mapCorner1.lon = dbl
                                                mapCorner1.ew = ew
                                            Case 2
                                                mapCorner2.lon = dbl
                                                mapCorner2.ew = ew
                                            Case 3
                                                mapCorner3.lon = dbl
                                                mapCorner3.ew = ew
                                            Case 4
                                                mapCorner4.lon = dbl
                                                mapCorner4.ew = ew
                                        End Select

                                        ' cornerLon
                                        If Main.cornerLon Is Nothing Then
                                            ReDim Preserve Main.cornerLon(0)
                                            Main.cornerLon(0) = z
                                        Else
                                            ' ReDim Preserve with the current Length as the new
                                            ' upper bound grows the array by one element; the new
                                            ' last slot receives z.
                                            ReDim Preserve Main.cornerLon(Main.cornerLon.Length)
                                            Main.cornerLon(Main.cornerLon.Length - 1) = z
                                        End If
                                    End If
                                    If rtn = 4 Then
                                        Dim dbl As Double = CDbl(z)
                                        Dim ns As String
                                        If dbl > 0 Then
                                            ns = "N"
                                        Else
                                            ns = "S"
                                        End If

                                        Select Case count
                                            Case 1
                                                mapCorner1.lat = dbl
                                                mapCorner1.ns = ns
                                            Case 2
                                                mapCorner2.lat = dbl
                                                mapCorner2.ns = ns
                                            Case 3
                                                mapCorner3.lat = dbl
                                                mapCorner3.ns = ns
                                            Case 4
                                                mapCorner4.lat = dbl
                                                mapCorner4.ns = ns
                                        End Select

                                        ' cornerLat
                                        If Main.cornerLat Is Nothing Then
                                            ReDim Preserve Main.cornerLat(0)
                                            Main.cornerLat(0) = z
                                        Else
                                            ReDim Preserve Main.cornerLat(Main.cornerLat.Length)
                                            Main.cornerLat(Main.cornerLat.Length - 1) = z
                                        End If

                                    End If
                                    rtn += 1
                                Next


                            End If

                        Catch ex As FileIO.MalformedLineException
                            ' A malformed line is reported and skipped; parsing carries on with
                            ' the next line.
                            MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                        End Try

                    End While
                End Using
                ' The corner count equals the number of MMPLL rows read.
                Main.cornerCount = Main.cornerLat.Length
                ' compute grid positions
                ' extract real corners
                LL2Grid(Main._gridSystem, mapCorner1.lat, mapCorner1.lon)
                mapCorner1.east = Math.Round(Main._Easting, 0)
                mapCorner1.north = Math.Round(Main._Northing, 0)
                mapCorner1.zone = Main._Zone

                LL2Grid(Main._gridSystem, mapCorner2.lat, mapCorner2.lon)
                mapCorner2.east = Math.Round(Main._Easting, 0)
                mapCorner2.north = Math.Round(Main._Northing, 0)
                mapCorner2.zone = Main._Zone

                LL2Grid(Main._gridSystem, mapCorner3.lat, mapCorner3.lon)
                mapCorner3.east = Math.Round(Main._Easting, 0)
                mapCorner3.north = Math.Round(Main._Northing, 0)
                mapCorner3.zone = Main._Zone

                LL2Grid(Main._gridSystem, mapCorner4.lat, mapCorner4.lon)
                mapCorner4.east = Math.Round(Main._Easting, 0)
                mapCorner4.north = Math.Round(Main._Northing, 0)
                mapCorner4.zone = Main._Zone

            End If
        End If
    End Sub

    ''' <summary>
    ''' Refreshes only Main.mapID, from the third line of the saved map file, without the rest of
    ''' mapDetails's parsing. Because mapDetails compares against Main.mapID, calling this first
    ''' makes mapDetails treat the map as unchanged.
    ''' </summary>
    Sub GetMapName()
        If Main.OEfound Then
            Dim path As String = Main.appData + "tempMap.txt"

            ' saves map details into txt.
            OziDotNet.oziSaveMap(path)

            ' retrieve name of current map

            Using sr As StreamReader = New StreamReader(path)

                sr.ReadLine()
                sr.ReadLine()
                Main.mapID = sr.ReadLine()
            End Using

        End If

    End Sub

    'instrument subs
    Function EteTime(ByVal ete As Double) As String
        ' Formats a time given in minutes as h:mm:ss. Example: 75.5 gives h = 1, m = 15 and s =
        ' 30, so "1:15:30". Hours are neither padded nor capped at 24. h, m and s are strings, and
        ' the arithmetic relies on implicit conversion back to numbers.
        Dim h As String
        Dim m As String
        Dim s As String
        Dim ett As String
        h = Int(ete/60)
        m = Int(ete - h*60)
        If (Len(m.ToString)) = 1 Then
            m = "0" + m.ToString
        Else : m = m.ToString
        End If
        s = Int(60*(ete - Int(ete)))
        If (Len(s.ToString)) = 1 Then
            s = "0" + s.ToString
        Else : s = s.ToString
        End If
        ett = h + ":" + m + ":" + s
        EteTime = ett
    End Function

    ''' <summary>
    ''' Estimated time en route for dist metres at Main._Speed km/h; speed*1000/3600 gives m/s.
    ''' Example: 5000 m at 60 km/h is 16.67 m/s, so 300 s. 99999 seconds is the "no estimate" value,
    ''' returned for NaN input, zero speed, zero Main._Dist, a turn over 90° or a result above 86399
    ''' s.
    ''' </summary>
    Function eteCalc(ByVal dist As Double) As TimeSpan
        If Double.IsNaN(dist) Then
            Return TimeSpan.FromSeconds(99999)
        End If
        If Double.IsNaN(Main._Speed) Then
            Return TimeSpan.FromSeconds(99999)
        End If
        If Main._Speed = 0 Then
            Return TimeSpan.FromSeconds(99999)
        End If
        If Main._Dist = 0 Then
            Return TimeSpan.FromSeconds(99999)
        End If
        If Main._turnVal > 90 Then
            Return TimeSpan.FromSeconds(99999)
        End If


        Dim eteSeconds As Double = dist/((Main._Speed*1000)/3600)

        If Double.IsInfinity(eteSeconds) Then
            Return TimeSpan.FromSeconds(99999)
        End If

        If Double.IsNegativeInfinity(eteSeconds) Then
            Return TimeSpan.FromSeconds(99999)
        End If
        If eteSeconds > 86399 Then
            Return TimeSpan.FromSeconds(99999)
        End If

        ' CInt rounds to the nearest whole second, with halves going to even.
        Return TimeSpan.FromSeconds(CInt(eteSeconds))

    End Function

    ''' <summary>
    ''' Turn direction from the track to the waypoint bearing, stored in Main._Turn and returned.
    ''' The difference track - bearing is brought into 0..360, and anything below 180 means "L".
    ''' Example: track 90, bearing 60 gives 30, so L; track 60, bearing 90 gives -30, then 330, so
    ''' R.
    ''' </summary>
    Function Turn(ByVal Track As Double, ByVal WpBearing As Double) As String

        Dim tT As Double
        tT = Track - WpBearing
        If tT < 0 Then
            tT = 360 + tT
        End If
        tT = tT Mod 360
        If tT < 180 Then
            Main._Turn = "L"

        Else
            Main._Turn = "R"

        End If

        Return Main._Turn


    End Function
    ''' <summary>
    ''' Size of the turn in degrees, 0 to 180, returned and also stored in Main._turnVal for
    ''' eteCalc, CPA and navTransit. The first two branches handle pairs that straddle north.
    ''' Example: track 350, bearing 10 gives 340 &gt; 180, so |360 + 10 - 350| = 20.
    ''' </summary>
    Function TurnVal(ByVal Track As Double, ByVal WpBearing As Double) As Double
        If Track - WpBearing > 180 Then
            TurnVal = Math.Abs(360 + WpBearing - Track)
        ElseIf WpBearing - Track > 180 Then
            TurnVal = Math.Abs(360 + Track - WpBearing)
        ElseIf Track - WpBearing < 180 Then
            TurnVal = Math.Abs(Track - WpBearing)
        ElseIf WpBearing - Track < 180 Then
            TurnVal = Math.Abs(WpBearing - Track)
        Else
            TurnVal = 0
        End If
        Main._turnVal = TurnVal

    End Function
    ''' <summary>
    ''' Distance-to-go text from metres; the DTG caption is set to match. Nautical miles and
    ''' kilometres show two decimals, kilometres only above 10,000 m, otherwise whole metres.
    ''' Example: 25,000 m gives "25.00" km and 800 m gives "800". The "#.00" format drops a zero
    ''' before the point, so 0.5 Nm shows as ".50". Exactly 0 returns "0" and leaves the caption as
    ''' it was.
    ''' </summary>
    Function Dtg(ByVal d As Double) As String
        If d = 0 Then
            Return 0
        End If
        ' assume d is in metres


        If My.Settings.DTGUnits = "Nm" Then
            ' 0.000539956803 is 1/1852, since one nautical mile is 1852 metres.
            Dtg = Format(Math.Round(d*0.000539956803, 2), "#.00")
            Main.f3L.Text = "DTG (Nm)"
        Else
            If d > 10000 Then
                Dtg = Format(Math.Round(d/1000, 2), "#.00")
                Main.f3L.Text = "DTG (Km)"
            Else
                Dtg = Int(d)
                Main.f3L.Text = "DTG (m)"
            End If
        End If
        Return Dtg
    End Function

    ''' <summary>
    ''' Same rules as Dtg, applied to the CPA caption, except that 0 gives "---".
    ''' </summary>
    Function CPAdist(ByVal d As Double) As String

        If d = 0 Then
            CPAdist = "---"
            Exit Function
        End If
        ' assume d is in metres

        If My.Settings.DTGUnits = "Nm" Then
            CPAdist = Format(Math.Round(d*0.000539956803, 2), "#.00")
            Main.f13L.Text = "CPA (Nm)"
        Else

            If d > 10000 Then
                CPAdist = Format(Math.Round(d/1000, 2), "#.00")
                Main.f13L.Text = "CPA (km)"
            Else
                CPAdist = Int(d)
                Main.f13L.Text = "CPA (m)"
            End If
        End If

        Return CPAdist
    End Function

    ''' <summary>
    ''' Grid digits for display at 10 m resolution. The value is divided by 10 and rounded, a
    ''' three-digit result gets a leading zero, and the last N digits are kept. N comes from
    ''' gridDisplay ("E/N": position 0 for easting, 2 for northing), chosen by grid = 0 or not.
    ''' Example: easting 456789 becomes 45679 and with "4/4" shows "5679". Zero, or fewer digits
    ''' than requested, gives "xxxx".
    ''' </summary>
    Public Function trimGrid(ByVal s As Double, ByVal grid As Integer) As String
        ' returns a verified grid coordinate in 10m accuracy
        Dim t As String
        If s = 0 Then
            trimGrid = "xxxx"
            Exit Function
        End If
        s = s*0.1
        s = Math.Round(s, 0)
        Dim tLen As Integer
        t = s.ToString
        tLen = t.Length
        If tLen = 3 Then
            t = "0" + t
        End If
        tLen = t.Length

        ' get format options from setup and display accordingly
        If String.IsNullOrEmpty(My.Settings.gridDisplay) Then
            ' An empty setting is replaced with "4/4" and stored back in settings.
            My.Settings.gridDisplay = "4/4"
        End If

        Dim gridD As String = My.Settings.gridDisplay
        Dim ed As Integer = 4
        If grid = 0 Then
            ' TryParse sets ed to 0 when the character is not a digit, which yields an empty
            ' result rather than "xxxx".
            Int32.TryParse(gridD.Substring(0, 1), ed)
        Else
            Int32.TryParse(gridD.Substring(2, 1), ed)
        End If

        Try
            t = t.Substring(tLen - ed, ed)
            Return t
        Catch ex As Exception
            t = "xxxx"
            Return t
        End Try

    End Function

    ''' <summary>
    ''' Last digit of the rounded value, i.e. the single-metres digit. Example: 456789.4 gives "9".
    ''' Returns empty when the text does not end in a digit, as with NaN.
    ''' </summary>
    Public Function trimGridMeters(ByVal s As Double) As String
        s = Math.Round(s, 0)
        Dim t As String = s.ToString
        Dim last As Char
        If t.Length > 0 Then
            last = t.Last
        End If

        If Char.IsDigit(last) Then
            Return last.ToString()
        End If
        Return String.Empty
    End Function


    ''' <summary>
    ''' First four of five digits of a rounded grid value, after a four-digit value is padded with a
    ''' leading zero. Example: 12345 gives "1234" and 2345 gives "0234". Values longer than five
    ''' digits are returned whole; values shorter than four digits raise inside the Try and give
    ''' "xxxx".
    ''' </summary>
    Function eightFigGrid2(ByVal s As Double) As String
        Dim x1 As Integer
        Dim s8 As String
        s = Math.Round(s, 0)
        s8 = s.ToString

        x1 = s8.Length
        If x1 = 4 Then
            s8 = "0" + s8
        End If

        x1 = s8.Length
        Try
            If x1 <= 5 Then
                s8 = s8.Substring(x1 - 5, 4)
            End If

            Return s8
        Catch ex As Exception
            s8 = "xxxx"
            Return s8
        End Try

    End Function

    ''' <summary>
    ''' Draws a wind-style line through the WGS point Main._wgsLat/_wgsLon. It runs from lineLength
    ''' km on the reciprocal side, through the centre, to lineLength km along the bearing, and ends
    ''' in an arrow head at the bearing end. An optional 0.1 km ring marks the centre. The track is
    ''' written to a temporary .plt file and loaded into OziExplorer track trkOne, then the file is
    ''' deleted. Main._latScale and _lonScale must already be calibrated.
    ''' </summary>
    Sub lineCalc(ByVal trkOne As Integer,
                 ByVal trkName As String,
                 ByVal lineLength As Double,
                 ByVal Wind As Double,
                 ByVal Colour As Integer,
                 ByVal Width As Integer,
                 ByVal ID As Boolean)
        ' draw a line from a bearing and length. Line is plotted from a designated point of origin
        ' the origin can be the mapCentre or an option later on.
        Dim brg As Double
        Dim rb As Double
        Dim rad1 As Double
        Dim rad2 As Double
        Dim cLat As Double
        Dim cLon As Double
        Dim endLat As Double
        Dim endLon As Double
        cLat = Main._wgsLat
        cLon = Main._wgsLon

        'test unit
        brg = Wind
        rad1 = degtorad(brg)
        rb = calcRecip(brg)
        rad2 = degtorad(rb)

        'brg+length
        endLat = cLat - Math.Cos(rad2)*(lineLength*Main._latScale)
        endLon = cLon - Math.Sin(rad2)*(lineLength*Main._lonScale)

        ' end of line
        Dim latB As Double
        Dim lonB As Double

        latB = cLat - Math.Cos(rad1)*(lineLength*Main._latScale)
        lonB = cLon - Math.Sin(rad1)*(lineLength*Main._lonScale)

        'direction arrow
        Dim dlat As Double
        Dim dlon As Double
        ' WindArrowSize is taken as metres and turned into km, the unit the scales use; 500 gives
        ' 0.5 km.
        Dim arrowL As Double = My.Settings.WindArrowSize / 1000
        Dim angleB As Double = 15

        Dim arrowLat As Double
        Dim arrowLon As Double
        Dim rArrowB As Double
        Dim radArrow As Double
        ' The barb leaves the arrow end 15° off the reciprocal, angled back toward the centre. The
        ' apex point lies 0.75 of the arrow length back along the reciprocal.
        rArrowB = rb - angleB
        rArrowB = rArrowB Mod 360
        radArrow = degtorad(rArrowB)

        arrowLat = latB - Math.Cos(radArrow)*(arrowL*Main._latScale)
        arrowLon = lonB - Math.Sin(radArrow)*(arrowL*Main._lonScale)

        ' arrow apex
        Dim APexLat As Double
        Dim APexLon As Double

        dlat = arrowL*0.75
        dlon = arrowL*0.75
        APexLat = latB - Math.Cos(rad2)*(dlat*Main._latScale)
        APexLon = lonB - Math.Sin(rad2)*(dlon*Main._lonScale)

        'plot line
        PrepPlot(trkName, Width, ColourToRGB(Colour))

        ' plot ID
        If ID Then
            Dim iLat As Double
            Dim iLon As Double
            Dim idRad As Double
            Dim idPoints As Integer = 12

            ' Thirteen points at 30° steps, from 30° to 390°; the last repeats the first so the
            ' ring closes.
            For i As Integer = 1 To idPoints + 1
                idRad = degtorad((360/idPoints)*i)
                iLat = cLat + Math.Cos(idRad)*(0.1*Main._latScale)
                iLon = cLon + Math.Sin(idRad)*(0.1*Main._lonScale)
                ' The ring starts its own segment with break flag 1, and the line below starts
                ' another, so the two are not joined.
                If i = 1 Then
                    writePlot(iLat, iLon, 1)
                Else
                    writePlot(iLat, iLon, 0)
                End If
            Next
        End If
        ' write line
        writePlot(endLat, endLon, 1)
        writePlot(cLat, cLon, 0)
        writePlot(latB, lonB, 0)
        writePlot(arrowLat, arrowLon, 0)
        writePlot(APexLat, APexLon, 0)

        Using sw As StreamWriter = New StreamWriter(Main.appData + "tempWind.plt", True)
            sw.WriteLine(plotStr)
        End Using

        OziDotNet.oziLoadTrackFile(trkOne, Main.appData + "tempWind.plt")
        File.Delete(Main.appData + "tempWind.plt")
        OziDotNet.oziShowTrack(trkOne)


    End Sub

    ''' <summary>
    ''' As lineCalc, but the line starts at the centre, so only the bearing half and the arrow are
    ''' drawn.
    ''' </summary>
    Sub lineCalcToOnly(ByVal trkOne As Integer,
                          ByVal trkName As String,
                          ByVal lineLength As Double,
                          ByVal Wind As Double,
                          ByVal Colour As Integer,
                          ByVal Width As Integer,
                          ByVal ID As Boolean)
        ' draw a line from a bearing and length. Line is plotted from a designated point of origin
        ' the origin can be the mapCentre or an option later on.
        Dim brg As Double
        Dim rb As Double
        Dim rad1 As Double
        Dim rad2 As Double
        Dim cLat As Double
        Dim cLon As Double
        Dim endLat As Double
        Dim endLon As Double
        cLat = Main._wgsLat
        cLon = Main._wgsLon

        'test unit
        brg = Wind
        rad1 = degtorad(brg)
        rb = calcRecip(brg)
        rad2 = degtorad(rb)

        'brg+length
        endLat = cLat
        endLon = cLon

        ' target end
        Dim latB As Double
        Dim lonB As Double

        latB = cLat - Math.Cos(rad1)*(lineLength*Main._latScale)
        lonB = cLon - Math.Sin(rad1)*(lineLength*Main._lonScale)

        'direction arrow
        Dim dlat As Double
        Dim dlon As Double
        Dim arrowL As Double = My.Settings.WindArrowSize / 1000
        Dim angleB As Double = 15

        Dim arrowLat As Double
        Dim arrowLon As Double
        Dim rArrowB As Double
        Dim radArrow As Double
        rArrowB = rb - angleB
        rArrowB = rArrowB Mod 360
        radArrow = degtorad(rArrowB)

        arrowLat = latB - Math.Cos(radArrow)*(arrowL*Main._latScale)
        arrowLon = lonB - Math.Sin(radArrow)*(arrowL*Main._lonScale)

        ' arrow apex
        Dim APexLat As Double
        Dim APexLon As Double

        dlat = arrowL*0.75
        dlon = arrowL*0.75
        APexLat = latB - Math.Cos(rad2)*(dlat*Main._latScale)
        APexLon = lonB - Math.Sin(rad2)*(dlon*Main._lonScale)

        'plot line
        PrepPlot(trkName, Width, ColourToRGB(Colour))

        ' plot ID
        If ID Then
            Dim iLat As Double
            Dim iLon As Double
            Dim idRad As Double
            Dim idPoints As Integer = 12

            For i As Integer = 1 To idPoints + 1
                idRad = degtorad((360/idPoints)*i)
                iLat = cLat + Math.Cos(idRad)*(0.1*Main._latScale)
                iLon = cLon + Math.Sin(idRad)*(0.1*Main._lonScale)
                If i = 1 Then
                    writePlot(iLat, iLon, 1)
                Else
                    writePlot(iLat, iLon, 0)
                End If
            Next
        End If
        ' write line
        writePlot(cLat, cLon, 1)
        writePlot(latB, lonB, 0)
        writePlot(arrowLat, arrowLon, 0)
        writePlot(APexLat, APexLon, 0)

        Using sw As StreamWriter = New StreamWriter(Main.appData + "tempWind.plt", True)
            sw.WriteLine(plotStr)
        End Using

        OziDotNet.oziLoadTrackFile(trkOne, Main.appData + "tempWind.plt")
        File.Delete(Main.appData + "tempWind.plt")
        OziDotNet.oziShowTrack(trkOne)


    End Sub

    ''' <summary>
    ''' Same geometry as lineCalc, but only appends points to plotStr. It neither calls PrepPlot nor
    ''' writes or loads a file, so the caller must prepare plotStr first and load it afterwards;
    ''' this lets several lines share one track.
    ''' </summary>
    Sub lineCalc_Add(ByVal trkOne As Integer,
                     ByVal trkName As String,
                     ByVal lineLength As Double,
                     ByVal Wind As Double,
                     ByVal Colour As Integer,
                     ByVal Width As Integer,
                     ByVal ID As Boolean)
        ' draw a line from a bearing and length. Line is plotted from a designated point of origin
        ' the origin can be the mapCentre or an option later on.
        Dim brg As Double
        Dim rb As Double
        Dim rad1 As Double
        Dim rad2 As Double
        Dim cLat As Double
        Dim cLon As Double
        Dim endLat As Double
        Dim endLon As Double
        cLat = Main._wgsLat
        cLon = Main._wgsLon

        'test unit
        brg = Wind
        rad1 = degtorad(brg)
        rb = calcRecip(brg)
        rad2 = degtorad(rb)

        'brg+length
        endLat = cLat - Math.Cos(rad2)*(lineLength*Main._latScale)
        endLon = cLon - Math.Sin(rad2)*(lineLength*Main._lonScale)

        ' end of line
        Dim latB As Double
        Dim lonB As Double

        latB = cLat - Math.Cos(rad1)*(lineLength*Main._latScale)
        lonB = cLon - Math.Sin(rad1)*(lineLength*Main._lonScale)

        'direction arrow
        Dim dlat As Double
        Dim dlon As Double
        Dim arrowL As Double = My.Settings.WindArrowSize / 1000
        Dim angleB As Double = 15

        Dim arrowLat As Double
        Dim arrowLon As Double
        Dim rArrowB As Double
        Dim radArrow As Double
        rArrowB = rb - angleB
        rArrowB = rArrowB Mod 360
        radArrow = degtorad(rArrowB)

        arrowLat = latB - Math.Cos(radArrow)*(arrowL*Main._latScale)
        arrowLon = lonB - Math.Sin(radArrow)*(arrowL*Main._lonScale)

        ' arrow apex
        Dim APexLat As Double
        Dim APexLon As Double

        dlat = arrowL*0.75
        dlon = arrowL*0.75
        APexLat = latB - Math.Cos(rad2)*(dlat*Main._latScale)
        APexLon = lonB - Math.Sin(rad2)*(dlon*Main._lonScale)

        ' plot ID
        If ID Then
            Dim iLat As Double
            Dim iLon As Double
            Dim idRad As Double
            Dim idPoints As Integer = 12

            For i As Integer = 1 To idPoints + 1
                idRad = degtorad((360/idPoints)*i)
                iLat = cLat + Math.Cos(idRad)*(0.1*Main._latScale)
                iLon = cLon + Math.Sin(idRad)*(0.1*Main._lonScale)
                If i = 1 Then
                    writePlot(iLat, iLon, 1)
                Else
                    writePlot(iLat, iLon, 0)
                End If
            Next
        End If
        ' write line
        writePlot(endLat, endLon, 1)
        writePlot(cLat, cLon, 0)
        writePlot(latB, lonB, 0)
        writePlot(arrowLat, arrowLon, 0)
        writePlot(APexLat, APexLon, 0)

    End Sub

    ''' <summary>
    ''' Append-only form of lineCalcToOnly; endLat/endLon equal the centre, so the first point
    ''' written is the centre itself.
    ''' </summary>
    Sub lineCalc_AddToOnly(ByVal trkOne As Integer,
                           ByVal trkName As String,
                           ByVal lineLength As Double,
                           ByVal Wind As Double,
                           ByVal Colour As Integer,
                           ByVal Width As Integer,
                           ByVal ID As Boolean)
        ' draw a line from a bearing and length. Line is plotted from a designated point of origin
        ' the origin can be the mapCentre or an option later on.
        Dim brg As Double
        Dim rb As Double
        Dim rad1 As Double
        Dim rad2 As Double
        Dim cLat As Double
        Dim cLon As Double
        Dim endLat As Double
        Dim endLon As Double
        cLat = Main._wgsLat
        cLon = Main._wgsLon

        'test unit
        brg = Wind
        rad1 = degtorad(brg)
        rb = calcRecip(brg)
        rad2 = degtorad(rb)

        'brg+length
        endLat = cLat
        endLon = cLon

        ' end of line
        Dim latB As Double
        Dim lonB As Double

        latB = cLat - Math.Cos(rad1)*(lineLength*Main._latScale)
        lonB = cLon - Math.Sin(rad1)*(lineLength*Main._lonScale)

        'direction arrow
        Dim dlat As Double
        Dim dlon As Double
        Dim arrowL As Double = My.Settings.WindArrowSize / 1000
        Dim angleB As Double = 15

        Dim arrowLat As Double
        Dim arrowLon As Double
        Dim rArrowB As Double
        Dim radArrow As Double
        rArrowB = rb - angleB
        rArrowB = rArrowB Mod 360
        radArrow = degtorad(rArrowB)

        arrowLat = latB - Math.Cos(radArrow)*(arrowL*Main._latScale)
        arrowLon = lonB - Math.Sin(radArrow)*(arrowL*Main._lonScale)

        ' arrow apex
        Dim APexLat As Double
        Dim APexLon As Double

        dlat = arrowL*0.75
        dlon = arrowL*0.75
        APexLat = latB - Math.Cos(rad2)*(dlat*Main._latScale)
        APexLon = lonB - Math.Sin(rad2)*(dlon*Main._lonScale)

        ' plot ID
        If ID Then
            Dim iLat As Double
            Dim iLon As Double
            Dim idRad As Double
            Dim idPoints As Integer = 12

            For i As Integer = 1 To idPoints + 1
                idRad = degtorad((360/idPoints)*i)
                iLat = cLat + Math.Cos(idRad)*(0.1*Main._latScale)
                iLon = cLon + Math.Sin(idRad)*(0.1*Main._lonScale)
                If i = 1 Then
                    writePlot(iLat, iLon, 1)
                Else
                    writePlot(iLat, iLon, 0)
                End If
            Next
        End If
        ' write line
        writePlot(endLat, endLon, 1)
        writePlot(cLat, cLon, 0)
        writePlot(latB, lonB, 0)
        writePlot(arrowLat, arrowLon, 0)
        writePlot(APexLat, APexLon, 0)


    End Sub
    ''' <summary>
    ''' Appends a line from the reciprocal end straight to the bearing end, then the barb and apex,
    ''' with no centre point or ring. The caller owns PrepPlot and the file output.
    ''' </summary>
    Sub lineCalc2(ByVal trkOne As Integer,
                  ByVal trkName As String,
                  ByVal lineLength As Double,
                  ByVal Wind As Double,
                  ByVal Colour As Integer,
                  ByVal Width As Integer)
        ' draw a line from a bearing and length. Line is plotted from a designated point of origin
        ' the origin can be the mapCentre or an option later on.
        Dim cLat As Double = Main._wgsLat
        Dim cLon As Double = Main._wgsLon
        Dim endLat As Double
        Dim endLon As Double

        'test unit
        Dim brg As Double = Wind
        Dim rad1 As Double = degtorad(brg)
        Dim rb As Double = calcRecip(brg)
        Dim rad2 As Double = degtorad(rb)

        'brg+length
        endLat = cLat - Math.Cos(rad2)*(lineLength*Main._latScale)
        endLon = cLon - Math.Sin(rad2)*(lineLength*Main._lonScale)

        ' end of line
        Dim latB As Double
        Dim lonB As Double

        latB = cLat - Math.Cos(rad1)*(lineLength*Main._latScale)
        lonB = cLon - Math.Sin(rad1)*(lineLength*Main._lonScale)

        'direction arrow
        Dim dlat As Double
        Dim dlon As Double
        Dim arrowL As Double = My.Settings.WindArrowSize / 1000
        Dim angleB As Double = 15

        Dim arrowLat As Double
        Dim arrowLon As Double
        Dim rArrowB As Double
        Dim radArrow As Double
        rArrowB = rb - angleB
        rArrowB = rArrowB Mod 360
        radArrow = degtorad(rArrowB)

        arrowLat = latB - Math.Cos(radArrow)*(arrowL*Main._latScale)
        arrowLon = lonB - Math.Sin(radArrow)*(arrowL*Main._lonScale)

        ' arrow apex
        Dim APexLat As Double
        Dim APexLon As Double

        dlat = arrowL*0.75
        dlon = arrowL*0.75
        APexLat = latB - Math.Cos(rad2)*(dlat*Main._latScale)
        APexLon = lonB - Math.Sin(rad2)*(dlon*Main._lonScale)

        ' write line
        writePlot(endLat, endLon, 1)
        writePlot(latB, lonB, 0)
        writePlot(arrowLat, arrowLon, 0)
        writePlot(APexLat, APexLon, 0)

    End Sub

    ''' <summary>
    ''' Draws a two-leg route from lat/lon: leg one runs L1 km toward bearing d1, and leg two L2 km
    ''' from there toward bearing d2. Waypoints LRN1 and LRN2 mark the leg ends, and the old ones
    ''' are deleted first so each call leaves one of each. Here d1 and d2 are the parameters, which
    ''' shadow the module fields of the same names.
    ''' </summary>
    Sub drawLRN(ByVal lat As Double, ByVal lon As Double, ByVal L1 As Double, ByVal d1 As Double, _
                ByVal L2 As Double, ByVal d2 As Double, ByVal trkOne As Integer, ByVal trkName As String, _
                ByVal Colour As Integer, ByVal Width As Integer)
        Dim lat1 As Double
        Dim lon1 As Double
        Dim lat2 As Double
        Dim lon2 As Double

        OziDotNet.oziDeleteWpByName("LRN1")
        OziDotNet.oziDeleteWpByName("LRN2")

        d1 = degtorad(d1)
        d2 = degtorad(d2)

        ' drop LRN 1
        lat1 = lat - Math.Cos(d1)*(L1*Main._latScale)
        lon1 = lon - Math.Sin(d1)*(L1*Main._lonScale)

        OziDotNet.oziCreateWP("LRN1", -1, lat1, lon1, -1, -1, -1, -1, -1, -1, -1, 0, "Made by oziTarget", -1, -1, -1)

        ' drop lrn2
        lat2 = lat1 - Math.Cos(d2)*(L2*Main._latScale)
        lon2 = lon1 - Math.Sin(d2)*(L2*Main._lonScale)

        OziDotNet.oziCreateWP("LRN2", -1, lat2, lon2, -1, -1, -1, -1, -1, -1, -1, 0, "Made by oziTarget", -1, -1, -1)

        ' draw line
        PrepPlot(trkName, 2, ColourToRGB(Colour))

        writePlot(lat, lon, 1)
        writePlot(lat1, lon1, 0)
        writePlot(lat2, lon2, 0)
        Using sw As StreamWriter = New StreamWriter(Main.appData + "tempLine.plt", True)
            sw.WriteLine(plotStr)
        End Using

        OziDotNet.oziLoadTrackFile(trkOne, Main.appData + "tempLine.plt")
        File.Delete(Main.appData + "tempLine.plt")
        OziDotNet.oziShowTrack(trkOne)
        OziDotNet.oziRefreshMap()
    End Sub

    ''' <summary>
    ''' Like lineCalc, but it starts from Main._Lat/_Lon rather than Main._wgsLat/_wgsLon and goes
    ''' only toward the bearing: current position, far end, one barb and the apex. The constant
    ''' 0.01745329252 is π/180, the degree-to-radian factor.
    ''' </summary>
    Sub lineCalcCurrent(ByVal trkOne As Integer,
                        ByVal trkName As String,
                        ByVal lineLength As Double,
                        ByVal Wind As Double,
                        ByVal Colour As Integer,
                        ByVal Width As Integer)
        ' draw line at length L and bearing d away from point
        ' a,b to c,d
        Dim L1 As Double
        Dim L2 As Double

        L1 = lineLength*Main._latScale
        L2 = lineLength*Main._lonScale

        Dim a As Double
        Dim b As Double
        a = Main._Lat
        b = Main._Lon
        Dim c As Double
        Dim d As Double

        'test unit
        Dim [and] As String = Wind
        Dim andD As Double = CDbl([and])
        Dim andR As Double = andD*0.01745329252

        Dim andB As Double = calcRecip(andD)

        Dim andBR As Double = andB*0.01745329252

        ' c, d is the far end of the line, lineLength km along the bearing.
        c = a - Math.Cos(andR)*L1
        d = b - Math.Sin(andR)*L2

        Dim arrowL As Double = CDbl((My.Settings.WindArrowSize / 1000))

        Dim latB As Double
        Dim lonB As Double
        Dim angleB As Double = 15


        Dim latArrow As Double
        Dim lonArrow As Double

        Dim arrowRads As Double
        Dim rotBrg As Double
        rotBrg = andB - angleB
        rotBrg = rotBrg Mod 360
        arrowRads = rotBrg*0.01745329252
        L1 = arrowL*Main._latScale
        L2 = arrowL*Main._lonScale

        latB = c - Math.Cos(arrowRads)*L1
        lonB = d - Math.Sin(arrowRads)*L2

        Dim latAPex As Double
        Dim lonAPex As Double

        Dim brgP As Double = andBR

        L1 = arrowL*0.75*Main._latScale
        L2 = arrowL*0.75*Main._lonScale

        latAPex = c - Math.Cos(brgP)*L1
        lonAPex = d - Math.Sin(brgP)*L2

        PrepPlot(trkName, Width, ColourToRGB(Colour))
        writePlot(Main._Lat, Main._Lon, 1)
        writePlot(c, d, 0)
        writePlot(latB, lonB, 0)
        writePlot(latAPex, lonAPex, 0)
        Using sw As StreamWriter = New StreamWriter(Main.appData + "tempWind.plt", True)
            sw.WriteLine(plotStr)
        End Using

        OziDotNet.oziLoadTrackFile(trkOne, Main.appData + "tempWind.plt")
        File.Delete(Main.appData + "tempWind.plt")
        OziDotNet.oziShowTrack(trkOne)
        OziDotNet.oziRefreshMap()


    End Sub
    'generic directions

    Function calcRecip(ByVal bearingIn As Double) As Double
        ' calculate reciprocal angle of a bearing
        bearingIn = 180 + bearingIn
        ' Example: 270 becomes 450, then 90 after Mod 360. Inputs must be non-negative, since Mod
        ' keeps the sign of a negative dividend.
        bearingIn = bearingIn Mod 360
        calcRecip = bearingIn
    End Function

    ''' <summary>
    ''' Converts a true angle to the display reference. With "Magnetic", magVar is subtracted and
    ''' the result wrapped into 0..360; the HDG and BRG captions are relabelled either way. Example:
    ''' 10° with magVar 12 gives -2, then 358.
    ''' </summary>
    Function MagOrTrue(ByVal angleIn As Double) As Double
        If My.Settings.magtrue = "Magnetic" Then
            Main.f4L.Text = "HDG - M"
            Main.f5L.Text = "BRG - M"
            angleIn = angleIn - CDbl(My.Settings.magVar)
            angleIn = angleIn Mod 360
            If angleIn < 0 Then angleIn += 360
        Else
            Main.f4L.Text = "HDG - T"
            Main.f5L.Text = "BRG - T"
        End If

        Return angleIn
    End Function

    ''' <summary>
    ''' Adds magVar and wraps into 0..360. Example: 355 with magVar 10 gives 5.
    ''' </summary>
    Function TrueToMag(ByVal angleIn As Double) As Double
        angleIn = (angleIn + CDbl(My.Settings.magVar)) Mod 360
        If angleIn < 0 Then angleIn += 360

        Return angleIn
    End Function

    ''' <summary>
    ''' Converts a point from the current map datum to WGS 84 through OziExplorer. The converted
    ''' pair is stored in llNew and in Main._wgsLat/_wgsLon and returned. The map datum is fetched
    ''' fresh on each call and saved to Main.mapdatum.
    ''' </summary>
    Function WGS(ByVal lat As Double, ByVal lon As Double) As datumConv

        Dim datum As String = "WGS 84"
        Dim ptr As IntPtr
        OziDotNet.oziGetMapDatum(ptr, Main.dataLength)
        Main.mapdatum = Runtime.InteropServices.Marshal.PtrToStringAnsi(ptr, Main.dataLength)

        OziDotNet.oziConvertDatum(Main.mapdatum, datum, lat, lon)
        llNew.lat = lat
        llNew.lon = lon
        Main._wgsLat = lat
        Main._wgsLon = lon
        Return llNew
    End Function

    ''' <summary>
    ''' Same steps in the other direction, WGS 84 to the map datum; this too writes the result into
    ''' Main._wgsLat and Main._wgsLon.
    ''' </summary>
    Function WGStoMap(ByVal lat As Double, ByVal lon As Double) As datumConv
        Dim datum As String = "WGS 84"
        Dim ptr As IntPtr
        OziDotNet.oziGetMapDatum(ptr, Main.dataLength)
        Main.mapdatum = Runtime.InteropServices.Marshal.PtrToStringAnsi(ptr, Main.dataLength)

        OziDotNet.oziConvertDatum(datum, Main.mapdatum, lat, lon)
        llNew.lat = lat
        llNew.lon = lon
        Main._wgsLat = lat
        Main._wgsLon = lon
        Return llNew
    End Function

    ''' <summary>
    ''' Same conversion as WGStoMap but leaves Main._wgsLat and Main._wgsLon untouched.
    ''' </summary>
    Function toMAP(ByVal lat As Double, ByVal lon As Double) As datumConv
        Dim datum As String = "WGS 84"
        Dim ptr As IntPtr
        OziDotNet.oziGetMapDatum(ptr, Main.dataLength)
        Main.mapdatum = Runtime.InteropServices.Marshal.PtrToStringAnsi(ptr, Main.dataLength)

        OziDotNet.oziConvertDatum(datum, Main.mapdatum, lat, lon)
        llNew.lat = lat
        llNew.lon = lon

        Return llNew
    End Function

    ''' <summary>
    ''' Swaps the low and high bytes of the 24-bit colour value and drops any alpha byte. Example:
    ''' &amp;H112233 becomes &amp;H332211.
    ''' </summary>
    Function ColourToRGB(ByVal a As Integer) As Integer
        Dim b As Integer
        b = ((((a And 16777215) And 255)*65536) Or (((((a And 16777215)\256) And 255)*256)) Or (((a And 16777215)\65536) And 255))

        Return b
    End Function

    Function invRGB(ByVal a As Integer) As Integer
        ' Complement within 24 bits: white, 16777215, becomes 0.
        invRGB = 16777215 - a
    End Function

    ''' <summary>
    ''' Drops iters + 1 waypoints, named C1 upward, on a circle of dist km around the point, between
    ''' Main.pauseMM and Main.resumeMM. Angles run from one step to 360° plus one step, so the last
    ''' waypoint sits on the first. Example: iters 12 gives 30°, 60° up to 390°.
    ''' </summary>
    Sub wptCircle(ByVal iters As Long, ByVal wpLat As Double, ByVal wpLon As Double, ByVal dist As Double)

        Dim Circumference As Integer
        Circumference = iters
        Dim Ci As Double
        Dim X As Double
        Dim Y As Double
        Dim radT As Double
        Dim radN As Double
        radT = dist*Main._latScale
        radN = dist*Main._lonScale
        Main.pauseMM()
        For i As Integer = 1 To (iters + 1)
            Ci = (360/iters)*i
            Ci = Ci*0.01745329252
            X = wpLat + Math.Cos(Ci)*radT
            Y = wpLon + Math.Sin(Ci)*radN

            OziDotNet.oziCreateWP("C" + i.ToString, -1, X, Y, 50, -1, -1, -1, -1, -1, -1, 0, "Test Circle", -1, -1, _
                                  -1)
        Next
        Main.resumeMM()

    End Sub

    ''' <summary>
    ''' Appends a closed ring of iters + 1 points to plotStr; the caller prepares and loads the
    ''' track. dist is in taskUnits: "M" (metres) and "Nm" (nautical miles) are turned into km, and
    ''' any other setting is taken as km already.
    ''' </summary>
    Sub drawCircle(ByVal iters As Long, ByVal wpLat As Double, ByVal wpLon As Double, ByVal dist As Double)
        ' creates a plot inacc format for plotting to oziExplorer

        Dim Circumference As Integer
        Circumference = iters
        If My.Settings.taskUnits = "M" Then
            dist = m2km(dist)
        End If
        If My.Settings.taskUnits = "Nm" Then
            dist = nm2km(dist)
        End If

        Dim Ci As Double
        Dim X As Double
        Dim Y As Double
        Dim radT As Double
        Dim radN As Double
        radT = dist*Main._latScale
        radN = dist*Main._lonScale

        For i As Integer = 1 To (iters + 1)
            Ci = (360/iters)*i
            Ci = Ci*0.01745329252
            X = wpLat + Math.Cos(Ci)*radT
            Y = wpLon + Math.Sin(Ci)*radN
            If i = 1 Then
                writePlot(X, Y, 1)
            Else
                writePlot(X, Y, 0)
            End If
        Next

    End Sub
    ''' <summary>
    ''' Appends a radius from the waypoint to a point dist km away on bearing start and marks that
    ''' point with a "Transit" waypoint labelled in metres. It then appends an arc through that
    ''' point. The arc width depends on dist: 120° below 1 km, 60° between 1 and 3 km, 30° above 3
    ''' km, drawn in 3° steps.
    ''' </summary>
    Sub drawArc(ByVal wpLat As Double, ByVal wpLon As Double, ByVal dist As Double, ByVal start As Double)

        Dim iters As Integer = 120

        Dim Circumference As Integer
        Dim Ci As Double
        Dim X As Double
        Dim Y As Double
        Dim radT As Double
        Dim radN As Double
        Dim eA As Double = 360/iters
        Dim no As Integer
        Dim nI As Integer

        ' A dist of exactly 1 or 3 matches no branch, so no stays 0 and no arc points are drawn.
        If dist < 1 Then
            no = 120
        ElseIf dist > 1 And dist < 3 Then
            no = 60
        ElseIf dist > 3 Then
            no = 30
        End If

        nI = Math.Round(no/eA, 0)

        radT = dist*Main._latScale
        radN = dist*Main._lonScale

        writePlot(wpLat, wpLon, 1)

        Ci = degtorad(start)
        X = wpLat + Math.Cos(Ci)*radT
        Y = wpLon + Math.Sin(Ci)*radN

        writePlot(X, Y, 0)
        OziDotNet.oziDeleteWpByName("Transit")
        ' The old Transit waypoint is removed first so only one exists.
        OziDotNet.oziCreateWP("Transit", 1, X, Y, -777, -1, -1, -1, -1, -1, -1, 0, CStr(Math.Round(dist*1000, 0)) & "m", _
                              -1, _
                              -1, -1)

        ' The arc starts half its width past start and steps back by eA. With no = 60 it runs from
        ' start + 27° down to start - 30° in 20 points.
        start = start + (no/2)
        For i = 1 To (nI)
            Ci = (start - (eA*i))*(0.01745329252)
            X = wpLat + Math.Cos(Ci)*radT
            Y = wpLon + Math.Sin(Ci)*radN
            If i = 1 Then
                writePlot(X, Y, 1)
            Else
                writePlot(X, Y, 0)
            End If
        Next

    End Sub
    ''' <summary>
    ''' Appends an arc of taskArc degrees centred on the reciprocal of start, in 2° steps, with dist
    ''' in taskUnits as in drawCircle. Example: taskArc 90 and start 45 centre the arc on 225°,
    ''' running from 270° down to 180° in 46 points.
    ''' </summary>
    Sub drawTaskArc(ByVal wpLat As Double, ByVal wpLon As Double, ByVal dist As Double, ByVal start As Double)

        Dim iters As Integer = CInt(My.Settings.taskArc)
        Dim eA As Double = 2


        Dim no As Integer = Math.Round(iters/eA, 0)

        If My.Settings.taskUnits = "M" Then
            dist = m2km(dist)
        End If
        If My.Settings.taskUnits = "Nm" Then
            dist = nm2km(dist)
        End If


        Dim radT As Double = dist*Main._latScale
        Dim radN As Double = dist*Main._lonScale
        start = start + 180 + (iters/2)

        For i = 0 To (no)

            Dim Ci As Double = (start - (eA*i))*(0.01745329252)
            Dim X As Double = wpLat + Math.Cos(Ci)*radT
            Dim Y As Double = wpLon + Math.Sin(Ci)*radN

            If i = 0 Then
                writePlot(X, Y, 1)
            Else
                writePlot(X, Y, 0)
            End If
        Next

    End Sub
    'orreried Calcs
    Public Function CPA() As Double
        ' Closest approach in metres if the current track is held: Main._Dist times the sine of
        ' the turn angle. Example: 2000 m and a 30° turn give 1000 m. Returns 0 when the CPA field
        ' is off, OziExplorer is absent, or the turn exceeds 90°.
        If My.Settings.T_CPA_v = False Then
            Return 0
        End If
        If Main.OEfound = False Then
            Return 0
        End If
        ' the CPA is shortest distance between the waypoint and the turn line
        ' set at 90 degrees to bearing
        ' bearing will always be between 0 and 90
        If Main._turnVal > 90 Then
            Return 0
        End If
        Dim cpaMetres As Double
        cpaMetres = Math.Sin(degtorad(Main._turnVal))*Main._Dist
        cpaMetres = Math.Round(cpaMetres, 0)

        Return cpaMetres
    End Function

    ''' <summary>
    ''' Recomputes the waypoint position and calibrates if no scale is set yet. It then draws the
    ''' transit marker into track Main.T07: a radius perpendicular to the track on the turn side, as
    ''' long as the CPA, and an arc through its end. The caption on Main shows that CPA.
    ''' </summary>
    Public Sub navTransit()
        If Main.OEfound Then

            ' ensure latest data loaded
            WptLocation()
            If Main._latScale = 0 Then
                Calibration(Main._wptLat, Main._wptLon)
            End If

            Dim iCog As Double
            Dim iBrg As Double
            Dim iDist As Double
            Dim iWp As String
            Dim iLat As Double
            Dim iLon As Double
            Dim cpaMetres As Double
            Dim lineWidth As Double

            If Main._turnVal > 90 Then
                MsgBox("Drop now - you are going the wrong way!")

            End If

            iCog = Main._Track
            lineWidth = CDbl(My.Settings.transitLW)
            iBrg = Main._Bearing
            iDist = Main._Dist
            iWp = Main._WptName
            iLat = Main._Lat
            iLon = Main._Lon

            ' determine turn direction
            Dim brg As Double

            ' Perpendicular bearing on the turn side: track + 90 for a right turn, track - 90 for
            ' a left. With neither letter set, brg stays 0. Mod keeps a negative sign, so track 30
            ' turning left gives -60, which sine and cosine treat like 300.
            If Main._Turn = "R" Then
                brg = (iCog + 90) Mod 360
            End If
            If Main._Turn = "L" Then
                brg = (iCog - 90) Mod 360
            End If

            ' Same formula as CPA, but unrounded and without its guards.
            cpaMetres = Math.Sin(degtorad(Main._turnVal))*iDist
            Main.transitLBL.Text = "Transit   " + CStr(Math.Round(cpaMetres, 0)) + "m"

            ' The track is cleared before reloading, so the new transit replaces the previous one.
            OziDotNet.oziClearTrack(Main.T07)
            PrepPlot("Transit Line", CInt(My.Settings.transitLW), ColourToRGB(My.Settings.transitLC.ToArgb))
            drawArc(Main._wptLat, Main._wptLon, (cpaMetres)/1000, brg)
            Using sw As StreamWriter = New StreamWriter(Main.appData + "tempTransit.plt", True)
                sw.WriteLine(plotStr)
            End Using

            OziDotNet.oziLoadTrackFile(Main.T07, Main.appData + "tempTransit.plt")
            File.Delete(Main.appData + "tempTransit.plt")
            OziDotNet.oziShowTrack(Main.T07)

        End If

    End Sub

    ''' <summary>
    ''' Converts lat/lon to grid coordinates through OziExplorer, using the map datum and projection
    ''' parameters held on Main. Results arrive in Main._Easting, Main._Northing and, from the
    ''' returned pointer, Main._Zone. Main.mapdatum and the projection values must already be set,
    ''' as mapDetails does before calling it.
    ''' </summary>
    Sub LL2Grid(ByVal Gridsystem As Integer, ByVal MYLat As Double, ByVal MYLon As Double)
        Dim ptr As IntPtr
        OziDotNet.oziConvertLL2Grid(Main._gridSystem, MYLat, MYLon, Main.mapdatum, ptr, Main._Easting, Main._Northing, Main.lat0, Main.lon0, Main.lat1, Main.lat2, Main.K0, Main.X0, Main.Y0)
        Main._Zone = System.Runtime.InteropServices.Marshal.PtrToStringAnsi(ptr)

    End Sub

    ''' <summary>
    ''' Appends a small diamond around the point: four directions plus a closing point, at a radius
    ''' of wptIdScale metres turned into km.
    ''' </summary>
    Public Sub drawWptId(ByVal wpLat As Double, ByVal wpLon As Double, ByVal tNo As Integer)
        ' get the WtpID circle    

        Dim Circumference As Integer = 4
        Dim Ci As Double
        Dim X As Double
        Dim Y As Double

        Dim radT As Double = My.Settings.wptIdScale/1000*Main._latScale
        Dim radN As Double = My.Settings.wptIdScale/1000*Main._lonScale

        For i = 1 To (Circumference + 1)
            Ci = (360/Circumference)*i
            Ci = Ci*0.01745329252
            X = wpLat + Math.Cos(Ci)*radT
            Y = wpLon + Math.Sin(Ci)*radN
            If i = 1 Then
                writePlot(X, Y, 1)
            Else
                writePlot(X, Y, 0)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Appends a target marker to plotStr2 according to targetLineT: a triangle of radius
    ''' hwzIdScale metres around point B, a line from A to B, or both. Any other setting appends
    ''' nothing.
    ''' </summary>
    Sub drawMtarget(ByVal lat_a As Double, ByVal lon_a As Double, ByVal lat_b As Double, ByVal lon_b As Double)
        Dim Circumference As Integer = 3
        Dim no As Integer = Circumference
        Dim Ci As Double
        Dim X As Double
        Dim Y As Double

        Dim radT As Double = My.Settings.hwzIdScale/1000*Main._latScale
        Dim radN As Double = My.Settings.hwzIdScale/1000*Main._lonScale

        If My.Settings.targetLineT = "ID Only" Then
            For i = 1 To (no + 1)
                Ci = degtorad(360/Circumference*i)
                X = lat_b + Math.Cos(Ci)*radT
                Y = lon_b + Math.Sin(Ci)*radN
                If i = 1 Then
                    writePlot2(X, Y, 1)
                Else
                    writePlot2(X, Y, 0)
                End If
            Next
            Exit Sub
        End If

        If My.Settings.targetLineT = "Line Only" Then
            ' line only
            writePlot2(lat_a, lon_a, 1)
            writePlot2(lat_b, lon_b, 0)
            Exit Sub
        End If

        If My.Settings.targetLineT = "Line & ID" Then
            For i = 1 To (no + 1)
                Ci = degtorad(360/Circumference*i)
                X = lat_b + Math.Cos(Ci)*radT
                Y = lon_b + Math.Sin(Ci)*radN
                If i = 1 Then
                    writePlot2(X, Y, 1)
                Else
                    writePlot2(X, Y, 0)
                End If
            Next
            ' The line starts a new segment so it is not joined to the triangle.
            writePlot2(lat_a, lon_a, 1)
            writePlot2(lat_b, lon_b, 0)
        End If

    End Sub

    ''' <summary>
    ''' Places the active waypoint from the current position, Main._Bearing in degrees and
    ''' Main._Dist in metres. It recalibrates the scales at the current position, steps the offsets
    ''' on that flat scale, then asks OziExplorer for the elevation there. NaN in bearing or
    ''' distance, or a latitude of exactly 0, leaves Main._wptLat/_wptLon unchanged.
    ''' </summary>
    Public Sub WptLocation()

        Dim aLat As Double = Main._Lat
        Dim aLon As Double = Main._Lon
        Dim aBearing As Double = Main._Bearing
        Dim aCourseDist As Double = Main._Dist

        If Not Double.IsNaN(aBearing) Then
            If Not Double.IsNaN(aCourseDist) Then

                ' For a Double, comparing with Nothing means comparing with 0.
                If Main._Lat = Nothing Then
                    Exit Sub
                End If

                ' aCourseDist = distance to the point to be calculated
                ' aBearing = true direction from point in decimal degrees
                ' aLat  = Latitude of given point in decimal degrees
                ' aLon = Longitude of given Point in decimal degrees

                ' before projecting code needs to be localised to mapDatum
                Dim ptr As IntPtr
                OziDotNet.oziGetMapDatum(ptr, Main.dataLength)

                Main.mapdatum = Runtime.InteropServices.Marshal.PtrToStringAnsi(ptr, Main.dataLength)

                Calibration3()

                Dim aLatDegreesOffset As Double
                Dim aLonDegreesOffset As Double
                ' Metres to km, then km times the degree-per-km scales.
                aLatDegreesOffset = (aCourseDist/1000)*Main._latScale
                aLonDegreesOffset = (aCourseDist/1000)*Main._lonScale

                aBearing = degtorad(aBearing)
                Main._wptLat = aLat - Math.Cos(aBearing)*aLatDegreesOffset
                Main._wptLon = aLon - Math.Sin(aBearing)*aLonDegreesOffset

                'datum is WGS84
                OziDotNet.oziGetElevation(Main._wptLat, Main._wptLon, Main._WptElev, Main.eFilename, Main.eResolution)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Places the waypoint with Vincenty's direct method instead of the flat scales. If vincDir
    ''' does not converge, the waypoint takes the point vincDir produced on an earlier call.
    ''' </summary>
    Public Sub WptLocation_backup()

        If Main.OEfound Then

            ' projects point on to map datum
            ' returns projected point.
            Dim obj As Object = New Object()
            SyncLock (obj)
                Dim aLat As Double = Main._Lat
                Dim aLon As Double = Main._Lon
                Dim aBearing As Double = Main._Bearing
                Dim aCourseDist As Double = Main._Dist

                If Double.IsNaN(aBearing) Then
                    Exit Sub
                End If

                If Double.IsNaN(aCourseDist) Then
                    Exit Sub
                End If

                vincDir(aLat, aLon, aBearing, aCourseDist)


                ' convert back to degrees
                Main._wptLat = vinDirect.lat
                Main._wptLon = vinDirect.lon

                OziDotNet.oziGetElevation(Main._wptLat, Main._wptLon, Main._WptElev, Main.eFilename, Main.eResolution)

            End SyncLock

        End If


    End Sub

    ''' <summary>
    ''' Picks one of levels evenly spaced colours on a 965-step scale running blue, cyan, green,
    ''' yellow, red, with each channel at most 240; level is 1-based. Example: levels 5, level 3
    ''' gives step 2 × 241 = 482, pure green, while level 1 is blue and level 5 red. A level beyond
    ''' levels lands past 964, matches no case and comes out black. The result is written to colour
    ''' and returned.
    ''' </summary>
    Function colourShade(ByVal levels As Integer, ByVal level As Integer, ByRef colour As System.Drawing.Color)
        ' return colour name from 0 to 964 (white to blue) in increasing blue channnel
        Dim r As Integer
        Dim g As Integer
        Dim b As Integer
        Dim total As Integer = 241*4 'Max value of rgb

        level = level - 1
        ' A single level would make the gap divide by zero, so it is treated as two, giving a gap
        ' of 964.
        If levels = 1 Then levels = 2
        Dim gap As Double = total/(levels - 1)
        Dim ll As Integer
        ll = Math.Round(level*gap, 0)

        ' Now check where the positions fall in selector and set colour
        Select Case ll

            Case 0 To 240
                ' r g b position
                r = 0
                g = ll Mod 241
                b = 240
            Case 241 To 481
                ' r g b position
                r = 0
                g = 240
                b = 240 - ll Mod 241
            Case 482 To 722
                ' r g b position
                r = ll Mod 241
                g = 240
                b = 0
            Case 723 To 963
                ' r g b position
                r = 240 + 0
                g = 240 - ll Mod 241
                b = 0
            Case 964
                r = 240
                g = 0
                b = 0
        End Select
        colour = ColorTranslator.FromOle(RGB(r, g, b))
        Return colour

    End Function


    ''' <summary>
    ''' Colour band for a speed in steps of 5: the value is rounded up, then down to a multiple of
    ''' 5. Example: 12.3 becomes 13, then 10. Values from 50 to 300 share dark purple; anything
    ''' landing outside 0 to 300 matches no case and is black.
    ''' </summary>
    Function colourSpeed(ByVal speed As Double, ByRef colour As System.Drawing.Color)
        ' return colour for speed setting
        Dim r As Integer
        Dim g As Integer
        Dim b As Integer

        speed = (Math.Ceiling(speed) - (Math.Ceiling(speed) Mod 5))

        Select Case speed
            Case 0
                r = 0
                g = 85
                b = 255
            Case 5
                r = 0
                g = 164
                b = 226
            Case 10
                r = 0
                g = 255
                b = 170
            Case 15
                r = 75
                g = 255
                b = 87
            Case 20
                r = 167
                g = 255
                b = 5
            Case 25
                r = 229
                g = 245
                b = 2
            Case 30
                r = 255
                g = 113
                b = 3
            Case 35
                r = 202
                g = 133
                b = 0
            Case 40
                r = 129
                g = 45
                b = 0
            Case 45
                r = 109
                g = 12
                b = 56
            Case 50 To 300 'dark purple
                r = 106
                g = 0
                b = 126
        End Select

        colour = ColorTranslator.FromOle(RGB(r, g, b))
        Return colour

    End Function

    ''' <summary>
    ''' Maps level between arrowAMin and arrowAMax onto the same 0..964 scale as colourShade,
    ''' clamped at both ends. Example: min 0, max 9640 and level 4820 give 482, which is green.
    ''' </summary>
    Function colourAltitude(ByVal level As Integer, ByRef colour As System.Drawing.Color)

        ' assume green is 0ft, dark purple is 9900 ft
        ' set 18 steps in this, increments of 500 ft
        Dim total As Integer = 241*4 'Max value of rgb

        Dim mn As Integer = My.Settings.arrowAMin
        Dim mx As Integer = My.Settings.arrowAMax
        Dim ll As Integer
        Dim bigN As Integer = (mx - mn)
        Dim gap As Integer = Math.Ceiling(bigN/50)

        Dim r As Integer
        Dim g As Integer
        Dim b As Integer

        ll = Math.Round(((level - mn)/bigN)*total, 0)
        If ll > 964 Then
            ll = 964
        End If
        If ll < 0 Then
            ll = 0
        End If

        ' Now check where the positions fall in selector and set colour
        Select Case ll

            Case 0 To 240
                ' r g b position
                r = 0
                g = ll Mod 241
                b = 240
            Case 241 To 481
                ' r g b position
                r = 0
                g = 240
                b = 240 - ll Mod 241
            Case 482 To 722
                ' r g b position
                r = ll Mod 241
                g = 240
                b = 0
            Case 723 To 963
                ' r g b position
                r = 240 + 0
                g = 240 - ll Mod 241
                b = 0
            Case 964
                r = 240
                g = 0
                b = 0
        End Select
        colour = ColorTranslator.FromOle(RGB(r, g, b))
        Return colour

    End Function

    ''' <summary>
    ''' Leading digits above the last five of a rounded grid value; 6456789 gives "64". Fewer than
    ''' six digits give an empty string.
    ''' </summary>
    Function preGrid(ByVal grid As Double) As String
        Dim pgs As String = Math.Round(grid, 0).ToString
        Dim x As Integer = pgs.Length
        If x >= 6 Then
            pgs = pgs.Substring(0, x - 5)
        Else
            pgs = ""
        End If

        Return pgs
    End Function

    ''' <summary>
    ''' Picks black or white text for a background given as an ARGB integer, using perceived
    ''' luminance 0.299 R + 0.587 G + 0.114 B. Example: yellow (255, 255, 0) has luminance about
    ''' 0.89 and cVal 0.11, so black. Returns RGB(0,0,0) or RGB(255,255,255) as an integer.
    ''' </summary>
    Public Function ContrastColor(ByVal ColorInt As Integer) As Integer
        Dim Threshold As Integer = 128%
        Dim RGBVal As Integer = 0 'black
        Dim cVal As Double = 0
        Dim BaseColor As Color = Color.FromArgb(ColorInt)
        ' Counting the perceptive luminance - human eye favors green color...
        cVal = 1 - ((0.299*BaseColor.R) + (0.587*BaseColor.G) + (0.114*BaseColor.B))/255
        If cVal < 0.5 Then
            RGBVal = 0 ' bright colors - black font
        Else
            RGBVal = 255 ' dark colors - white font
        End If
        Return RGB(RGBVal, RGBVal, RGBVal)
    End Function

    ''' <summary>
    ''' Flat-scale destination point: dist metres on bearing degrees from A, using the calibrated
    ''' degree-per-km scales. The result goes into the shared projected field and is returned. There
    ''' is no declared return type, so the caller receives it as Object.
    ''' </summary>
    Public Function projectWpt(ByVal lat_A As Double, _
                 ByVal lon_A As Double, _
                 ByVal dist As Double, _
                 ByVal bearing As Double)

        Dim pLatD As Double
        Dim pLonD As Double
        pLatD = (dist/1000)*Main._latScale
        pLonD = (dist/1000)*Main._lonScale
        bearing = degtorad(bearing)
        projected.lat = lat_A - Math.Cos(bearing)*pLatD
        projected.lon = lon_A - Math.Sin(bearing)*pLonD

        Return projected

    End Function
    ''' <summary>
    ''' Moves a point that lies outside the primary screen's working area. An off-screen X becomes
    ''' half the width and an off-screen Y half the height, each axis on its own. It also stores the
    ''' working-area size in Main.winW and Main.winH.
    ''' </summary>
    Public Function reposition(ByVal position As System.Drawing.Point) As Point
        Main.winW = My.Computer.Screen.WorkingArea.Width
        Main.winH = My.Computer.Screen.WorkingArea.Height

        If position.X > Main.winW Then
            position = New Point(Main.winW/2, position.Y)
        End If
        If position.Y > Main.winH Then
            position = New Point(position.X, Main.winH/2)
        End If

        If position.X < 0 Then
            position = New Point(Main.winW/2, position.Y)
        End If
        If position.Y < 0 Then
            position = New Point(position.X, Main.winH/2)
        End If

        Return position

    End Function
    ''' <summary>
    ''' Compares magnitudes with a relative tolerance of one millionth of |a|, so 10 and -10 count
    ''' as equal, as do 10 and 10.000009. With a = 0 the tolerance is 0, and only an exact 0
    ''' matches.
    ''' </summary>
    Public Function compareLatLon(ByVal a As Double, ByVal b As Double) As Boolean
        ' as code wrap lat 0 and -, test using absolute then restore
        a = Math.Abs(a)
        b = Math.Abs(b)
        Dim smallValue As Double
        smallValue = Math.Abs(a*0.000001)
        If Math.Abs(a - b) <= smallValue Then
            Return True
        Else
            Return False
        End If
    End Function

    Function roundGrid(ByVal a As Double, ByVal meters As Integer) As Double
        ' Rounds to the nearest multiple of meters; halves go to even.
        roundGrid = Math.Round((a/meters), 0)*meters
    End Function

    ''' <summary>
    ''' Easting is pushed up to the next whole kilometre and northing to the nearest one. Example:
    ''' 456100 gives 457000 as "E" and 456000 as "N". Any other ne returns the value unchanged.
    ''' </summary>
    Public Function roundGrid2(ByVal a As Double, ByVal ne As String) As Double
        ' roundgrid to next 1km
        If ne = "E" Then
            a = Math.Ceiling((a/1000))*1000
        End If
        If ne = "N" Then
            a = Math.Round((a/1000), 0)*1000
        End If

        Return a

    End Function

    ''' <summary>
    ''' Ray-casting test: count the polygon edges that cross the horizontal line through (x, y) to
    ''' the left of x; an odd count means inside. j trails i by one vertex, starting at the last, so
    ''' the closing edge is included. Example: the square (0,0), (10,0), (10,10), (0,10) with point
    ''' (5,5) has one such crossing, the edge at x = 0, so the point is inside. polyX and polyy are
    ''' late-bound Arrays indexed from 0.
    ''' </summary>
    Public Function pointInPolygon(ByVal polycorners As Integer, ByVal polyX As Array, ByVal polyy As Array, ByVal x As Double, ByVal y As Double
    ) As Boolean
        ' if polygon corners are clock or counter-clockwide doesn't matter
        ' test down from y. odd = inside
        Dim i As Integer
        Dim j As Integer ' last point
        Dim c As Boolean = False

        j = polycorners - 1

        For i = 0 To (polycorners - 1)
            ' one end must be below y, othher must be above y
            ' test increasing y height if poly corner triangles are up
            If ((polyy(i) < y) AndAlso (polyy(j) >= y)) OrElse ((polyy(j) < y) AndAlso (polyy(i) >= y)) Then
                ' one end must be to the left of x
                If (polyX(i) <= x) OrElse (polyX(j) <= x) Then
                    ' toggle inside (true/false)
                    c = c Xor (polyX(i) + (y - polyy(i))/(polyy(j) - polyy(i))*(polyX(j) - polyX(i)) < x)
                End If
            End If
            j = i

        Next

        Return c

    End Function

    ''' <summary>
    ''' Rotates a point about the origin by angle degrees, counterclockwise in standard axes.
    ''' Results are converted to Integer by rounding. Example: (10, 0) at 90° gives (0, 10).
    ''' </summary>
    Function RotatePoint(ByVal p As Point, ByVal angle As Double) As Point

        angle = degtorad(angle)
        Dim tX As Integer = p.X*Math.Cos(angle) - p.Y*Math.Sin(angle)
        ' translation for y-component
        Dim tY As Integer = p.Y*Math.Cos(angle) + p.X*Math.Sin(angle)

        Return New Point(tX, tY)
    End Function

    Function movePoint(ByVal p As Point, ByVal cellx As Integer, ByVal celly As Integer) As Point


        Dim tX As Integer = p.X + cellx
        Dim tY As Integer = p.Y + celly

        Return New Point(tX, tY)
    End Function

    ''' <summary>
    ''' Shortens text to fit Width, in the ellipsis style chosen by FormatFlags. With ModifyString,
    ''' MeasureText writes the shortened text back into the string it is given, so a separate copy
    ''' is passed to keep the caller's string unchanged.
    ''' </summary>
    Function CompactString(ByVal MyString As String, _
                           ByVal Width As Integer, _
                           ByVal Font As System.Drawing.Font, _
                           ByVal FormatFlags As TextFormatFlags) As String
        ' Copy the string to a new variable. The CompactString function can
        ' modify this variable.
        Dim Target As String = String.Copy(MyString)

        TextRenderer.MeasureText(Target, Font, _
            New Size(Width, 0), FormatFlags Or TextFormatFlags.ModifyString)

        Return Target
    End Function

    ''' <summary>
    ''' Pads the number to four digits and prefixes "C" when PilotCrew is True, otherwise "P".
    ''' Example: "7" gives "P0007" when PilotCrew is False.
    ''' </summary>
    Public Function EncodeID(ByVal x As String) As String
        ' turns target number into enciphered code
        Dim y As String = x.ToString().PadLeft(4, "0")
        If My.Settings.PilotCrew Then
            y = "C" + y
        Else
            y = "P" + y
        End If
        Return y

    End Function

    ''' <summary>
    ''' Drops one leading zero from a four-character code: "0007" gives "007". A code starting with
    ''' anything else, including the prefix letter added by EncodeID, comes back unchanged.
    ''' </summary>
    Public Function DecodeID(ByVal x As String) As String
        Dim o As String
        o = x
        If x.Substring(0, 1) = "0" Then
            o = x.Substring(1, 3)
        End If

        Return o
    End Function

    ''' <summary>
    ''' Treats the map as too wide when corner 1 is more than 95 km, by the distance function, from
    ''' corner 2 or from corner 4. The internet map entry also counts as too wide. mapDetails must
    ''' have filled the corners first.
    ''' </summary>
    Public Function checkMapTooWide() As Boolean
        ' test map corner1 against corner 2. If greater than a set amount then return true
        Dim mD1 As Double
        Dim mD2 As Double
        mD1 = distance(mapCorner1.lat, mapCorner1.lon, mapCorner2.lat, mapCorner2.lon)

        mD2 = distance(mapCorner1.lat, mapCorner1.lon, mapCorner4.lat, mapCorner4.lon)

        If mD1 > 95 OrElse mD2 > 95 Then
            Return True
        End If

        If Main.mapName = "Internet Maps (Experimental)" Then
            Return True
        End If

        Return False

    End Function


    ''' <summary>
    ''' Point record holding both latitude/longitude and grid fields; easting and northing are text.
    ''' </summary>
    Public Structure position
        Public lat As Double
        Public lon As Double
        Public hemisphere As String
        Public zone As String
        Public datum As String
        Public easting As String
        Public northing As String
        Public note As String
    End Structure

    ''' <summary>
    ''' Black or white for text over a control's background, using the same luminance weights as
    ''' ContrastColor; luminance above 0.5 gives black.
    ''' </summary>
    Public Function GetContrastingColor(ByVal ctrl As Control) As Color
        Dim R As Int32 = ctrl.BackColor.R
        Dim G As Int32 = ctrl.BackColor.G
        Dim B As Int32 = ctrl.BackColor.B

        If (0.299*R + 0.587*G + 0.114*B)/255 > 0.5 Then
            Return Color.Black
        Else
            Return Color.White
        End If
    End Function

    ''' <summary>
    ''' Refreshes Main.mapdatum from OziExplorer, reading Main.dataLength ANSI bytes from the
    ''' returned pointer.
    ''' </summary>
    Sub SetMapDatum()
        ' called when plot id this and mapFiler loads
        ' to set map datum 

        Dim ptr As IntPtr
        OziDotNet.oziGetMapDatum(ptr, Main.dataLength)
        Main.mapdatum = Runtime.InteropServices.Marshal.PtrToStringAnsi(ptr, Main.dataLength)

    End Sub

    ''' <summary>
    ''' Places childForm 5 pixels outside the left or right edge of parentForm, matching side
    ''' without regard to case. Any other side only aligns the tops.
    ''' </summary>
    Public Sub SnapFormToSide(ByVal childForm As Form, ByVal parentForm As Form, ByVal side As String)
        If side.ToLower() = "left" Then
            childForm.Left = parentForm.Left - childForm.Width - 5
        ElseIf side.ToLower() = "right" Then
            childForm.Left = parentForm.Left + parentForm.Width + 5
        End If
        childForm.Top = parentForm.Top
    End Sub

    ''' <summary>
    ''' Waypoint record with every field held as text.
    ''' </summary>
    Public Structure fullWPT
        Public Number As String
        Public Name As String
        Public Symbol As String
        Public lat As String
        Public lon As String
        Public Altitude As String
        Public wpDate As String
        Public MapDisplayFormat As String
        Public PointerDirection As String
        Public GarminDisplayFormat As String
        Public ForeColor As String
        Public BackColor As String
        Public ProximityDistance As String
        Public Description As String
        Public FontSize As String
        Public FontStyle As String
        Public SymbolSize As String
        Public ProximitySymbolPos As String
        Public ProximityTime As String
        Public ProximityRoute As String
        Public FileAttachmentName As String
        Public ProximityFileAttachmentName As String
        Public ProximitySymbolName As String
    End Structure

    ''' <summary>
    ''' One corner of the loaded map, filled by mapDetails with lat/lon, grid easting/northing and
    ''' zone.
    ''' </summary>
    Public Structure mapCorners
        Public lat As Double
        Public lon As Double
        Public east As Double
        Public north As Double
        Public zone As String
        Public ns As String
        Public ew As String

        ' ns/ew are only present when lat/lon used to identofy corners and plotfile specifies the corner type (lat or grid)
        ' not used in newer versions of Oe, but retained in case of use of older plot files.

    End Structure

    ''' <summary>
    ''' Plain latitude/longitude pair in degrees, used for projected and vinDirect.
    ''' </summary>
    Public Structure pWpts
        Public lat As Double
        Public lon As Double
    End Structure

    Public Structure utmPts
        Public Easting As Double
        Public Northing As Double
    End Structure
End Module
