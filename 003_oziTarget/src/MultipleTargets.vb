Option Compare Text

Imports System.IO

''' <summary>
''' Tools ▸ Multiple Targets: two target waypoints, each picked by clicking it on the map, with a
''' line from the current position to each (Maths.drawMtarget: targetLineT says line, ID or both;
''' the ID is a triangle of hwzIdScale m round the target). Target 1 is on track T35, target 2
''' on T03; the lines are redrawn every targetLineR seconds as the balloon moves.
''' </summary>
Public Class MultipleTargets
    Inherits System.Windows.Forms.Form

    Friend WithEvents target1Btn As New Button With {.Text = "Target 1", .AutoSize = True}
    Friend WithEvents target2Btn As New Button With {.Text = "Target 2", .AutoSize = True}
    Friend WithEvents clearBtn As New Button With {.Text = "Clear", .AutoSize = True}
    Friend target1Lbl As New Label With {.AutoSize = True, .Anchor = AnchorStyles.Left}
    Friend target2Lbl As New Label With {.AutoSize = True, .Anchor = AnchorStyles.Left}
    Friend WithEvents refreshTimer As New Timer

    ''' <summary>
    ''' The target (1 or 2) that the next waypoint click sets.
    ''' </summary>
    Private picking As Integer

    Public Sub New()
        Name = "MultipleTargets"
        Text = "Multiple Targets"
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.Manual
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        Dim table As New TableLayoutPanel With {.AutoSize = True, .ColumnCount = 2, .Padding = New Padding(4)}
        table.Controls.Add(target1Btn, 0, 0)
        table.Controls.Add(target1Lbl, 1, 0)
        table.Controls.Add(target2Btn, 0, 1)
        table.Controls.Add(target2Lbl, 1, 1)
        table.Controls.Add(clearBtn, 0, 2)
        Controls.Add(table)
    End Sub

    Private Sub MultipleTargets_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = Main.Icon
        Me.TopMost = True
        Me.Location = Maths.reposition(My.Settings.LP_hwz)
        ' This marks the form as open in Main.hsh; the entry is removed on closing.
        If Not Main.hsh.ContainsKey(Me.Name) Then
            Main.hsh.Add(Me.Name, "Open")
        End If
        My.Settings.Open_hwz = True
        My.Settings.HwzOpen = True
        target1Lbl.Text = My.Settings.hwzN1
        target2Lbl.Text = My.Settings.hwzN2
        refreshTimer.Interval = CInt(My.Settings.targetLineR * 1000)
        refreshTimer.Start()
    End Sub

    Private Sub MultipleTargets_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        refreshTimer.Stop()
        My.Settings.LP_hwz = Me.Location
        ' Closed by its user it stays closed; closed with the program it opens again next time.
        If e.CloseReason = CloseReason.UserClosing Then
            My.Settings.Open_hwz = False
            My.Settings.HwzOpen = False
        End If
        If Main.OEfound Then OziDotNet.oziObjectClickOFF()
        My.Settings.Save()
        Main.hsh.Remove(Me.Name)
    End Sub

    Private Sub targetBtn_Click(sender As Object, e As EventArgs) Handles target1Btn.Click, target2Btn.Click
        If Not Main.OEfound Then Return
        picking = If(sender Is target1Btn, 1, 2)
        ' The delegate is kept in a shared field so it stays referenced while the host holds its
        ' pointer.
        OziDotNet.MOCCallBackPtr = New OziDotNet.OziMapObjectClickCallback(AddressOf TargetClickCallback)
        OziDotNet.oziObjectClickON(OziDotNet.MOCCallBackPtr)
    End Sub

    Public Sub TargetClickCallback(ByRef thisOType As String, ByVal thisLat As Double, ByVal thisLon As Double,
                                   ByRef thisUTMZone As String, ByVal thiseasting As Double, ByVal thisnorthing As Double,
                                   ByRef thissName As String)
        SyncLock OziDotNet.MOCDataLock
            OziDotNet.LastOType3 = thisOType
            OziDotNet.LastUTMZone3 = thisUTMZone
            OziDotNet.LastsName3 = thissName
            OziDotNet.LastLat3 = thisLat
            OziDotNet.LastLon3 = thisLon
            OziDotNet.LastEasting3 = thiseasting
            OziDotNet.LastNorthing3 = thisnorthing
        End SyncLock
        ' One pick per button press.
        OziDotNet.oziObjectClickOFF()
        Maths.WGS(OziDotNet.LastLat3, OziDotNet.LastLon3)
        If picking = 1 Then
            My.Settings.hwzN1 = OziDotNet.LastsName3
            My.Settings.hwzLat1 = Maths.llNew.lat
            My.Settings.hwzLon1 = CStr(Maths.llNew.lon)
            target1Lbl.Text = My.Settings.hwzN1
        Else
            My.Settings.hwzN2 = OziDotNet.LastsName3
            My.Settings.hwzLat2 = Maths.llNew.lat
            My.Settings.hwzLon2 = Maths.llNew.lon
            target2Lbl.Text = My.Settings.hwzN2
        End If
        DrawTargets()
    End Sub

    Private Sub refreshTimer_Tick(sender As Object, e As EventArgs) Handles refreshTimer.Tick
        DrawTargets()
    End Sub

    Private Sub DrawTargets()
        If Not Main.OEfound Then Return
        ' The ID's size follows the scale at the current position.
        Maths.Calibration3()
        If My.Settings.hwzN1 <> "" Then DrawTarget(Main.T35, My.Settings.hwzN1, My.Settings.hwzLat1, CDbl(My.Settings.hwzLon1))
        If My.Settings.hwzN2 <> "" Then DrawTarget(Main.T03, My.Settings.hwzN2, My.Settings.hwzLat2, My.Settings.hwzLon2)
        OziDotNet.oziRefreshMap()
    End Sub

    Private Sub DrawTarget(ByVal track As Integer, ByVal name As String, ByVal lat As Double, ByVal lon As Double)
        Maths.prepPlot2(name, My.Settings.targetLineW, Maths.ColourToRGB(My.Settings.targetLineC.ToArgb))
        Maths.drawMtarget(Main._Lat, Main._Lon, lat, lon)
        Using sw As New StreamWriter(Main.appData & "tempTarget.plt", False)
            sw.WriteLine(Maths.plotStr2)
        End Using
        OziDotNet.oziLoadTrackFile(track, Main.appData & "tempTarget.plt")
        File.Delete(Main.appData & "tempTarget.plt")
    End Sub

    Private Sub clearBtn_Click(sender As Object, e As EventArgs) Handles clearBtn.Click
        My.Settings.hwzN1 = ""
        My.Settings.hwzN2 = ""
        target1Lbl.Text = ""
        target2Lbl.Text = ""
        If Not Main.OEfound Then Return
        OziDotNet.oziClearTrack(Main.T35)
        OziDotNet.oziClearTrack(Main.T03)
        OziDotNet.oziRefreshMap()
    End Sub

End Class
