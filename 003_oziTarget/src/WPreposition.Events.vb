Option Compare Text

Imports System.Windows.Forms

Partial Public Class WPreposition
    Inherits System.Windows.Forms.Form


    Private Sub wpReposition_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True

        Me.Location = New Point(Maths.reposition(My.Settings.LP_wpttools))

        ' The check stops a second load from adding the same form name twice.
        If hsh.ContainsKey(Me.Name) = False Then
            hsh.Add(Me.Name, "Open")
        End If

        Maths.mapDetails()
        toolModeSelect("Start")
        Maths.CheckAndCenterForm(Me)

    End Sub
    Private Sub WPreposition_Closing(sender As Object, e As System.EventArgs) Handles Me.FormClosing
        WptCleanup()

        My.Settings.Save()
        hsh.Remove(Me.Name)
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As System.EventArgs) Handles btnSelect.Click
        ' Without OziExplorer, the message goes in the elevation label and the mode is left
        ' unchanged.
        If OEfound = False Then
            wpElev_Main.Text = "Start Oziexplorer"
            Exit Sub
        End If
        WptMoved = False
        toolModeSelect("Select")

        Call Maths.mapDetails()

        btnSelect.BackColor = Color.PaleTurquoise

        ' The delegate is kept in OziDotNet.MOCCallBackPtr so it stays referenced while click mode
        ' is on; a local delegate could be garbage collected while the map still calls back
        ' through it.
        OziDotNet.MOCCallBackPtr = AddressOf moveWptClickCallback
        OziDotNet.oziObjectClickON(OziDotNet.MOCCallBackPtr)
    End Sub

    Public Sub moveWptClickCallback(ByRef thisOType As String, ByVal thisLat As Double, ByVal thisLon As Double, ByRef thisUTMZone As String, ByVal thiseasting As Double, ByVal thisnorthing As Double, ByRef thissName As String)

        ' All seven values from one click are written under MOCDataLock, so a reader that takes
        ' the same lock sees a consistent set.
        SyncLock MOCDataLock
            OziDotNet.LastOType3 = thisOType
            OziDotNet.LastUTMZone3 = thisUTMZone
            OziDotNet.LastsName3 = thissName
            OziDotNet.LastLat3 = thisLat
            OziDotNet.LastLon3 = thisLon
            OziDotNet.LastEasting3 = thiseasting
            OziDotNet.LastNorthing3 = thisnorthing
        End SyncLock

        ' Click mode is switched off after the first callback, so one click selects exactly one
        ' object.
        OziDotNet.oziObjectClickOFF()

        btnSelect.BackColor = Color.LightSteelBlue
        ' Only Select advances to Select2; any other mode is left as it is.
        If toolMode = "Select" Then toolModeSelect("Select2")
        wpSelected.Name = LastsName3
        wpSelected.Zone = LastUTMZone3
        wpSelected.east = LastEasting3
        wpSelected.north = LastNorthing3
        wpSelected.lat = LastLat3
        wpSelected.lon = LastLon3

        processSelectedWP()

    End Sub
    Private Sub processSelectedWP()
        ' wpMoved starts as a full copy of the selection, so any field not recalculated below
        ' still matches the original waypoint.
        wpMoved.Name = wpSelected.Name
        wpMoved.Zone = wpSelected.Zone
        wpMoved.east = wpSelected.east
        wpMoved.north = wpSelected.north
        wpMoved.lat = wpSelected.lat
        wpMoved.lon = wpSelected.lon

        ' Grid system 1 is lat/lon, so no conversion runs and east, north and zone keep the values
        ' reported by the click.
        If Not _gridSystem = 1 Then  'If not LatLon display
            Dim tempPtr As IntPtr
            oziGetMapDatum(tempPtr, dataLength)
            mapdatum = Runtime.InteropServices.Marshal.PtrToStringAnsi(tempPtr, dataLength)

            Dim outzone As IntPtr
            ' This must run before Maths.WGS replaces lat and lon, because the conversion uses the
            ' clicked lat/lon with the map's datum fetched just above.
            Dim tempRet As Integer = oziConvertLL2Grid(_gridSystem, wpMoved.lat, wpMoved.lon, mapdatum, outzone, wpMoved.east, wpMoved.north, lat0, lon0, lat1, lat2, K0, X0, Y0)
            wpMoved.Zone = Runtime.InteropServices.Marshal.PtrToStringAnsi(outzone)

        End If
        Call Maths.WGS(wpMoved.lat, wpMoved.lon)
        wpMoved.lat = Maths.llNew.lat
        wpMoved.lon = Maths.llNew.lon
        ' The waypoint number is looked up with the original name and position, not the converted
        ' ones.
        wpMoved.wpNumber = ConfirmWPT(wpSelected.Name, wpSelected.lat, wpSelected.lon)
        wpSelected.wpNumber = wpMoved.wpNumber

        ' Elevation uses the converted lat/lon.
        oziGetElevation(wpMoved.lat, wpMoved.lon, elev, eFilename, eResolution)
        ' Both branches store the same raw elev; only the unit suffix on the label differs.
        If My.Settings.AltitudeUnits = "Feet" Then
            wpElev_Main.Text = Maths.displayAltitude(elev).ToString + " ft"
            wpMoved.elev = elev
            wpSelected.elev = elev
        Else
            wpElev_Main.Text = Maths.displayAltitude(elev).ToString + " m"
            wpMoved.elev = elev
            wpSelected.elev = elev
        End If

        wpName_main.Text = wpMoved.Name
        eastMeters.Text = Maths.trimGridMeters(wpMoved.east)
        northMeters.Text = Maths.trimGridMeters(wpMoved.north)

        wpEast_Main.Text = trimGridTens(wpMoved.east, 0)
        wpNorth_Main.Text = trimGridTens(wpMoved.north, 1)
        ' Set last, only after every field and label has been filled.
        buttonsOn = True
    End Sub

    ' The 10 m figures shown beside the metres digit are cut, not rounded, to whole tens, so that
    ' the two read as one figure: 640146 shows as 4014 and 6, not 4015 and 6.
    Private Function trimGridTens(ByVal s As Double, ByVal grid As Integer) As String
        Return Maths.trimGrid(Math.Floor(Math.Round(s) / 10) * 10, grid)
    End Function

    Private Sub BtnPaintSelect_Click(sender As Object, e As System.EventArgs) Handles BtnPaintSelect.Click
        If OEfound = False Then
            wpElev_Main.Text = "Start Oziexplorer"
            Exit Sub
        End If
        BtnPaintSelect.BackColor = Color.PaleTurquoise
        ' This overwrites the same shared pointer, so a pending waypoint-select callback is
        ' replaced and the next click goes to paintWptClickCallback.
        OziDotNet.MOCCallBackPtr = AddressOf paintWptClickCallback
        OziDotNet.oziObjectClickON(OziDotNet.MOCCallBackPtr)

    End Sub

    ''' <summary>
    ''' Shows the panel of one tool. "Start", "Select" (waiting for a click) and "Select2" (a
    ''' waypoint chosen) show only the waypoint box, which every mode keeps; "New" shows the
    ''' new-waypoint boxes, "Move" the move box with Apply Change and Done, "Paint" the paint box.
    ''' The tool's button is coloured while its panel shows; leaving "New" ends pick-on-map and
    ''' hides the keypad.
    ''' </summary>
    Public Sub toolModeSelect(ByVal mode As String)
        toolMode = mode
        Box2.Visible = (mode = "New")
        Box2b.Visible = (mode = "New")
        Box3B.Visible = (mode = "Move")
        BtnEdit.Visible = (mode = "Move")
        btnDone.Visible = (mode = "Move")
        Box4.Visible = (mode = "Paint")
        If Not mode = "New" Then
            pickOnMap = False
            clickwarning_lbl.Visible = False
            btnPickonMap.BackColor = Color.LightSteelBlue
            btnMakeWpt.BackColor = Color.LightSteelBlue
            KeypadFLP.Visible = False
        End If
        BtnNew.BackColor = If(mode = "New", Color.PaleTurquoise, Color.LightSteelBlue)
        btnMove.BackColor = If(mode = "Move", Color.PaleTurquoise, Color.LightSteelBlue)
        btnPaint.BackColor = If(mode = "Paint", Color.PaleTurquoise, Color.LightSteelBlue)
    End Sub

    ''' <summary>
    ''' Runs on closing. Nothing reaches the host before Apply Change or Done, so a move not yet
    ''' applied is simply dropped. The click modes this form armed are switched off, so that no
    ''' click calls back into a closed form (one armed by another window is left alone), and the
    ''' Shared keypad field is let go, so that the next window's keypad does not type into this
    ''' one's disposed box.
    ''' </summary>
    Public Sub WptCleanup()
        If OEfound Then
            If OziDotNet.MOCCallBackPtr IsNot Nothing AndAlso OziDotNet.MOCCallBackPtr.Target Is Me Then OziDotNet.oziObjectClickOFF()
            If OziDotNet.MSCCallBackPtr IsNot Nothing AndAlso OziDotNet.MSCCallBackPtr.Target Is Me Then OziDotNet.oziMapSingleClickOFF()
        End If
        eRing = Nothing
        last = Nothing
    End Sub

    ''' <summary>
    ''' Confirms that the host holds a waypoint of this name at this position (WGS 84, as its
    ''' waypoint file holds it) and returns its number; 0 when it holds none.
    ''' </summary>
    Public Function ConfirmWPT(ByVal name As String, ByVal lat As Double, ByVal lon As Double) As Integer
        Return CInt(Val(findWpt(name, lat, lon).Number))
    End Function

    ''' <summary>
    ''' Reads the host's waypoints (saved as a .wpt file: 4 header lines, then number, name, lat,
    ''' lon, date, symbol, status, display format, fore and back colour, description, pointer,
    ''' Garmin format, proximity, altitude, font size, font style, symbol size, ...) and returns
    ''' the record of the one with this name within about 1 m of lat/lon. Number is Nothing when
    ''' there is none; an empty or missing field other than the description reads as -1, the
    ''' host's default.
    ''' </summary>
    Private Function findWpt(ByVal name As String, ByVal lat As Double, ByVal lon As Double) As fullWPT
        Dim w As New fullWPT
        Dim wptFile As String = Main.appData & "wpt2.wpt"
        OziDotNet.oziSaveWPfile(wptFile)
        Dim lines() As String = IO.File.ReadAllLines(wptFile)
        For a As Integer = 4 To lines.Length - 1
            Dim f() As String = lines(a).Split(CChar(","))
            ReDim Preserve f(23)
            For b As Integer = 0 To 23
                If String.IsNullOrEmpty(f(b)) And Not b = 10 Then f(b) = "-1"
            Next
            If f(1).Trim = name.Trim And Math.Abs(Val(f(2)) - lat) < 0.00001 And Math.Abs(Val(f(3)) - lon) < 0.00001 Then
                w.Number = f(0).Trim
                w.Name = f(1).Trim
                w.lat = Val(f(2))
                w.lon = Val(f(3))
                w.wpDate = Val(f(4))
                w.Symbol = f(5)
                w.MapDisplayFormat = f(7)
                w.ForeColor = f(8)
                w.BackColor = f(9)
                w.Description = f(10)
                w.PointerDirection = f(11)
                w.GarminDisplayFormat = f(12)
                w.ProximityDistance = Val(f(13))
                w.Altitude = Val(f(14))
                w.FontSize = f(15)
                w.FontStyle = f(16)
                w.SymbolSize = f(17)
                Return w
            End If
        Next
        Return w
    End Function

    ''' <summary>
    ''' Writes a waypoint again from its record (the host has no call that changes one): the
    ''' waypoint of that name is deleted and the record created anew, with a new number.
    ''' </summary>
    Private Sub writeWpt(ByVal w As fullWPT)
        OziDotNet.oziDeleteWpByName(w.Name)
        OziDotNet.oziCreateWP(w.Name, w.Symbol, w.lat, w.lon, w.Altitude, w.wpDate, w.MapDisplayFormat, w.PointerDirection, w.GarminDisplayFormat,
                              w.ForeColor, w.BackColor, w.ProximityDistance, w.Description, w.FontSize, w.FontStyle, w.SymbolSize)
        OziDotNet.oziRefreshMap()
    End Sub

    Public Sub paintWptClickCallback(ByRef thisOType As String, ByVal thisLat As Double, ByVal thisLon As Double, ByRef thisUTMZone As String, ByVal thiseasting As Double, ByVal thisnorthing As Double, ByRef thissName As String)

        SyncLock MOCDataLock
            OziDotNet.LastOType3 = thisOType
            OziDotNet.LastUTMZone3 = thisUTMZone
            OziDotNet.LastsName3 = thissName
            OziDotNet.LastLat3 = thisLat
            OziDotNet.LastLon3 = thisLon
            OziDotNet.LastEasting3 = thiseasting
            OziDotNet.LastNorthing3 = thisnorthing
        End SyncLock

        ' One click repaints one waypoint.
        OziDotNet.oziObjectClickOFF()
        BtnPaintSelect.BackColor = Color.LightSteelBlue

        Call Maths.WGS(LastLat3, LastLon3)
        wpPaint = findWpt(LastsName3, Maths.llNew.lat, Maths.llNew.lon)
        If Val(wpPaint.Number) = 0 Then
            wpElev_Main.Text = "Not a waypoint"
            Exit Sub
        End If
        ' The chosen background colour with black or white text, whichever reads better on it, and
        ' the chosen font size; or -1 for each, the host's default display.
        wpPaint2 = wpPaint
        If oeDefault.Checked Then
            wpPaint2.ForeColor = -1
            wpPaint2.BackColor = -1
            wpPaint2.FontSize = -1
        Else
            wpPaint2.ForeColor = Maths.ContrastColor(bColour2.BackColor.ToArgb)
            wpPaint2.BackColor = Maths.ColourToRGB(bColour2.BackColor.ToArgb)
            wpPaint2.FontSize = fontSize2.Value
        End If
        writeWpt(wpPaint2)
        wpName_main.Text = wpPaint2.Name
    End Sub

    Private Sub btnPaint_Click(sender As Object, e As EventArgs) Handles btnPaint.Click
        toolModeSelect("Paint")
    End Sub

    ' With the host's default display the colour and size are not used, so they are greyed out.
    ' The two boxes (New and Paint) hold the same setting and are kept alike.
    Private Sub DisplayDefault_CheckedChanged(sender As Object, e As EventArgs) Handles DisplayDefault.CheckedChanged, oeDefault.CheckedChanged
        Dim d As Boolean = CType(sender, CheckBox).Checked
        DisplayDefault.Checked = d
        oeDefault.Checked = d
        bColour.Enabled = Not d
        fontSize.Enabled = Not d
        bColour2.Enabled = Not d
        fontSize2.Enabled = Not d
    End Sub

    ' Both colour boxes are bound to WpTools_Bc, which takes the colour from them; both are set,
    ' as a changed setting does not reach its other box under Mono.
    Private Sub bColour_Click(sender As Object, e As EventArgs) Handles bColour.Click, bColour2.Click
        Dim a As New ColorDialog With {.Color = My.Settings.WpTools_Bc}
        If a.ShowDialog = Windows.Forms.DialogResult.OK Then
            bColour.BackColor = a.Color
            bColour2.BackColor = a.Color
        End If
    End Sub

#Region "New waypoint"

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        toolModeSelect("New")
        ' As many digits are typed as the grid display shows (gridDisplay "4/4": 4 and 4).
        eGridL = CInt(Val(Mid(My.Settings.gridDisplay, 1, 1)))
        nGridL = CInt(Val(Mid(My.Settings.gridDisplay, 3, 1)))
        dEast.MaxLength = eGridL
        dNorth.MaxLength = nGridL
        gridDispNote.Text = "Grid digits " & My.Settings.gridDisplay
        Maths.mapDetails()
        showNewPosition()
    End Sub

    ''' <summary>
    ''' Works out the new waypoint's position from the typed digits. Each set of digits is the end
    ''' of the 10 m grid figure, as trimGrid shows it; the figures before them are the map's, at its
    ''' centre. Fills east, north, utmZone and lat/lon (WGS 84). False when the digits are not
    ''' eGridL and nGridL figures.
    ''' </summary>
    Private Function newPosition() As Boolean
        If Not dEast.Text Like New String("#"c, eGridL) Or Not dNorth.Text Like New String("#"c, nGridL) Then Return False
        Dim tempPtr As IntPtr
        oziGetMapDatum(tempPtr, dataLength)
        mapdatum = Runtime.InteropServices.Marshal.PtrToStringAnsi(tempPtr, dataLength)
        Dim cLat As Double = (mapCorner1.lat + mapCorner2.lat + mapCorner3.lat + mapCorner4.lat) / 4
        Dim cLon As Double = (mapCorner1.lon + mapCorner2.lon + mapCorner3.lon + mapCorner4.lon) / 4
        oziConvertLL2Grid(_gridSystem, cLat, cLon, mapdatum, tempPtr, eastGrid, northGrid, lat0, lon0, lat1, lat2, K0, X0, Y0)
        utmZone = Runtime.InteropServices.Marshal.PtrToStringAnsi(tempPtr)
        east = gridFromDigits(dEast.Text, eastGrid)
        north = gridFromDigits(dNorth.Text, northGrid)
        oziConvertGrid2LL(_gridSystem, utmZone, If(cLat < 0, "S", "N"), east, north, mapdatum, lat, lon, lat0, lon0, lat1, lat2, K0, X0, Y0)
        Call Maths.WGS(lat, lon)
        lat = Maths.llNew.lat
        lon = Maths.llNew.lon
        Return True
    End Function

    ''' <summary>
    ''' The full grid figure (m) for typed digits: the figures before them are taken from ref, and
    ''' of the squares either side the one nearer ref is used, so a map across a square's edge
    ''' still works. For example "5679" (4 digits) near 412345 gives 456790.
    ''' </summary>
    Private Function gridFromDigits(ByVal digits As String, ByVal ref As Double) As Double
        Dim span As Double = 10 ^ digits.Length
        Dim r As Double = Math.Round(ref / 10)
        Dim g As Double = Math.Floor(r / span) * span + Val(digits)
        If g - r > span / 2 Then g -= span
        If r - g > span / 2 Then g += span
        Return g * 10
    End Function

    ' The read-only boxes show where the typed digits put the waypoint.
    Private Sub showNewPosition()
        eastingNew.Text = ""
        northingNew.Text = ""
        wzone.Text = ""
        wptElev3.Text = ""
        If OEfound = False Then Exit Sub
        If Not newPosition() Then Exit Sub
        eastingNew.Text = Math.Round(east, 0).ToString
        northingNew.Text = Math.Round(north, 0).ToString
        wzone.Text = utmZone
        mDataum.Text = mapdatum
        oziGetElevation(lat, lon, elev, eFilename, eResolution)
        If My.Settings.AltitudeUnits = "Feet" Then
            wptElev3.Text = "Elevation " & Maths.displayAltitude(elev).ToString + " ft"
        Else
            wptElev3.Text = "Elevation " & Maths.displayAltitude(elev).ToString + " m"
        End If
    End Sub

    ''' <summary>
    ''' Makes the new waypoint from the typed digits, or, with Pick on map on, arms the next map
    ''' click to give its position. A name is needed.
    ''' </summary>
    Private Sub btnMakeWpt_Click(sender As Object, e As EventArgs) Handles btnMakeWpt.Click
        If OEfound = False Then
            wpElev.Text = "Start Oziexplorer"
            Exit Sub
        End If
        If wpName.Text.Trim = "" Then
            wpElev.Text = "Enter a name"
            Exit Sub
        End If
        Maths.mapDetails()
        If pickOnMap Then
            btnMakeWpt.BackColor = Color.PaleTurquoise
            OziDotNet.MSCCallBackPtr = AddressOf pickWptClickCallback
            OziDotNet.oziMapSingleClickON(OziDotNet.MSCCallBackPtr)
        ElseIf newPosition() Then
            makeWpt()
        Else
            wpElev.Text = "Enter " & My.Settings.gridDisplay & " grid digits"
        End If
    End Sub

    ''' <summary>
    ''' Creates the waypoint at lat/lon (WGS 84), its proximity the MMA radius (m), in the chosen
    ''' colour (text black or white, whichever reads better) and font size, or the host's
    ''' defaults (-1).
    ''' </summary>
    Private Sub makeWpt()
        Dim fc, bc, fs As Integer
        fc = -1
        bc = -1
        fs = -1
        If Not DisplayDefault.Checked Then
            fc = Maths.ContrastColor(bColour.BackColor.ToArgb)
            bc = Maths.ColourToRGB(bColour.BackColor.ToArgb)
            fs = fontSize.Value
        End If
        newWptName = wpName.Text.Trim
        OziDotNet.oziCreateWP(newWptName, -1, lat, lon, -777, -1, -1, -1, -1, fc, bc, CInt(Val(mma.Text)), "Made by oziTarget", fs, -1, -1)
        If CtrOnNew.Checked Then OziDotNet.oziCenterMapAtPosition(lat, lon)
        OziDotNet.oziRefreshMap()
        wpElev.Text = newWptName & " made"
    End Sub

    Private Sub btnPickonMap_Click(sender As Object, e As EventArgs) Handles btnPickonMap.Click
        pickOnMap = Not pickOnMap
        clickwarning_lbl.Visible = pickOnMap
        btnPickonMap.BackColor = If(pickOnMap, Color.PaleTurquoise, Color.LightSteelBlue)
    End Sub

    Public Sub pickWptClickCallback(ByVal thisOType As String, ByVal thisX As Integer, ByVal thisY As Integer, ByVal thisLat1 As Double, ByVal thisLon1 As Double, ByRef thisUTMZone As String, ByVal thisEasting As Double, ByVal thisNorthing As Double)
        SyncLock MSCDataLock
            OziDotNet.LastOType = thisOType
            OziDotNet.LastUTMZone = thisUTMZone
            OziDotNet.LastX = thisX
            OziDotNet.LastY = thisY
            OziDotNet.LastLat1 = thisLat1
            OziDotNet.LastLon1 = thisLon1
            OziDotNet.LastEasting = thisEasting
            OziDotNet.LastNorthing = thisNorthing
        End SyncLock

        ' One click makes one waypoint, and none once Pick on map has been turned off or left.
        OziDotNet.oziMapSingleClickOFF()
        btnMakeWpt.BackColor = Color.LightSteelBlue
        If Not pickOnMap Then Exit Sub

        ' The click comes with a UTM grid; another map grid is worked out from lat/lon.
        Dim clickEast As Double = thisEasting
        Dim clickNorth As Double = thisNorthing
        If Not _gridSystem = 1 Then
            Dim outzone As IntPtr
            oziConvertLL2Grid(_gridSystem, thisLat1, thisLon1, mapdatum, outzone, clickEast, clickNorth, lat0, lon0, lat1, lat2, K0, X0, Y0)
        End If
        ' The digits show the clicked grid. They are set before lat/lon, because their TextChanged
        ' works out a position from the digits alone; the waypoint goes where the map was clicked.
        dEast.Text = Maths.trimGrid(clickEast, 0)
        dNorth.Text = Maths.trimGrid(clickNorth, 1)
        Call Maths.WGS(thisLat1, thisLon1)
        lat = Maths.llNew.lat
        lon = Maths.llNew.lon
        makeWpt()
    End Sub

#End Region

#Region "Move"

    ''' <summary>
    ''' Opens the move box for the selected waypoint, which must exist in the host. The position
    ''' when the move starts is kept for Reset.
    ''' </summary>
    Private Sub btnMove_Click(sender As Object, e As EventArgs) Handles btnMove.Click
        If Not buttonsOn Or wpSelected.wpNumber = 0 Then
            wpElev_Main.Text = "Select a waypoint first"
            Exit Sub
        End If
        If Not WptMoved Then
            eastOrig = wpMoved.east
            northOrig = wpMoved.north
            latOrig = wpMoved.lat
            lonOrig = wpMoved.lon
            zoneOrig = wpMoved.Zone
        End If
        toolModeSelect("Move")
    End Sub

    ' The arrows move the waypoint by the step; the hidden older box's arrows do the same.
    Private Sub N_Btn_Click(sender As Object, e As EventArgs) Handles N_Btn.Click, N1_Btn.Click, N2_Btn.Click
        moveTo(CDbl(wpMoved.east), CDbl(wpMoved.north) + moveStep)
    End Sub

    Private Sub S_Btn_Click(sender As Object, e As EventArgs) Handles S_Btn.Click, S1_Btn.Click, S2_Btn.Click
        moveTo(CDbl(wpMoved.east), CDbl(wpMoved.north) - moveStep)
    End Sub

    Private Sub E_Btn_Click(sender As Object, e As EventArgs) Handles E_Btn.Click, E1_Btn.Click, E2_btn.Click
        moveTo(CDbl(wpMoved.east) + moveStep, CDbl(wpMoved.north))
    End Sub

    Private Sub W_Btn_Click(sender As Object, e As EventArgs) Handles W_Btn.Click, W1_Btn.Click, W2_Btn.Click
        moveTo(CDbl(wpMoved.east) - moveStep, CDbl(wpMoved.north))
    End Sub

    ' The BtnMove* buttons (and the older box's move*_Btn) round the position, as their tooltips say.
    Private Sub BtnMove10m_Click(sender As Object, e As EventArgs) Handles BtnMove10m.Click, move10m_Btn.Click
        moveTo(Maths.roundGrid(wpMoved.east, 10), Maths.roundGrid(wpMoved.north, 10))
    End Sub

    Private Sub BtnMove100m_Click(sender As Object, e As EventArgs) Handles BtnMove100m.Click, move100m_Btn.Click
        moveTo(Maths.roundGrid(wpMoved.east, 100), Maths.roundGrid(wpMoved.north, 100))
    End Sub

    Private Sub BtnMove1km_Click(sender As Object, e As EventArgs) Handles BtnMove1km.Click, move1km_Btn.Click
        moveTo(Maths.roundGrid(wpMoved.east, 1000), Maths.roundGrid(wpMoved.north, 1000))
    End Sub

    Private Sub BtnMoveReset_Click(sender As Object, e As EventArgs) Handles BtnMoveReset.Click, moveReset_Btn.Click
        wpMoved.east = eastOrig
        wpMoved.north = northOrig
        wpMoved.lat = latOrig
        wpMoved.lon = lonOrig
        wpMoved.Zone = zoneOrig
        showMoved()
    End Sub

    ' The BtnRound_* buttons set the move step, as their tooltips say (bound to wptMove10m/100m/500m);
    ' on showing, the step follows the one checked.
    Private Sub StepSelect(sender As Object, e As EventArgs) Handles BtnRound_10m.Click, BtnRound_100m.Click, BtnRound_500m.Click, Me.Shown
        If BtnRound_10m.Checked Then moveStep = 10
        If BtnRound_100m.Checked Then moveStep = 100
        If BtnRound_500m.Checked Then moveStep = 500
    End Sub

    ' The moved grid position, in the waypoint's zone, gives its lat/lon (WGS 84).
    Private Sub moveTo(ByVal newEast As Double, ByVal newNorth As Double)
        Dim mLat, mLon As Double
        wpMoved.east = newEast
        wpMoved.north = newNorth
        oziConvertGrid2LL(_gridSystem, wpMoved.Zone, If(wpMoved.lat < 0, "S", "N"), newEast, newNorth, mapdatum, mLat, mLon, lat0, lon0, lat1, lat2, K0, X0, Y0)
        Call Maths.WGS(mLat, mLon)
        wpMoved.lat = Maths.llNew.lat
        wpMoved.lon = Maths.llNew.lon
        showMoved()
    End Sub

    ' Shows the moved position and its elevation; the change waits for Apply Change or Done.
    Private Sub showMoved()
        oziGetElevation(wpMoved.lat, wpMoved.lon, elev, eFilename, eResolution)
        wpMoved.elev = elev
        If My.Settings.AltitudeUnits = "Feet" Then
            wpElev_Main.Text = Maths.displayAltitude(elev).ToString + " ft"
        Else
            wpElev_Main.Text = Maths.displayAltitude(elev).ToString + " m"
        End If
        eastMeters.Text = Maths.trimGridMeters(wpMoved.east)
        northMeters.Text = Maths.trimGridMeters(wpMoved.north)
        wpEast_Main.Text = trimGridTens(wpMoved.east, 0)
        wpNorth_Main.Text = trimGridTens(wpMoved.north, 1)
        WptMoved = True
    End Sub

    ''' <summary>
    ''' Writes the moved position into the host, keeping the waypoint's other details, and
    ''' confirms that the host holds it there.
    ''' </summary>
    Private Sub applyMove()
        Dim w As fullWPT = findWpt(wpSelected.Name, wpSelected.lat, wpSelected.lon)
        If Val(w.Number) = 0 Then
            wpElev_Main.Text = "Waypoint not found"
            Exit Sub
        End If
        w.lat = wpMoved.lat
        w.lon = wpMoved.lon
        writeWpt(w)
        wpMoved.wpNumber = ConfirmWPT(wpMoved.Name, wpMoved.lat, wpMoved.lon)
        If wpMoved.wpNumber = 0 Then
            wpElev_Main.Text = "Move not confirmed"
            Exit Sub
        End If
        wpSelected = wpMoved
        WptMoved = False
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        applyMove()
    End Sub

    ' Applies a change still waiting and closes the move box.
    Private Sub btnDone_Click(sender As Object, e As EventArgs) Handles btnDone.Click
        If WptMoved Then applyMove()
        If Not WptMoved Then toolModeSelect("Select2")
    End Sub

