Option Compare Text

Imports System.IO

''' <summary>
''' Tools ▸ Scoring Areas: an area's corners, picked by clicking the map while Pick Corners is
''' down, listed as grid references and drawn as track T44 (SAColour, SAwidth; closed back to the
''' first corner when SA_Closed). With SA_Snap each corner goes to the nearest 10 m of the map
''' grid, the step the program shows grid references in (Maths.trimGrid). The label says, once
''' a second, whether the current position is inside the area.
''' </summary>
Public Class ScoringAreas
    Inherits System.Windows.Forms.Form

    Friend WithEvents pickBtn As New CheckBox With {.Text = "Pick Corners", .Appearance = Appearance.Button, .AutoSize = True}
    Friend WithEvents clearBtn As New Button With {.Text = "Clear", .AutoSize = True}
    Friend cornersLB As New ListBox With {.Dock = DockStyle.Fill, .IntegralHeight = False}
    Friend insideLbl As New Label With {.Dock = DockStyle.Bottom, .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Arial", 10, FontStyle.Bold)}
    Friend WithEvents insideTimer As New Timer With {.Interval = 1000}

    ' The corners, WGS 84.
    Private cornerLat As New List(Of Double)
    Private cornerLon As New List(Of Double)

    Public Sub New()
        Name = "ScoringAreas"
        Text = "Scoring Areas"
        FormBorderStyle = FormBorderStyle.SizableToolWindow
        StartPosition = FormStartPosition.Manual
        ClientSize = New Size(220, 240)
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True}
        buttons.Controls.AddRange({pickBtn, clearBtn})
        Controls.Add(cornersLB)
        Controls.Add(insideLbl)
        Controls.Add(buttons)
    End Sub

    Private Sub ScoringAreas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = Main.Icon
        Me.TopMost = True
        Me.Location = Maths.reposition(My.Settings.LP_sa)
        ' This marks the form as open in Main.hsh; the entry is removed on closing.
        If Not Main.hsh.ContainsKey(Me.Name) Then
            Main.hsh.Add(Me.Name, "Open")
        End If
        ' The map's grid system and parameters, for the grid references.
        Maths.mapDetails()
        insideTimer.Start()
    End Sub

    Private Sub ScoringAreas_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        insideTimer.Stop()
        My.Settings.LP_sa = Me.Location
        If Main.OEfound Then OziDotNet.oziMapSingleClickOFF()
        My.Settings.Save()
        Main.hsh.Remove(Me.Name)
    End Sub

    ' While the button is down every map click adds a corner.
    Private Sub pickBtn_CheckedChanged(sender As Object, e As EventArgs) Handles pickBtn.CheckedChanged
        If Not Main.OEfound Then Return
        If pickBtn.Checked Then
            ' The delegate is kept in a shared field so it stays referenced while the host holds
            ' its pointer.
            OziDotNet.MSCCallBackPtr = New OziDotNet.OziMapSingleClickCallback(AddressOf CornerClickCallback)
            OziDotNet.oziMapSingleClickON(OziDotNet.MSCCallBackPtr)
        Else
            OziDotNet.oziMapSingleClickOFF()
        End If
    End Sub

    Public Sub CornerClickCallback(thisOType As String, thisX As Integer, thisY As Integer, thisLat1 As Double, thisLon1 As Double, ByRef thisUTMZone As String, thisEasting As Double, thisNorthing As Double)
        SyncLock OziDotNet.MSCDataLock
            OziDotNet.LastOType = thisOType
            OziDotNet.LastUTMZone = thisUTMZone
            OziDotNet.LastX = thisX
            OziDotNet.LastY = thisY
            OziDotNet.LastLat1 = thisLat1
            OziDotNet.LastLon1 = thisLon1
            OziDotNet.LastEasting = thisEasting
            OziDotNet.LastNorthing = thisNorthing
        End SyncLock
        Dim lat As Double = OziDotNet.LastLat1
        Dim lon As Double = OziDotNet.LastLon1
        ' The click's grid position on the map (Main._Easting, _Northing, _Zone).
        Maths.LL2Grid(Main._gridSystem, lat, lon)
        If My.Settings.SA_Snap Then
            Main._Easting = Maths.snapTo(Main._Easting, 10, 0)
            Main._Northing = Maths.snapTo(Main._Northing, 10, 0)
            OziDotNet.oziConvertGrid2LL(Main._gridSystem, Main._Zone, If(lat < 0, "S", "N"), Main._Easting, Main._Northing, Main.mapdatum, lat, lon,
                                        Main.lat0, Main.lon0, Main.lat1, Main.lat2, Main.K0, Main.X0, Main.Y0)
        End If
        cornersLB.Items.Add(Maths.trimGrid(Main._Easting, 0) & "   " & Maths.trimGrid(Main._Northing, 1))
        Maths.WGS(lat, lon)
        cornerLat.Add(Maths.llNew.lat)
        cornerLon.Add(Maths.llNew.lon)
        DrawArea()
    End Sub

    Private Sub DrawArea()
        Maths.PrepPlot("Scoring Area", My.Settings.SAwidth, Maths.ColourToRGB(My.Settings.SAColour.ToArgb))
        For i As Integer = 0 To cornerLat.Count - 1
            Maths.writePlot(cornerLat(i), cornerLon(i), If(i = 0, 1, 0))
        Next
        If My.Settings.SA_Closed Then Maths.writePlot(cornerLat(0), cornerLon(0), 0)
        Using sw As New StreamWriter(Main.appData & "tempSA.plt", False)
            sw.WriteLine(Maths.plotStr)
        End Using
        OziDotNet.oziLoadTrackFile(Main.T44, Main.appData & "tempSA.plt")
        File.Delete(Main.appData & "tempSA.plt")
        OziDotNet.oziRefreshMap()
        ShowInside()
    End Sub

    Private Sub insideTimer_Tick(sender As Object, e As EventArgs) Handles insideTimer.Tick
        ShowInside()
    End Sub

    ' An area needs three corners.
    Private Sub ShowInside()
        If cornerLat.Count < 3 Then
            insideLbl.Text = ""
        ElseIf Maths.pointInPolygon(cornerLat.Count, cornerLon.ToArray, cornerLat.ToArray, Main._Lon, Main._Lat) Then
            insideLbl.Text = "Inside"
        Else
            insideLbl.Text = "Outside"
        End If
    End Sub

    Private Sub clearBtn_Click(sender As Object, e As EventArgs) Handles clearBtn.Click
        pickBtn.Checked = False
        cornerLat.Clear()
        cornerLon.Clear()
        cornersLB.Items.Clear()
        ShowInside()
        If Not Main.OEfound Then Return
        OziDotNet.oziClearTrack(Main.T44)
        OziDotNet.oziRefreshMap()
    End Sub

End Class
