''' <summary>
''' Checks the onOffBTN control on a shown form: setting Checked swaps Text between CheckTextON and
''' CheckTextOFF. Painting uses a Padding of 15 on the right when checked and 15 on the left when
''' unchecked.
''' </summary>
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

    ' The base paint (which raises Paint) draws the text with the padding that keeps it off the stripe.
    <Fact>
    Public Sub TextIsDrawnBesideTheStripeOfTheStateDrawn()
        Using form As New Form, btn As New OnOFF.onOffBTN, bmp As New Bitmap(60, 20)
            Dim drawn As Padding
            ' Padding is captured inside Paint, so the value asserted is the one in force while
            ' DrawToBitmap paints, not one read afterwards.
            AddHandler btn.Paint, Sub() drawn = btn.Padding
            form.Controls.Add(btn)
            form.Show()
            For Each state As Boolean In {True, False}
                btn.Checked = state
                btn.DrawToBitmap(bmp, New Rectangle(0, 0, 60, 20))
                Assert.Equal(If(state, New Padding(0, 0, 15, 0), New Padding(15, 0, 0, 0)), drawn)
            Next
        End Using
    End Sub
End Class