#End Region

#Region "Keypad and fields"

    ' As in Task Rings: the field last entered, clicked or changed takes the keypad's figures.
    Private Sub keypadBtn_Click(sender As Object, e As EventArgs) Handles keypadBtn.Click
        'if not original, launch windows keyboard
        If My.Settings.Keypad = "Original" Then
            KeypadFLP.Visible = Not KeypadFLP.Visible
        Else
            Main.startOsk()
            dEast.Select()
        End If
    End Sub

    Public Sub NumericMouseUp(sender As Object, e As EventArgs) Handles key1.MouseUp, key9.MouseUp, key8.MouseUp,
        key7.MouseUp, key6.MouseUp, key5.MouseUp, key4.MouseUp, key3.MouseUp, key2.MouseUp, key0.MouseUp
        ' Until a field has been chosen, keypad input goes to the easting.
        If Not TypeOf eRing Is TextBox Then eRing = dEast
        Dim uscText As TextBox = CType(eRing, TextBox)
        ' A full field takes no more figures, as when typing.
        If Len(last) >= uscText.MaxLength Then Exit Sub
        data = last & CType(sender, Control).Text.ToString
        uscText.Text = data
        uscText.Focus()
        uscText.Select(uscText.Text.Length, 0)  'set cursor position to end of text
        last = data
    End Sub

    Public Sub NumericMouseUp_CA(sender As Object, e As EventArgs) Handles keyCA.MouseUp
        'clear the selected field
        If Not TypeOf eRing Is TextBox Then eRing = dEast
        Dim uscText As TextBox = CType(eRing, TextBox)
        uscText.Text = vbNullString
        last = Nothing
        data = Nothing
        uscText.Focus()
    End Sub

    Public Sub NumericMouseUp_Tab(sender As Object, e As EventArgs) Handles keyTab.MouseUp, keyTab2.MouseUp
        SendKeys.Send("{TAB}")
    End Sub

    Private Sub Field_Enter(sender As Object, e As EventArgs) Handles dEast.Enter, dNorth.Enter, mma.Enter, wpName.Enter
        CType(sender, Control).BackColor = Color.Honeydew
        last = CType(sender, Control).Text.ToString
        eRing = sender
    End Sub

    Private Sub Field_Leave(sender As Object, e As EventArgs) Handles dEast.Leave, dNorth.Leave, mma.Leave, wpName.Leave
        CType(sender, Control).BackColor = Color.White
        ' eRing keeps the box just left, so keypad labels, which take no focus, still target it.
        eRing = sender
    End Sub

    Public Sub FieldSelect(sender As Object, e As EventArgs) Handles dEast.MouseClick, dNorth.MouseClick, mma.MouseClick, wpName.MouseClick
        last = CType(sender, Control).Text.ToString
        eRing = sender
    End Sub

    Private Sub Field_TextChanged(sender As Object, e As EventArgs) Handles dEast.TextChanged, dNorth.TextChanged, mma.TextChanged, wpName.TextChanged
        eRing = sender
        last = CType(sender, Control).Text.ToString
        If sender Is dEast Or sender Is dNorth Then showNewPosition()
    End Sub

    ' Grid digits and the MMA radius (whole metres) take figures only.
    Private Sub Figures_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles dEast.Validating, dNorth.Validating, mma.Validating
        If CType(sender, Control).Text Like "*[!0-9]*" Then
            e.Cancel = True
            wpElev.Text = "Figures only"
        End If
    End Sub

#End Region

End Class
