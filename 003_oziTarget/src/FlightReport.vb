''' <summary>
''' Tools > Flight Report: the points logged with Log Point (Main's fLog), one row each, read only.
''' It opens where it was last closed (LP_FlightReport).
''' </summary>
Public NotInheritable Class FlightReport
    Inherits System.Windows.Forms.Form

    Friend WithEvents ReportGrid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}

    Public Sub New()
        Text = "Flight Report"
        StartPosition = FormStartPosition.Manual
        ClientSize = New Size(560, 300)
        Controls.Add(ReportGrid)
    End Sub

    Private Sub FlightReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = Main.Icon
        Location = Maths.reposition(My.Settings.LP_FlightReport)
        ReportGrid.AutoResizeColumns()
    End Sub

    Private Sub FlightReport_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        My.Settings.LP_FlightReport = Location
    End Sub
End Class
