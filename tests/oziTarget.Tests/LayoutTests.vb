Imports oziTarget

''' <summary>
''' Main's layout editing, through Main's own handlers as a user drives them.
''' </summary>
Public Class LayoutTests

    ''' <summary>
    ''' The drag data carries the panel being moved. The drop point is the target's top-left on
    ''' screen, or 2 px inside the under control so the drop lands over it.
    ''' </summary>
    Private Shared Function Drop(panel As Control, target As Control, Optional under As Control = Nothing) As DragEventArgs
        Dim p As Point = If(under Is Nothing, target.PointToScreen(Point.Empty), target.PointToScreen(New Point(under.Left + 2, under.Top + 2)))
        Return New DragEventArgs(New DataObject(panel), 0, p.X, p.Y, DragDropEffects.Move, DragDropEffects.Move)
    End Function

    ''' <summary>
    ''' Enters layout editing and moves T_SPD to removedFLP. T_CPA is then dropped onto FLP over
    ''' T_ALT. Clicking f9 and then the font increase takes its size from 14 to 15, and the layout
    ''' is applied.
    ''' </summary>
    Private Shared Sub Edit(f As Main)
        f.ToolStripMenuItem1.PerformClick()
        UI.Raise(f.removedFLP, "OnDragDrop", Drop(f.T_SPD, f.removedFLP))
        UI.Raise(f.FLP, "OnDragDrop", Drop(f.T_CPA, f.FLP, f.T_ALT))
        UI.Raise(f.f9, "OnClick", EventArgs.Empty)
        UI.Raise(f.btnFontInc, "OnClick", EventArgs.Empty)
        UI.Raise(f.applyBtn, "OnClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub TheEditedLayoutIsKeptAfterARestart()
        Dim f As New Main
        f.Show()
        Edit(f)
        Assert.False(f.CustPanel2.Visible)
        CloseMain(f)
        ' Reload rereads the stored settings, so the new form sees only what closing saved.
        Global.oziTarget.My.MySettings.Default.Reload()
        f = New Main
        f.Show()
        Try
            Assert.Same(f.removedFLP, f.T_SPD.Parent)
            Assert.True(f.FLP.Controls.GetChildIndex(f.T_CPA) < f.FLP.Controls.GetChildIndex(f.T_ALT))
            Assert.Equal(15.0!, f.f9.Font.Size)
        Finally
            ' ToolStripMenuItem4 restores the default layout, as the reset test shows, so later
            ' tests start from it.
            f.ToolStripMenuItem4.PerformClick()
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Public Sub ResetBringsBackTheDefaultLayout()
        Dim f As New Main
        f.Show()
        Try
            Edit(f)
            f.ToolStripMenuItem4.PerformClick()
            Assert.Same(f.FLP, f.T_SPD.Parent)
            ' The default order puts T_ALT before T_CPA, undoing the edit's drop.
            Assert.True(f.FLP.Controls.GetChildIndex(f.T_ALT) < f.FLP.Controls.GetChildIndex(f.T_CPA))
            Assert.Equal(14.0!, f.f9.Font.Size)
            Assert.Equal(Color.Violet, f.f9.BackColor)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Public Sub AStandardSizeAppliesToEveryField()
        Dim f As New Main
        f.Show()
        Try
            ' Index 2 is expected to be "Large", 24 pt on each field checked.
            f.stdSizes.SelectedIndex = 2
            UI.Raise(f.stdSizes, "OnSelectionChangeCommitted", EventArgs.Empty)
            Assert.All({f.f1, f.f5, f.f9, f.f13}, Sub(l) Assert.Equal(24.0!, l.Font.Size))
            Assert.Equal("Large", Global.oziTarget.My.MySettings.Default.mainScale)
            CloseMain(f)
            f = New Main
            f.Show()
            Assert.Equal("Large", f.stdSizes.Text)
        Finally
            f.ToolStripMenuItem4.PerformClick()
            CloseMain(f)
        End Try
    End Sub
End Class
