Option Compare Text

''' <summary>
''' Tools ▸ Flight Winds: the winds recorded while climbing (Main.FWindsDS.fWindsT, one row per
''' altitude step) and their wind lines at the current position.
''' </summary>
Public Class FlightWinds
    Inherits System.Windows.Forms.Form

    Friend WithEvents fwDGV As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .RowHeadersVisible = False,
        .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill, .AutoGenerateColumns = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
    Friend WithEvents drawBtn As New Button With {.Text = "Draw", .AutoSize = True}
    Friend WithEvents clearBtn As New Button With {.Text = "Clear", .AutoSize = True}

    ''' <summary>
    ''' Wind lines drawn so far, each on its own track from Trk up: above the calibration track
    ''' (T17) and below the wind path's (T23 up), apart from the Windreader's lines (T18 up).
    ''' Shared, so lines drawn before the window was closed can still be cleared.
    ''' </summary>
    Private Shared drawn As Integer
    Private ReadOnly Trk As Integer = Main.T17 + 1

    Public Sub New()
        Name = "FlightWinds"
        Text = "Flight Winds"
        FormBorderStyle = FormBorderStyle.SizableToolWindow
        StartPosition = FormStartPosition.Manual
        ClientSize = New Size(300, 320)
        For Each c As String In {"Alt", "Dir", "Spd"}
            fwDGV.Columns.Add(New DataGridViewTextBoxColumn With {.Name = c, .DataPropertyName = c})
        Next
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .AutoSize = True}
        buttons.Controls.AddRange({drawBtn, clearBtn})
        Controls.Add(fwDGV)
        Controls.Add(buttons)
    End Sub

    Private Sub FlightWinds_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = Main.Icon
        Me.TopMost = True
        Me.Location = Maths.reposition(My.Settings.LP_fwinds)
        ' This marks the form as open in Main.hsh; the entry is removed on closing.
        If Not Main.hsh.ContainsKey(Me.Name) Then
            Main.hsh.Add(Me.Name, "Open")
        End If
        My.Settings.Open_fWinds = True
        ' The recording (Main.Timer1_Tick) writes the values in the units, the to/from sense and
        ' the magnetic/true that these settings name, as the Windreader's Get Flight Winds labels
        ' them.
        fwDGV.DataSource = Main.FWindsDS.fWindsT
        fwDGV.Columns("Alt").HeaderText = "Alt (" & My.Settings.AltitudeUnits & ")"
        fwDGV.Columns("Dir").HeaderText = "Dir (" & If(My.Settings.fWindTF, "From", "To") & " " & My.Settings.magtrue & ")"
        fwDGV.Columns("Spd").HeaderText = "Spd (" & My.Settings.SpeedUnits & ")"
        fwDGV.DefaultCellStyle.SelectionBackColor = My.Settings.FWselected
        fwDGV.DefaultCellStyle.SelectionForeColor = fwDGV.DefaultCellStyle.ForeColor
    End Sub

    Private Sub FlightWinds_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.LP_fwinds = Me.Location
        ' Closed by its user it stays closed; closed with the program it opens again next time.
        If e.CloseReason = CloseReason.UserClosing Then My.Settings.Open_fWinds = False
        My.Settings.Save()
        Main.hsh.Remove(Me.Name)
    End Sub

    ' The last row recorded is the current layer.
    Private Sub fwDGV_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles fwDGV.CellFormatting
        If e.RowIndex = fwDGV.Rows.Count - 1 Then e.CellStyle.BackColor = My.Settings.FWcurrentrow
    End Sub

    ''' <summary>
    ''' One line of fWindScale km per recorded wind at the current position, pointing the way the
    ''' wind blows to (true, as the map takes it), in the line colour or (fwDrawColourChoice off)
    ''' the row's own. New clears the lines drawn before; Add (FWadd) keeps them.
    ''' </summary>
    Private Sub drawBtn_Click(sender As Object, e As EventArgs) Handles drawBtn.Click
        If Not Main.OEfound Then Return
        Maths.Calibration3()
        Main._wgsLat = Main._Lat
        Main._wgsLon = Main._Lon
        If Not My.Settings.FWadd Then ClearLines()
        Dim first As Boolean = True
        For Each r As DataRow In Main.FWindsDS.fWindsT.Rows
            Dim d As Double = r("Dir")
            If My.Settings.fWindTF Then d = Maths.calcRecip(d)
            ' TrueToMag undoes MagOrTrue's magnetic variation.
            If My.Settings.magtrue = "Magnetic" Then d = Maths.TrueToMag(d)
            Dim c As Integer = My.Settings.fwDrawColour.ToArgb
            If Not My.Settings.fwDrawColourChoice Then c = r("Colour")
            If My.Settings.fwToOnly Then
                Maths.lineCalcToOnly(Trk + drawn, "Wind " & r("Alt").ToString, My.Settings.fWindScale, d, c, My.Settings.fWindWidth, first)
            Else
                Maths.lineCalc(Trk + drawn, "Wind " & r("Alt").ToString, My.Settings.fWindScale, d, c, My.Settings.fWindWidth, first)
            End If
            drawn += 1
            first = False
        Next
        OziDotNet.oziRefreshMap()
    End Sub

    Private Sub clearBtn_Click(sender As Object, e As EventArgs) Handles clearBtn.Click
        If Not Main.OEfound Then Return
        ClearLines()
        OziDotNet.oziRefreshMap()
    End Sub

    Private Sub ClearLines()
        For n As Integer = 0 To drawn - 1
            OziDotNet.oziClearTrack(Trk + n)
        Next
        drawn = 0
    End Sub

End Class
