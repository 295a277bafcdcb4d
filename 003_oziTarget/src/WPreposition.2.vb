Option Compare Text

Imports System.Windows.Forms

Partial Public Class WPreposition
    Inherits System.Windows.Forms.Form


    Private Sub wpReposition_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True

        Me.Location = New Point(Maths.reposition(My.Settings.LP_wpttools))

        Dim bobkey As String = Me.Name
        ' The check stops a second load from adding the same form name twice.
        If hsh.ContainsKey(CType(bobkey, Object)) = False Then
            hsh.Add(CType(bobkey, Object), "Open")
        End If

        Maths.mapDetails()
        toolModeSelect("Start")
        Maths.CheckAndCenterForm(Me)

    End Sub
    Private Sub WPrepostion_Closing(sender As Object, e As System.EventArgs) Handles Me.FormClosing
        WptCleanup()

        My.Settings.Save()
        Dim bobkey As String = Me.Name
        hsh.Remove(CType(bobkey, Object))
    End Sub

    Private Sub btnWPsel_Click(sender As Object, e As System.EventArgs) Handles btnSelect.Click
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

        wpEast_Main.Text = Maths.trimGrid(wpMoved.east, 0)
        wpNorth_Main.Text = Maths.trimGrid(wpMoved.north, 1)
        ' Set last, only after every field and label has been filled.
        buttonsOn = True
    End Sub

    Private Sub PaintSelectBtn_Click(sender As Object, e As System.EventArgs) Handles BtnPaintSelect.Click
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

End Class
