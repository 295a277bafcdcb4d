Imports System.IO
Imports oziTarget
Imports oziTarget.OziDotNet

''' <summary>
''' Main's Tools and Help menus through Main's handlers, on the host stand-in's waypoints
''' and tracks. Clean up and Check for Updates ask or tell the user in a dialog, so their tests call
''' the routine the handler calls.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    Private ReadOnly m As Main = Global.oziTarget.My.MyProject.Forms.Main
    Private ReadOnly s As Global.oziTarget.My.MySettings = Global.oziTarget.My.MySettings.Default
    ''' <summary>
    ''' Ends in "/" because file names are appended by concatenation, e.g. dir &amp; "MRU.txt".
    ''' </summary>
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "MenuTests") & "/"
    ''' <summary>
    ''' Track keys present before the test, so Dispose removes only tracks the test added.
    ''' </summary>
    Private ReadOnly trackKeys As List(Of Integer) = Tracks.Keys.ToList

    ''' <summary>
    ''' Points appData and saveData at the scratch folder and gives the recent-files menu a file
    ''' there. It also sets up waypoint Goal and a two-point T07 track to save and load.
    ''' </summary>
    Public Sub New()
        Maths.changeTracks()
        Directory.CreateDirectory(dir)
        Main.appData = dir
        Main.saveData = dir
        Main.OEfound = True
        m.mruList = New BrariLio.MRUMenu(m.RecentToolStripMenuItem, dir & "MRU.txt")
        oziStandInInput("wpt Goal 51.5 -0.12")
        Tracks(Main.T07) = Track()
    End Sub

    ''' <summary>
    ''' Clears lastSaved and every table a test may fill, and deletes the scratch folder with its
    ''' saves.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Main.pauseMM()
        Main.OEfound = False
        m.mruList = Nothing
        s.lastSaved = ""
        Waypoints.RemoveAll(Function(w) w.Name = "Goal")
        For Each k As Integer In Tracks.Keys.Except(trackKeys).ToList
            Tracks.Remove(k)
        Next
        Main.wr.Clear()
        Main.wrs.Clear()
        Tasks2.tasks.Clear()
        Directory.Delete(dir, True)
    End Sub

    Private Function Track() As StandInTrack
        ' Brk is set to 1 on the first point only; the second keeps the default.
        Dim t As New StandInTrack With {.Name = "T", .Width = 2, .Colour = 255}
        t.Points.Add(New StandInTrackPoint With {.Lat = 51.5, .Lon = -0.12, .Brk = 1})
        t.Points.Add(New StandInTrackPoint With {.Lat = 51.6, .Lon = -0.1})
        Return t
    End Function

    <Fact>
    Public Sub SaveNewThenLoadLastOrRecentBringsBackTracksWaypointsAndData()
        Main.wr.Rows.Add(0, True, 1000, 20, 90)
        Tasks2.tasks.Rows.Add("1", "Goal", 51.5, -0.12, "")
        Click(m.SaveAllToolStripMenuItem)
        ' Names are appended to lastSaved by concatenation, so it ends in a separator.
        Dim folder As String = s.lastSaved
        Assert.True(File.Exists(folder & Main.T07 & ".plt"))
        Assert.Contains(",Goal,51.500000,-0.120000,", File.ReadAllText(folder & "waypoints.wpt"))
        ' Load Last and the first Recent entry must each restore the same state, so every pass
        ' clears tracks, waypoints, winds and tasks first.
        For Each load As Action In {Sub() Click(m.LoadLastToolStripMenuItem), Sub() Click(m.RecentToolStripMenuItem.DropDownItems(0))}
            Waypoints.RemoveAll(Function(w) w.Name = "Goal")
            Tracks(Main.T07).Points.Clear()
            Main.wr.Clear()
            Tasks2.tasks.Clear()
            load()
            Assert.Equal(2, Tracks(Main.T07).Points.Count)
            Assert.Equal(51.6, Tracks(Main.T07).Points(1).Lat)
            Assert.Equal(-0.12, Waypoints.Single(Function(w) w.Name = "Goal").Lon)
            Assert.Equal(1000.0, Main.wr(0).Alt)
            Assert.Equal("Goal", Tasks2.tasks(0).Wpt)
        Next
    End Sub

    <Fact>
    Public Sub SaveWithNoLastSaveMakesANewFolderThenSavesOverIt()
        ' The first Save makes a folder under dir and records it; the second must write into the
        ' same folder.
        Click(m.SaveToolStripMenuItem)
        Dim folder As String = s.lastSaved
        Assert.StartsWith(dir, folder)
        Main.wr.Rows.Add(0, True, 1500, 20, 90)
        Click(m.SaveToolStripMenuItem)
        Assert.Equal(folder, s.lastSaved)
        ' Only one folder exists, so the second save made none.
        Assert.Single(Directory.GetDirectories(dir))
        Assert.Contains("<Alt>1500</Alt>", File.ReadAllText(folder & "winds.xml"))
    End Sub

    <Fact>
    Public Sub AutosaveSavesOnlyWhileOnAndLoadAutosaveReadsItBack()
        Dim autosave As Boolean = s.Autosave
        Try
            s.Autosave = False
            ' A Timer2 tick with Autosave off must create no Autosave folder.
            UI.Raise(m.Timer2, "OnTick", EventArgs.Empty)
            Assert.False(Directory.Exists(dir & "Autosave"))
            s.Autosave = True
            UI.Raise(m.Timer2, "OnTick", EventArgs.Empty)
            Tracks(Main.T07).Points.Clear()
            ' ToolStripMenuItem5 must load the autosave back, restoring both points of T07.
            Click(m.ToolStripMenuItem5)
            Assert.Equal(2, Tracks(Main.T07).Points.Count)
        Finally
            s.Autosave = autosave
        End Try
    End Sub

    <Fact>
    Public Sub CleanUpEmptiesOziTargetsTracksAndLeavesTheHostsOwn()
        ' Key 1 is not one of the form's own tracks; clearTracks must leave its two points.
        Tracks(1) = Track()
        Main.clearTracks()
        Assert.Empty(Tracks(Main.T07).Points)
        Assert.Equal(2, Tracks(1).Points.Count)
    End Sub

    ''' <summary>
    ''' Task Rings' own Draw Rings: the farthest point of track T08 from Goal.
    ''' </summary>
    Private Function DrawRings(t As Tasks2) As Double
        ' Clicking ringBTN draws T08; the largest haversine distance from Goal's position to its
        ' points is returned.
        Click(t.ringBTN)
        Return Tracks(Main.T08).Points.Max(Function(p) Maths.distHaversine(51.5, -0.12, p.Lat, p.Lon))
    End Function

    <Fact>
    Public Sub TaskRingsDrawsRingsAroundAClickedWaypointInOneWindow()
        ' Opening Task Rings twice must still leave one window.
        Click(m.MenuRings)
        Click(m.MenuRings2)
        Assert.Single(Application.OpenForms.OfType(Of Tasks2))
        Dim t As Tasks2 = Global.oziTarget.My.MyProject.Forms.Tasks2
        Dim r1 As String = t.TR1.Text
        Try
            t.TR1.Text = "1"
            ' wptSel1 then an object click on Goal sets the ring centre; with TR1 at 1 the
            ' farthest ring point must lie 990–1010 m away.
            Click(t.wptSel1)
            oziStandInInput("objectclick Goal")
            Assert.InRange(DrawRings(t), 990, 1010)
            ' A load while the window is open leaves it showing and drawing the loaded task.
            Click(m.SaveAllToolStripMenuItem)
            Click(m.LoadLastToolStripMenuItem)
            ' Read again from My.Forms after the load so the checks use the current instance.
            t = Global.oziTarget.My.MyProject.Forms.Tasks2
            Assert.Equal(1, t.taskDGV.Rows.Count)
            Assert.InRange(DrawRings(t), 990, 1010)
        Finally
            t.TR1.Text = r1
            t.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The update stand-in answers from a version file; the running version is My.Application's.
    ''' </summary>
    Private Function CheckAgainst(version As String) As String
        ' Binding to port 0 lets the system pick a free port; the listener is stopped at once so
        ' the update server can take it.
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        ' With version Nothing no file is written, so the server has nothing to serve (the 404
        ' case).
        If version IsNot Nothing Then File.WriteAllText(dir & "version.txt", version)
        Dim server As New UpdateServer.UpdateServer(port, dir & "version.txt")
        Dim url As String = s.UpdateURL
        server.Start()
        ' UpdateURL points at the local server; Finally restores it and removes the version file.
        s.UpdateURL = "http://127.0.0.1:" & port & "/version.txt"
        Try
            Return Main.updateCheck()
        Finally
            server.Stop()
            s.UpdateURL = url
            File.Delete(dir & "version.txt")
        End Try
    End Function

    <Fact>
    Public Sub CheckForUpdatesTellsANewerVersionFromUpToDate()
        Assert.StartsWith("A newer version of oziTarget is available: 99.0.0.0", CheckAgainst("99.0.0.0"))
        Assert.StartsWith("oziTarget is up to date", CheckAgainst(My.Application.Info.Version.ToString))
        ' 1.0 is older than the running version and still counts as up to date.
        Assert.StartsWith("oziTarget is up to date", CheckAgainst("1.0"))
    End Sub

    <Fact>
    Public Sub CheckForUpdatesSaysWhyItFailed()
        ' A version that isn't a number makes the check fail, and a missing file gives 404.
        Assert.StartsWith("The check for updates failed: ", CheckAgainst("latest"))
        Assert.Contains("404", CheckAgainst(Nothing))
        Dim url As String = s.UpdateURL
        ' No listener is expected on loopback port 1, so the connection fails.
        s.UpdateURL = "http://127.0.0.1:1/version.txt"
        Try
            Assert.StartsWith("The check for updates failed: ", Main.updateCheck())
        Finally
            s.UpdateURL = url
        End Try
    End Sub
End Class
