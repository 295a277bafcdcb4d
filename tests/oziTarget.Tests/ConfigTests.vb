Imports System.IO
Imports oziTarget
Imports oziTarget.OziDotNet

''' <summary>
''' The Settings window through Config's own handlers. Mono's dialogs are its own forms,
''' so Answer closes the next one as the user's click would. Every setting is put back afterwards.
''' </summary>
Public Class ConfigTests
    Implements IDisposable

    ''' <summary>
    ''' The default settings object, shared by the whole program; the tests write to it directly, so
    ''' Dispose puts every value back from found.
    ''' </summary>
    Private ReadOnly s As Global.oziTarget.My.MySettings = Global.oziTarget.My.MySettings.Default
    ''' <summary>
    ''' Snapshot of each setting's value, taken in New before any test runs, then written back and
    ''' saved in Dispose.
    ''' </summary>
    Private ReadOnly found As New Dictionary(Of String, Object)
    Private ReadOnly culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "ConfigTests")
    ''' <summary>
    ''' Main's shared fields that the tests change. Dispose restores them by index, so the order
    ''' here must match the assignments in Dispose.
    ''' </summary>
    Private ReadOnly was As Object() = {Main.appData, Main.saveData, Main._MagVar, Main.ext2, Main.ext2Status, Main.OTL_days, Main.OTL_Key, Main._AltUnits, Main._magTrue}
    Private ReadOnly grid As Double() = {Main.lat0, Main.lon0, Main.K0, Main.X0, Main.Y0}
    ''' <summary>
    ''' The track numbers present before the test. Dispose removes any track added since, such as
    ''' those added by changeTracks.
    ''' </summary>
    Private ReadOnly trackKeys As List(Of Integer) = Tracks.Keys.ToList
    ''' <summary>
    ''' xUnit makes a new instance of the class for each test, so each test gets a fresh Settings
    ''' window.
    ''' </summary>
    Private ReadOnly c As New Config
    ''' <summary>
    ''' The latest timer armed by Answer. It is disposed in Dispose so that a hook that never found
    ''' a dialog does not outlive the test.
    ''' </summary>
    Private answering As Timer

    Public Sub New()
        For Each p As Configuration.SettingsProperty In s.Properties
            found(p.Name) = s(p.Name)
        Next
        Directory.CreateDirectory(dir)
        ' Files the window writes under appData, such as OpenTools.txt, land in the temp folder
        ' and go when Dispose deletes it.
        Main.appData = dir & "/"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answering?.Dispose()
        ' A test whose Save has already closed the window leaves it disposed, and it must not be
        ' closed again.
        If Not c.IsDisposed Then c.Close()
        For Each f In found
            s(f.Key) = f.Value
        Next
        ' Saved because some tests store settings, and the stored values must match the restored
        ' ones.
        s.Save()
        Threading.Thread.CurrentThread.CurrentCulture = culture
        Main.appData = was(0) : Main.saveData = was(1) : Main._MagVar = was(2) : Main.ext2 = was(3) : Main.ext2Status = was(4)
        Main.OTL_days = was(5) : Main.OTL_Key = was(6) : Main._AltUnits = was(7) : Main._magTrue = was(8)
        Main.lat0 = grid(0) : Main.lon0 = grid(1) : Main.K0 = grid(2) : Main.X0 = grid(3) : Main.Y0 = grid(4)
        ' ToList takes the new keys first, so removing them doesn't change the collection being
        ' enumerated.
        For Each k As Integer In Tracks.Keys.Except(trackKeys).ToList
            Tracks.Remove(k)
        Next
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>
    ''' Arm this before the Click that opens a modal dialog. That call doesn't return until the
    ''' dialog closes, and in the meantime the timer's ticks are handled by the dialog's own loop.
    ''' Every 100 ms a tick looks for the last open modal form and hands it to act.
    ''' </summary>
    Private Sub Answer(act As Action(Of Form))
        answering = New Timer With {.Interval = 100}
        ' The lambda keeps its own timer in t, so a nested Answer that replaces answering can't
        ' make this hook stop the wrong timer.
        Dim t As Timer = answering
        AddHandler t.Tick, Sub()
                               Dim d As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
                               If d Is Nothing Then Return
                               ' Stopping before act matters because act may open another dialog,
                               ' and this hook must not fire again on it.
                               t.Stop()
                               act(d)
                           End Sub
        t.Start()
    End Sub

    Private Sub Answer(r As DialogResult)
        ' Setting DialogResult on a modal form closes it with that result, as a button click
        ' would.
        Answer(Sub(d) d.DialogResult = r)
    End Sub

    <Fact>
    Public Sub OpeningShowsTheSettingsAndSetsTheGridAndTrackNumbers()
        s.AltitudeUnits = "Meters"
        s.U_lon0 = "12.5"
        ' T16 is zeroed so that the value checked below can only have been set by opening the
        ' window.
        Main.T16 = 0
        c.Show()
        Assert.Equal("Meters", c.altitudeUnits.Text)
        Assert.Equal(12.5, Main.lon0)
        Assert.Equal(109S, Main.T16)
    End Sub

    <Fact>
    Public Sub SaveStoresTheChoicesClosesAndMainFollows()
        c.Show()
        c.altitudeUnits.SelectedItem = "Meters"
        c.magTrue.SelectedItem = "True"
        Click(c.settingsSaveBtn)
        Assert.True(c.IsDisposed)
        Assert.Equal({"Meters", "True"}, {Main._AltUnits, Main._magTrue})
        ' Reload re-reads the stored values, which shows that Save wrote them and did not only
        ' change memory.
        s.Reload()
        Assert.Equal({"Meters", "True"}, {s.AltitudeUnits, s.magtrue})
    End Sub

    <Fact>
    Public Sub ALineColourAndWidthGoToTheSettingAndTheHostTrack()
        Maths.changeTracks()
        c.Show()
        ' Under Mono a page's bindings start when the page is first shown.
        c.TabControl1.SelectedTab = c.Lines
        c.heldColour.BackColor = Color.Red
        ' The colour dialog is accepted unchanged with OK, so the Red already in heldColour is
        ' what the setting and the track receive.
        Answer(DialogResult.OK)
        Click(c.heldColour)
        Assert.Equal(Color.Red, s.heldColour)
        Assert.Equal(255, Tracks(Main.T16).Colour)
        c.NumericUpDown2.Value = 4
        ' Validating is raised by hand because the test expects the new width to reach the track
        ' only then.
        UI.Raise(c.NumericUpDown2, "OnValidating", New ComponentModel.CancelEventArgs)
        Assert.Equal(4, Tracks(Main.T07).Width)
    End Sub

    <Fact>
    Public Sub EditMovesSettingsBesideMainAndOpensItsLayoutEditing()
        Dim m As Main = Global.oziTarget.My.MyProject.Forms.Main
        c.Show()
        c.Location = New Point(0, 50)
        Click(c.Button4)
        Assert.True(s.mainEdit)
        ' The window moves to 10 pixels right of Main's right edge and keeps its top at 50.
        Assert.Equal(New Point(m.Right + 10, 50), c.Location)
    End Sub

    <Fact>
    Public Sub TheArrowsScaleIsMarkedFromBottomToTopAltitude()
        c.Show()
        c.TabControl1.SelectedTab = c.Arrows
        c.NumericUpDown7.Value = 1000
        c.NumericUpDown13.Value = 6000
        c.gradientShow.Refresh()
        ' With 1000 at the bottom and 6000 at the top, the marks go up in steps of 1000: gr1 is
        ' 1000, gr2 is 2000 and gr6 is 6000.
        Assert.Equal({"1000", "2000", "6000"}, {c.gr1.Text, c.gr2.Text, c.gr6.Text})
    End Sub

    <Fact>
    Public Sub ResetAsksFirstThenRestoresDefaultsAndForgetsTheOpenTools()
        s.AltitudeUnits = "Meters"
        s.heldColour = Color.Red
        s.magVar = 7.5D
        File.WriteAllText(Main.appData & "OpenTools.txt", "guide")
        c.Show()
        c.TabControl1.SelectedTab = c.Lines
        ' The first confirmation is answered No and must leave the settings alone. The second is
        ' answered Yes and brings back the default, Feet.
        Answer(DialogResult.No)
        Click(c.Button2)
        Assert.Equal("Meters", s.AltitudeUnits)
        Answer(DialogResult.Yes)
        Click(c.Button2)
        Assert.Equal("Feet", s.AltitudeUnits)
        ' the open window shows the defaults too
        Assert.Equal("Feet", c.altitudeUnits.Text)
        Assert.Equal(s.heldColour, c.heldColour.BackColor)
        Assert.Equal(s.magVar, c.NumericUpDown1.Value)
        Assert.False(File.Exists(Main.appData & "OpenTools.txt"))
    End Sub

    <Fact>
    Public Sub ExportWritesANameValueLineForEachSettingThatHasAValue()
        Dim file As String = dir & "/s.AppSettings"
        s.OTL_Exp = ""
        s.formOrder = Nothing
        c.Show()
        ' In the export dialog the path goes into the empty combo box. Answer is armed again
        ' before Save is raised, so any modal window that click opens is accepted with OK.
        Answer(Sub(d)
                   d.Controls.OfType(Of ComboBox).First(Function(b) b.Text = "").Text = file
                   Answer(DialogResult.OK)
                   UI.Raise(d.Controls.OfType(Of Button).First(Function(b) b.Text = "Save"), "OnClick", EventArgs.Empty)
               End Sub)
        Click(c.Button3)
        Dim lines As String() = IO.File.ReadAllLines(file)
        Assert.Contains("AltitudeUnits," & s.AltitudeUnits, lines)
        ' A setting that is empty or Nothing must give no line at all.
        Assert.DoesNotContain(lines, Function(l) l.StartsWith("OTL_Exp,") Or l.StartsWith("formOrder,"))
    End Sub

    <Fact>
    Public Sub BrowseSetsTheDataFolderThatMainSavesIn()
        s.SaveFolder = dir
        Main.saveData = ""
        c.Show()
        Answer(Sub(d) UI.Raise(d.Controls.OfType(Of Button).First(Function(b) b.Text = "OK"), "OnClick", EventArgs.Empty))
        Click(c.Button5)
        ' The chosen folder reaches Main with a backslash appended.
        Assert.Equal(dir & "\", Main.saveData)
    End Sub

    <Fact>
    Public Sub TheTrackingTabFollowsTheSubscription()
        c.Show()
        Main.ext2 = False
        Main.ext2Status = "Expired"
        s.OTL_Exp = "20270301"
        c.TabControl1.SelectedTab = c.Tracking
        Assert.False(c.TableLayoutPanel10.Enabled)
        Assert.Equal({"Tracking subscription expired", " 1st Mar 2027"}, {c.OTL_Message1.Text, c.OTL_Message2.Text})
        Main.ext2Status = ""
        Main.ext2 = True
        Main.OTL_days = 12
        ' Switching away and back to the tab runs its setup again, so the new subscription state
        ' is shown.
        c.TabControl1.SelectedTab = c.Units
        c.TabControl1.SelectedTab = c.Tracking
        Assert.True(c.TableLayoutPanel10.Enabled)
        Assert.Equal({"Tracking subscribed until", " 1st Mar 2027", "12 days left"}, {c.OTL_Message1.Text, c.OTL_Message2.Text, c.OTL_Message3.Text})
        c.OTL_SecKey.Text = "k9"
        Assert.Equal({"k9", "k9"}, {s.OTL_Key, Main.OTL_Key})
    End Sub

    <Fact>
    Public Sub MagneticVariationIsTakenFromTheHostOnlyStrictlyInsideThirtyDegrees()
        s.magVar = 1
        c.Show()
        ' 5 is inside the range and is taken. 30, -30 and 45 are not strictly inside, so each
        ' leaves the 5 from the first pass. That is why 5 must come first.
        For Each v In {5.0, 30.0, -30.0, 45.0}
            Main._MagVar = v
            ' Each press of Button1 is expected to show a modal message, and OK closes it.
            Answer(DialogResult.OK)
            Click(c.Button1)
            Assert.Equal(5D, s.magVar)
            Assert.Equal(5D, c.NumericUpDown1.Value)
        Next
    End Sub
End Class
