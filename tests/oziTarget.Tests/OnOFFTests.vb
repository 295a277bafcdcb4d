Public Class OnOFFTests
    <Fact>
    Public Sub TogglingCheckedSwitchesTheText()
        Using form As New Form, btn As New OnOFF.onOffBTN With {.CheckTextON = "Running", .CheckTextOFF = "Stopped"}
            form.Controls.Add(btn)
            form.Show()
            btn.Checked = True
            Assert.Equal("Running", btn.Text)
            btn.Checked = False
            Assert.Equal("Stopped", btn.Text)
        End Using
    End Sub
End Class
