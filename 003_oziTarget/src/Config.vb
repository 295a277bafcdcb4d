Imports System.Configuration
Imports System.ComponentModel
Imports System.Globalization
Imports System.Threading
Imports System.IO


Partial Public Class Config
    Inherits System.Windows.Forms.Form

    Private Sub Config_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The culture is set on the whole UI thread, so it stays in force after this window
        ' closes.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("En", True) ' sets the decimal seperator to ".".

        Me.Icon = Main.Icon
        Me.TopMost = True

        mapDetails()
        loadprefs()
        Main.customiseClose()
    End Sub

    ''' <summary>
    ''' Settings are saved before the unit values are copied into Main, so Main and the saved file
    ''' agree.
    ''' </summary>
    Private Sub Config_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        savePrefs()
        Main._AltUnits = My.Settings.AltitudeUnits
        Main._SpeedUnits = My.Settings.SpeedUnits
        Main._DTGUnits = My.Settings.DTGUnits
        Main.customiseClose()
    End Sub

    Sub loadprefs()
        ' Layout is suspended while the map values and track tabs are filled in; ResumeLayout
        ' below must stay paired with this call.
        Me.SuspendLayout()
        ' The map projection values are copied into Main before the track display is updated from
        ' them.
        Main.lat0 = My.Settings.U_lat0
        Main.lon0 = My.Settings.U_lon0
        Main.K0 = My.Settings.U_k0
        Main.X0 = My.Settings.U_x0
        Main.Y0 = My.Settings.U_y0

        ' The version check runs only while Main.VCdone is False.
        If Not Main.VCdone Then versionCheck()
        changeTracks()
        checkTracking()
        updateTrackingTab()

        Me.ResumeLayout()
    End Sub

    Sub savePrefs()
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Settings are saved here and again in FormClosing when Close runs below.
    ''' </summary>
    Private Sub settingsSaveBtn_Click(sender As Object, e As System.EventArgs) Handles settingsSaveBtn.Click

        My.Settings.Save()
        updateVars()
        Main.customiseClose()

        Me.Close()
    End Sub

    Private Sub heldColour_Click(sender As Object, e As System.EventArgs) Handles heldColour.Click, TransitLC.Click, targetLineC.Click, FWCurrent.Click, FWselected.Click, WRselected.Click

        Dim colorDialog1 = New ColorDialog()
        Dim ctrl As Control = CType(sender, System.Windows.Forms.Control)
        colorDialog1.Color = ctrl.BackColor

        ' On Cancel the dialog's Color still holds the label's current colour, so the setting
        ' below is written back unchanged and the track colour is re-sent.
        If colorDialog1.ShowDialog() = DialogResult.OK Then ctrl.BackColor = colorDialog1.Color

        If sender Is heldColour Then
            My.Settings.heldColour = colorDialog1.Color
            oziSetTrackColor(Main.T16, ColourToRGB(My.Settings.heldColour.ToArgb()))
        End If

        If sender Is TransitLC Then
            My.Settings.transitLC = colorDialog1.Color
            oziSetTrackColor(Main.T07, ColourToRGB(My.Settings.transitLC.ToArgb()))
        End If

        If sender Is targetLineC Then
            My.Settings.targetLineC = colorDialog1.Color
            oziSetTrackColor(Main.T35, ColourToRGB(My.Settings.targetLineC.ToArgb()))
        End If

        ' FWCurrent, FWselected and WRselected reach their settings through their BackColor
        ' bindings alone.
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        MsgBox("To set the Magnetic Variation from the map you need to have be navigating in OziExplorer.  If not you will have your magnetic variatiuons set to Zero." & Environment.NewLine & Environment.NewLine & "Check the oziExplorer help file for more information on automatic magnetic variation to ensure you are getting the number you need.", CType(MessageBoxOptions.ServiceNotification, MsgBoxStyle))
        ' Only a value strictly between -30 and 30 is stored; at 30, -30 or beyond, magVar keeps
        ' its old value. Main._MagVar is read after the message box is closed.
        If Main._MagVar > -30 And Main._MagVar < 30 Then My.Settings.magVar = Main._MagVar
        NumericUpDown1.Value = My.Settings.magVar
    End Sub


    Private Sub TransitLW_Validating(sender As Object, e As CancelEventArgs) Handles NumericUpDown2.Validating
        oziSetTrackWidth(Main.T07, Convert.ToInt32(My.Settings.transitLW))
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        My.Settings.mainEdit = True
        Main.customiseOpen()
        ' Right edge of Main plus a 10 pixel gap, e.g. Main at X 100 and 400 wide gives 510. This
        ' window is moved there only if it starts further left; its Y is kept.
        Dim menuRight As Integer = Main.Location.X + Main.Width + 10
        If Me.Location.X < menuRight Then
            Me.Location = New Point(menuRight, Me.Location.Y)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MessageBox.Show("Are you sure you want to reset all setting to their defaults?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = _
            System.Windows.Forms.DialogResult.Yes Then
            ' Reset restores defaults in memory and Save below writes them to disk.
            My.Settings.Reset()
            readBindings(Me)
            My.Settings.Save()
            ' Main.appData is joined to the file name with no separator, so it must end with one.
            If File.Exists(Main.appData & "OpenTools.txt") Then File.Delete(Main.appData & "OpenTools.txt")
        End If
    End Sub

    ''' <summary>
    ''' Under Mono a bound control doesn't follow a change made in code to its setting, so each
    ''' control inside parent reads its setting again.
    ''' </summary>
    Private Sub readBindings(parent As Control)
        For Each ctrl As Control In parent.Controls
            For Each b As Binding In ctrl.DataBindings
                b.ReadValue()
            Next
            readBindings(ctrl)
        Next
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim sfd As New SaveFileDialog
        sfd.DefaultExt = ".AppSettings"
        sfd.Filter = "Application Settings (*.AppSettings)|*AppSettings"

        If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
            Using swOutFile As New StreamWriter(sfd.FileName)
                ' PropertyValues contains collection of all user settings
                Dim settings As SettingsPropertyValueCollection = My.Settings.PropertyValues

                ' Each setting becomes one "Name,value" line. Empty values are skipped, and a
                ' value of Nothing throws on ToString and is skipped by the Catch.
                For Each setting As SettingsPropertyValue In settings
                    Try
                        If String.IsNullOrEmpty(setting.PropertyValue.ToString) = True Then
                            Continue For
                        End If
                        swOutFile.WriteLine(setting.Name & "," & setting.PropertyValue.ToString)
                    Catch ex As Exception
                    End Try
                Next
            End Using

            My.Settings.Save()

            MessageBox.Show("Settings has been saved to the specified file", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If


    End Sub

    ''' <summary>
    ''' The chosen folder goes into datapath, whose binding stores it in SaveFolder; updateVars then
    ''' points Main.saveData at it.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        FolderBrowserDialog1.SelectedPath = My.Settings.SaveFolder
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            datapath.Text = FolderBrowserDialog1.SelectedPath
            updateVars()
        End If
    End Sub

    Private Sub OTL_SecKey_TextChanged(sender As Object, e As EventArgs) Handles OTL_SecKey.TextChanged
        My.Settings.OTL_Key = OTL_SecKey.Text
        Main.OTL_Key = OTL_SecKey.Text
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedTab Is Tracking Then
            checkTracking()
            updateTrackingTab()
        End If
        If TabControl1.SelectedTab Is Arrows Then gradientShow.Invalidate()
    End Sub

    ''' <summary>
    ''' What OnOffBTN3 and a click on the marks gr1 to gr6 were for is not known; they only redraw
    ''' the scale, as a change of the top or bottom altitude does.
    ''' </summary>
    Private Sub scale_Changed(sender As Object, e As EventArgs) Handles OnOffBTN3.CheckedChanged, gr1.Click, gr2.Click, gr3.Click, gr4.Click, gr5.Click, gr6.Click, NumericUpDown7.ValueChanged, NumericUpDown13.ValueChanged
        gradientShow.Invalidate()
    End Sub

    ''' <summary>
    ''' The scale runs from arrowAMin at the left edge to arrowAMax at the right, each column in the
    ''' colour that Maths.colourAltitude gives its altitude. gr1 to gr6 show the altitudes at each
    ''' fifth of it.
    ''' </summary>
    Private Sub gradientShow_Paint(sender As Object, e As PaintEventArgs) Handles gradientShow.Paint
        Dim mn As Double = My.Settings.arrowAMin
        Dim range As Double = My.Settings.arrowAMax - My.Settings.arrowAMin
        Dim colour As Color
        Dim w As Integer = gradientShow.Width
        For x As Integer = 0 To w - 1
            colourAltitude(mn + range * x / (w - 1), colour)
            Using p As New Pen(colour)
                e.Graphics.DrawLine(p, x, 0, x, gradientShow.Height)
            End Using
        Next
        Dim marks() As Label = {gr1, gr2, gr3, gr4, gr5, gr6}
        For i As Integer = 0 To 5
            marks(i).Text = Math.Round(mn + range * i / 5).ToString()
        Next
    End Sub

    ''' <summary>
    ''' The tracking settings and the Pro tools work only with a tracking subscription
    ''' (Main.ext2, set by Maths.checkRego); the status lines above them stay readable.
    ''' </summary>
    Sub checkTracking()
        TableLayoutPanel10.Enabled = Main.ext2
    End Sub

    ''' <summary>
    ''' Shows the tracking ID and key and the subscription's state, as Maths.DressAboutBox words it.
    ''' </summary>
    Sub updateTrackingTab()
        OTL_TrackingID.Text = My.Settings.OTL_Id
        OTL_SecKey.Text = My.Settings.OTL_Key
        If Main.ext2 Then
            OTL_Message1.Text = "Tracking subscribed until"
            OTL_Message2.Text = TrackingExpiryDate(My.Settings.OTL_Exp)
            OTL_Message3.Text = Main.OTL_days & " days left"
            OTL_Notes_Lbl.Text = ""
        Else
            If Main.ext2Status = "Expired" Then
                OTL_Message1.Text = "Tracking subscription expired"
                OTL_Message2.Text = TrackingExpiryDate(My.Settings.OTL_Exp)
            Else
                OTL_Message1.Text = "No Live Tracking subscription"
                OTL_Message2.Text = ""
            End If
            OTL_Message3.Text = ""
            OTL_Notes_Lbl.Text = "Register a subscription in Help > About / Registration."
        End If
    End Sub

End Class
