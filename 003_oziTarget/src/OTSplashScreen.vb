''' <summary>
''' Start-up splash: the program's title and version while Main loads.
''' </summary>
Public NotInheritable Class OTSplashScreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the whole client area and centres its text, so the title and version sit in the middle
    ''' of the form.
    ''' </summary>
    Friend WithEvents TitleLabel As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Microsoft Sans Serif", 14.0!, FontStyle.Bold)}

    Public Sub New()
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(360, 160)
        BackColor = Color.LightSteelBlue
        Controls.Add(TitleLabel)
    End Sub

    Private Sub OTSplashScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' vbCrLf puts the version on a second line; Version.ToString gives all four parts, such as
        ' 1.0.0.0.
        TitleLabel.Text = My.Application.Info.Title & vbCrLf & "Version " & My.Application.Info.Version.ToString()
    End Sub
End Class
