Imports System.IO
Imports oziTarget
Imports oziTarget.OziDotNet

''' <summary>
''' The Task Rings window (Tasks2) through its own controls, with the host stand-in drawing its
''' rings. Settings and tasks are put back afterwards.
''' </summary>
Public Class TasksTests
    Implements IDisposable

    Private ReadOnly s As Global.oziTarget.My.MySettings = Global.oziTarget.My.MySettings.Default
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "TasksTests") & "/"
    ''' <summary>
    ''' Holds the values that the constructor and the tests overwrite; Dispose writes them back in
    ''' the same order: appData, taskUnits, t1R1.
    ''' </summary>
    Private ReadOnly was As Object() = {Main.appData, s.taskUnits, s.t1R1}
    Private t As Tasks2

    ''' <summary>
    ''' Each test starts with an empty tasks table, a temp folder as appData, OEfound set, and a
    ''' waypoint Goal at 51.5, -0.12 given to the host.
    ''' </summary>
    Public Sub New()
        Maths.changeTracks()
        Directory.CreateDirectory(dir)
        Main.appData = dir
        Main.OEfound = True
        Tasks2.tasks.Clear()
        oziStandInInput("wpt Goal 51.5 -0.12")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' t is Nothing when a test never opened the window, hence the null-conditional call.
        t?.Close()
        Main.OEfound = False
        Main.appData = was(0) : s.taskUnits = was(1) : s.t1R1 = was(2)
        ' Far is included because the follow test feeds the host a waypoint of that name.
        Waypoints.RemoveAll(Function(w) w.Name = "Goal" Or w.Name = "Far")
        Tracks.Remove(Main.T08)
        Tasks2.tasks.Clear()
        Directory.Delete(dir, True)
    End Sub

    Private Sub Open()
        ' Clearing the default instance makes the next read build a fresh Tasks2, so each test
        ' gets its own window, loaded against the rows just added.
        Global.oziTarget.My.MyProject.Forms.Tasks2 = Nothing
        t = Global.oziTarget.My.MyProject.Forms.Tasks2
        t.Show()
    End Sub

    <Fact>
    Public Sub TheChosenUnitLabelsAndDrawsTheRings()
        s.taskUnits = "Km"
        s.t1R1 = "800"
        Tasks2.tasks.Rows.Add("1", "Goal", 51.5, -0.12, "")
        Open()
        t.ComboBox1.SelectedItem = "M"
        Assert.Equal({"M", "Radius in M"}, {s.taskUnits, t.radnote2.Text})
        Click(t.ringBTN)
        ' t1R1 was 800 while Km was chosen, and the unit was then switched to M; the ring on T08
        ' lies 790 to 810 m from Goal, so 800 is read as metres after the switch.
        Assert.InRange(Tracks(Main.T08).Points.Max(Function(p) Maths.distHaversine(51.5, -0.12, p.Lat, p.Lon)), 790, 810)
    End Sub

    <Fact>
    Public Sub DeleteRowAndDeleteAllRemoveOnlyTheCurrentTasksWaypoints()
        Tasks2.tasks.Rows.Add("1", "A", 51.5, -0.12, "")
        Tasks2.tasks.Rows.Add("1", "B", 51.6, -0.12, "")
        Tasks2.tasks.Rows.Add("1", "C", 51.7, -0.12, "")
        Tasks2.tasks.Rows.Add("2", "D", 51.8, -0.12, "")
        Open()
        ' The grid shows only task 1's three rows, so row 1 is B; this is why the grid drops to 2
        ' rows while D, of task 2, survives both deletes.
        t.taskDGV.Rows(1).Selected = True
        Click(t.RowDeleteBTN)
        Assert.Equal({"A", "C", "D"}, Tasks2.tasks.Rows.Cast(Of DataRow).Select(Function(r) r("Wpt")))
        Assert.Equal(2, t.taskDGV.Rows.Count)
        ' tasks.xml in appData is rewritten after each delete, so the deleted waypoint's element
        ' text is gone from the file.
        Assert.DoesNotContain(">B<", File.ReadAllText(dir & "tasks.xml"))
        Click(t.DeleteAllBTN)
        Assert.Equal({"D"}, Tasks2.tasks.Rows.Cast(Of DataRow).Select(Function(r) r("Wpt")))
        Assert.Equal(0, t.taskDGV.Rows.Count)
        Assert.DoesNotContain(">A<", File.ReadAllText(dir & "tasks.xml"))
    End Sub

    <Fact>
    Public Sub FollowMovesTheShownTasksWaypointsNotAnotherTasks()
        Tasks2.tasks.Rows.Add("1", "Goal", 51.5, -0.12, "")
        Tasks2.tasks.Rows.Add("2", "Goal", 51.5, -0.12, "")
        Tasks2.tasks.Rows.Add("2", "Far", 51.6, -0.12, "")
        Open()
        Click(t.TB2)
        ' The host now reports both waypoints 0.01 further north; only the rows of the task shown
        ' after TB2 may take the new latitudes, and task 1's Goal keeps 51.5.
        oziStandInInput("wpt Goal 51.51 -0.12" & vbLf & "wpt Far 51.61 -0.12")
        Main.timer1Count = 0
        UI.Raise(t.followTimer, "OnTick", EventArgs.Empty)
        Assert.Equal({51.5, 51.51, 51.61}, Tasks2.tasks.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("Lat"))))
    End Sub
End Class
