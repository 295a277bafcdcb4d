''' <summary>
''' A DataGrid that keeps its vertical scroll bar visible: whenever the bar hides, the handler added
''' in the constructor moves it to the right edge below the caption and shows it again.
''' </summary>
Public Class MyDataGrid
    Inherits DataGrid

    Public Sub New()

        MyBase.New()

        VertScrollBar.Visible = True
        ' add a new event to the collection  
        AddHandler VertScrollBar.VisibleChanged, AddressOf ShowScrollBars

    End Sub

    ' resize and show the vertScrollBar  
    Private Sub ShowScrollBars(ByVal sender As Object, ByVal e As EventArgs)
        ' Show() raises VisibleChanged again, but Visible is then True, so the handler stops
        ' there.
        If Not VertScrollBar.Visible Then
            Dim sbWidth As Integer = VertScrollBar.Width

            ' For a 300x200 client area and a 17-wide bar, the bar goes to (281, 21) with size
            ' 17x177.
            VertScrollBar.Location = New Point(ClientRectangle.Width - sbWidth - BORDERWIDTH, CAPTIONHEIGHT)
            VertScrollBar.Size = New Size(sbWidth, ClientRectangle.Height - CAPTIONHEIGHT - BORDERWIDTH)
            VertScrollBar.Show()
        End If
    End Sub

    Private CAPTIONHEIGHT As Integer = 21
    Private BORDERWIDTH As Integer = 2
End Class
