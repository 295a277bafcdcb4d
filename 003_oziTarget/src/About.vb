Option Compare Text

Imports System.Diagnostics
Imports System.IO
Imports System.Web
Imports System.Text

Public NotInheritable Class About

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Dim applicationTitle As String
        ' An empty title falls back to the assembly name without its extension; Option Compare
        ' Text makes this a text comparison.
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.TopMost = True
        ' Suspending layout batches the caption and label changes into one layout pass at
        ' ResumeLayout.
        Me.SuspendLayout()
        Me.Text = String.Format("About {0}", applicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelVersion.Text = String.Format("v {0}", My.Application.Info.Version.ToString())
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        ' Clearing first removes the label's existing links, so the link added at start 0 with
        ' length 100 is the only one on each label.
        Link1.Links.Clear()
        Link1.Links.Add(0, 100).LinkData = "mailto:sales@product.example"
        Link2.Links.Clear()
        Link2.Links.Add(0, 100).LinkData = "Http://www.product.example"
        Link3.Links.Clear()
        Link3.Links.Add(0, 100).LinkData = "Http://www.product.example"
        Me.ResumeLayout()
        checkRego()
        ' Main.mode is read after checkRego, so the first layout follows whatever state that check
        ' leaves.
        If Main.mode Then
            Display1()
        Else
            Display2()
        End If
    End Sub


    Private Sub Display1()
        Me.SuspendLayout()
        UpdateReg_Btn.Visible = True
        ManualDone_Btn.Visible = False
        TLP_ManualDetails.Visible = False
        TLP_LoadButtons.Visible = False
        Note.Visible = False
        Me.ResumeLayout()
    End Sub
    Private Sub Display2()
        Me.SuspendLayout()
        UpdateReg_Btn.Visible = False
        ManualDone_Btn.Visible = True
        TLP_ManualDetails.Visible = True
        TLP_LoadButtons.Visible = True
        Note.Visible = True
        Me.ResumeLayout()
    End Sub


    ''' <summary>
    ''' On failure, clearRego resets every registration setting before the error appears, so a bad
    ''' licence is not kept.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load_Btn.Click
        loadLicence()
        checkRego()
        If Main.mode = True Then
            Display1()
            displayRegMessage()
        Else
            clearRego()
            displayRegMessageFailed()

        End If

    End Sub

    Private Sub displayRegMessage()
        Dim msg As New StringBuilder
        msg.Append("Thank you for registering oziTarget.")
        msg.Append(Environment.NewLine)
        msg.Append(Environment.NewLine)
        ' The tracking ID and remaining days are added only when Main.ext2 is True.
        If Main.ext2 = True Then
            msg.Append("Your tracking ID is ")
            msg.Append(Main.OTL_Id)
            msg.Append(" and will expire in ")
            msg.Append(Main.OTL_days)
            msg.Append(" days")
        End If
        msg.Append(Environment.NewLine)
        msg.Append(Environment.NewLine)
        msg.Append("Please check www.product.example for updates.")
        msg.Append(Environment.NewLine)
        msg.Append(Environment.NewLine)
        msg.Append("oziTarget must now be restarted.")
        MsgBox(msg.ToString, MsgBoxStyle.Information)
        ' Main.mode is True on this path, so About_FormClosing does not exit the application;
        ' closing Main afterwards ends it.
        Me.Close()
        Main.Close()
    End Sub
    ''' <summary>
    ''' Unlike the success path, this leaves the form open and shows the load buttons again for
    ''' another attempt.
    ''' </summary>
    Private Sub displayRegMessageFailed()
        Dim msg As New StringBuilder
        msg.Append("Sorry, there is a problem with your code.")
        msg.Append(Environment.NewLine)
        msg.Append(Environment.NewLine)
        msg.Append("Please copy and paste to prevent errors")

        MsgBox(msg.ToString, MsgBoxStyle.Information)
        Me.SuspendLayout()
        TLP_LoadButtons.Visible = True
        Me.ResumeLayout()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear_Btn.Click
        clearRego()
        checkRego()

    End Sub

    ''' <summary>
    ''' Sets all seven settings to "Not Set", then rechecks so Main.mode reflects the cleared
    ''' values.
    ''' </summary>
    Private Sub clearRego()
        My.Settings.OT_User = "Not Set"
        My.Settings.OT_Reg = "Not Set"
        My.Settings.ext1 = "Not Set"
        My.Settings.ext2 = "Not Set"
        My.Settings.OTL_Reg = "Not Set"
        My.Settings.OTL_Id = "Not Set"
        My.Settings.OTL_Exp = "Not Set"
        Registration_note.Text = "Not Registered"
        checkRego()
    End Sub


    ''' <summary>
    ''' All three labels share this handler; the LinkData string set at load is passed to
    ''' Process.Start.
    ''' </summary>
    Private Sub Link_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link1.LinkClicked _
        , Link3.LinkClicked, Link2.LinkClicked

        ' Open the link.
        Process.Start(e.Link.LinkData.ToString())

    End Sub


    Private Sub About_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Application.Exit alone may return and leave code running, so End stops the program
        ' straight after.
        If Main.mode = False Then
            ' Mono's Application.Exit raises this FormClosing again; removed first, the handler runs once.
            RemoveHandler Me.FormClosing, AddressOf About_FormClosing
            Application.Exit()
            End
        End If
    End Sub

    ''' <summary>
    ''' The name and code are written to settings before checkRego so the check can see them. On
    ''' failure they are reset to empty strings, not the "Not Set" that clearRego uses.
    ''' </summary>
    Private Sub ManualDone_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualDone_Btn.Click
        My.Settings.OT_User = uName_box.Text
        My.Settings.OT_Reg = uCode_Box.Text
        checkRego()
        If Main.mode = True Then
            Display1()
            displayRegMessage()
            checkRego()
        Else
            My.Settings.OT_User = ""
            My.Settings.OT_Reg = ""
            displayRegMessageFailed()
        End If

    End Sub

    ''' <summary>
    ''' Switches to the manual entry layout only; no settings change until a registration button is
    ''' pressed.
    ''' </summary>
    Private Sub UpdateReg_Btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateReg_Btn.Click
        Display2()
    End Sub

End Class
