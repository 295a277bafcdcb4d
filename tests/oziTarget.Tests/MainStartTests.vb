Imports oziTarget

''' <summary>
''' Main's start-up and shut-down, driven directly. The licence check stays in force: no
''' registration is stored, so Load runs unregistered and shows About; mode is set True only to
''' close About without ending the test process.
''' </summary>
Public Class MainStartTests

    <Fact>
    Public Sub LoadPutsTheBuiltExtensionsOnTheToolsMenu()
        Dim f As New Main
        f.Show()
        Try
            Assert.False(Main.mode)
            Assert.True(Application.OpenForms("About").Visible)
            Dim tools As ToolStripItemCollection = f.DataToolStripMenuItem.DropDownItems
            Dim first As Integer = tools.IndexOf(f.ToolStripSeparator1) + 1
            Dim added As ToolStripItem() = Enumerable.Range(first, tools.IndexOf(f.ToolStripSeparator2) - first).Select(Function(i) tools(i)).ToArray
            Assert.Equal({"Altitude Simulator", "Descent", "Stopwatch"}, added.Select(Function(i) i.Text).OrderBy(Function(t) t))
            added.Single(Function(i) i.Text = "Stopwatch").PerformClick()
            Application.OpenForms("StopwatchFrm").Close()
        Finally
            CloseMain(f)
            IO.File.Delete(Main.appData & "OpenTools.txt")
        End Try
    End Sub

    <Fact>
    Public Sub ClosingRecordsTheOpenToolWindowsAndPositionAndLoadReopensThem()
        Dim s As Global.oziTarget.My.MySettings = Global.oziTarget.My.MySettings.Default
        Dim position As Point = s.LP_Main
        Dim f As New Main
        f.Show()
        Main.hsh("guide") = "Open"
        ' As the Descent extension marks its window, which My.Forms doesn't hold.
        Main.hsh("DescentP") = "Open"
        f.Location = New Point(30, 40)
        CloseMain(f)
        Main.hsh.Remove("guide")
        Main.hsh.Remove("DescentP")
        Assert.Equal(New Point(30, 40), s.LP_Main)
        f = New Main
        f.Show()
        Try
            Assert.NotNull(Application.OpenForms("guide"))
        Finally
            Application.OpenForms("guide").Close()
            CloseMain(f)
            IO.File.Delete(Main.appData & "OpenTools.txt")
            s.LP_Main = position
        End Try
    End Sub
End Class
