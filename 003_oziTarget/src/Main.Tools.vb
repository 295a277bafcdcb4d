Partial Public Class Main

    ' The three tool windows open as their default instances, so there is one of each.
    Private Sub MenuFlightWinds_Click(sender As Object, e As EventArgs) Handles MenuFlightWinds.Click
        FlightWinds.Show()
    End Sub

    Private Sub MenuHwz_Click(sender As Object, e As EventArgs) Handles MenuHwz.Click
        MultipleTargets.Show()
    End Sub

    Private Sub MenuScoringArea_Click(sender As Object, e As EventArgs) Handles MenuScoringArea.Click
        ScoringAreas.Show()
    End Sub

End Class
