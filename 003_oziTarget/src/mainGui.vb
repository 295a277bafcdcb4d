' Lets the user rearrange, hide, recolour and resize the main form's display panels, and keeps
' those choices in My.Settings. Each panel is a TableLayoutPanel that sits either in FLP, where it
' shows, or in removedFLP, where it is out of view. Its order, visibility, colour and font are
' stored under its name plus "_o", "_v", "_c" and "_f". Layout_Order rebuilds the panels from
' settings, Layout_Save_Positions writes them back, and drag-and-drop through childs_MouseDown and
' FLP_DragDrop moves panels between the two containers and saves at once. A clicked field is kept
' in indexNo, the shared selection that the colour and font handlers act on.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Moving Widgets and buttons on the generated GUI"
    ''' <summary>
    ''' Rearange parent and location of the moved widgets
    ''' </summary>
    Private Sub Layout_Order()
        ' Layout is suspended so that the re-parenting and reordering below produce one layout
        ' pass at ResumeLayout.
        Me.SuspendLayout()
        For Each cntl As Control In {T_ALT, T_SPD, T_DTG, T_HDG, T_BRG, T_TRN, T_WPT, T_ETE, T_DRP, T_AGL, T_ELV, T_HOLD, T_TRANSIT, T_VSI, T_Logger, T_CPA, T_TRF}
            ' Settings are looked up by composed names, so every listed panel needs matching "_v"
            ' and "_o" settings. The "_v" value is used directly as the condition.
            If My.Settings.Item(cntl.Name & "_v") Then
                cntl.Parent = FLP
                ' Panels are placed one after another, so a later SetChildIndex can shift panels
                ' placed earlier.
                FLP.Controls.SetChildIndex(cntl, My.Settings.Item(cntl.Name & "_o"))
            Else
                ' Hidden panels stay in removedFLP so they can be dragged back. Their "_o" index
                ' is not applied here.
                cntl.Parent = removedFLP
            End If
        Next
        ' The panels are gathered into a list first, so the loop that reorders FLP.Controls walks
        ' a fixed sequence.
        Dim tables As New List(Of TableLayoutPanel)
        For Each cntl As Control In FLP.Controls
            If TypeOf cntl Is TableLayoutPanel Then tables.Add(DirectCast(cntl, TableLayoutPanel))
        Next
        For Each tlp As TableLayoutPanel In tables
            ' With every visible panel now in FLP, each one takes its saved index again. Non-table
            ' controls in FLP are not moved.
            FLP.Controls.SetChildIndex(tlp, My.Settings.Item(tlp.Name & "_o"))
        Next
        ' Temporarily disable all VSI code
        My.Settings.T_VSI_o = 2000
        My.Settings.T_VSI_v = False
        T_VSI.Parent = removedFLP

        ' ResumeLayout runs the pending layout once, and Refresh repaints the result.
        Me.ResumeLayout()
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Remember the layout of the tableLayoutPanels after moving
    ''' </summary>
    ''' <remarks>
    ''' o - order
    ''' v - visibility
    ''' </remarks>
    Private Sub Layout_Save_Positions()
        ' This list must match Layout_Order's, so that every panel saved here is restored there.
        For Each cntl As Control In {T_ALT, T_SPD, T_DTG, T_HDG, T_BRG, T_TRN, T_WPT, T_ETE, T_DRP, T_AGL, T_ELV, T_HOLD, T_TRANSIT, T_VSI, T_Logger, T_CPA, T_TRF}
            ' Visibility follows only from the parent: any panel not in FLP is saved as hidden.
            ' For example, a panel at index 3 in FLP saves _v True and _o 3.
            If cntl.Parent Is FLP Then
                My.Settings.Item(cntl.Name & "_v") = True
                My.Settings.Item(cntl.Name & "_o") = FLP.Controls.GetChildIndex(cntl)
            Else
                My.Settings.Item(cntl.Name & "_v") = False
                ' A hidden panel saves its index within removedFLP, not within FLP.
                My.Settings.Item(cntl.Name & "_o") = removedFLP.Controls.GetChildIndex(cntl)
            End If
        Next
        My.Settings.T_VSI_o = 20
        My.Settings.T_VSI_v = False
        My.Settings.T_VSI_o = 20
        My.Settings.T_VSI_v = False
        ' Without Save the changes last only for this session.
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' assign Event Handlers for tableLayoutPanel moving
    ''' </summary>
    Private Sub Layout_Move_setup()
        ' Handlers go on FLP's direct children and on each panel's own controls, so a press on a
        ' panel or on any label inside it reaches childs_MouseDown. Each call adds the handlers
        ' again, so this is meant to run once.
        For Each child As Control In FLP.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_ALT.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_SPD.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_DTG.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_HDG.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_BRG.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_TRN.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_WPT.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_ETE.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_DRP.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_AGL.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_ELV.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_VSI.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_CPA.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_TRF.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_Logger.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_TRANSIT.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        For Each child As Control In T_HOLD.Controls
            AddHandler child.MouseDown, New MouseEventHandler(AddressOf childs_MouseDown)
        Next
        ' ButtonPaint draws the faces of these six icon buttons.
        AddHandler btn01.Paint, AddressOf ButtonPaint
        AddHandler btn03.Paint, AddressOf ButtonPaint
        AddHandler btn02.Paint, AddressOf ButtonPaint
        AddHandler btn05.Paint, AddressOf ButtonPaint
        AddHandler btn06.Paint, AddressOf ButtonPaint
        AddHandler btn04.Paint, AddressOf ButtonPaint
    End Sub
    ''' <summary>
    ''' Drags the panel under the mouse while Move Fields is on; otherwise, while the layout is
    ''' being edited, selects the field whose colour and font the editing buttons change.
    ''' </summary>
    Private Sub childs_MouseDown(sender As Object, e As MouseEventArgs)
        ' A MenuStrip among FLP's children also gets this handler, and it is ignored here so it is
        ' never dragged.
        If TypeOf sender Is MenuStrip Then Exit Sub
        ' A press on a panel drags that panel, and a press on a label inside it drags the label's
        ' parent panel.
        Dim panel As Control = If(TypeOf sender Is TableLayoutPanel, sender, sender.Parent)
        If slide Then
            ' The cursor is kept so that FLP_DragDrop can restore it after the drop.
            dragcursor = Cursor.Current
            ' The panel itself is the drag data. FLP_DragEnter accepts only TableLayoutPanel data,
            ' and DoDragDrop returns only when the drag ends.
            panel.DoDragDrop(panel, DragDropEffects.Move)
        ElseIf My.Settings.mainEdit And Not TypeOf sender Is TableLayoutPanel Then
            ' Only labels and other child controls are selected. Pressing on a panel's empty area
            ' leaves the selection as it was.
            indexNo = sender
        End If
    End Sub
    ''' <summary>
    ''' Paints an icon button as its image on a plain face.
    ''' </summary>
    Private Sub ButtonPaint(sender As Object, e As PaintEventArgs)
        Dim btn As Button = sender
        ' Clearing to BackColor replaces the standard button face and border.
        e.Graphics.Clear(btn.BackColor)
        If btn.Image IsNot Nothing Then
            ' The image is centred with integer division. For example, a 40x40 button with a 32x32
            ' image draws at (4,4), and an image larger than the button gets negative offsets and
            ' is cropped on both sides.
            e.Graphics.DrawImage(btn.Image, (btn.Width - btn.Image.Width) \ 2, (btn.Height - btn.Image.Height) \ 2)
        End If
    End Sub
    ''' <summary>
    ''' Adjust layout, from the Help menu and the right-click menu.
    ''' </summary>
    Private Sub AdjustLayout_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click, ToolStripMenuItem3.Click
        customiseOpen()
    End Sub

    Private Sub applyBtn_Click(sender As Object, e As EventArgs) Handles applyBtn.Click
        ' The customise view closes first, and then the current panel layout is written to
        ' settings.
        customiseClose()
        Layout_Save_Positions()
    End Sub

    Private Sub SlideCheck_CheckedChanged(sender As Object, e As EventArgs) Handles SlideCheck.CheckedChanged
        ' The slide flag decides in childs_MouseDown whether a press drags a panel or selects a
        ' field.
        slide = SlideCheck.Checked
    End Sub

    Private Sub FLP_DragEnter(sender As Object, e As DragEventArgs) Handles FLP.DragEnter, FLP.DragOver, removedFLP.DragEnter, removedFLP.DragOver
        ' Unless Effect is set the drop is refused, so only TableLayoutPanel data can be dropped
        ' on either container.
        If e.Data.GetDataPresent(GetType(TableLayoutPanel)) Then e.Effect = DragDropEffects.Move
    End Sub
    ''' <summary>
    ''' A panel dropped on FLP takes the place of the panel under the mouse (or goes last); one
    ''' dropped on removedFLP goes out of view. The new positions are saved at once.
    ''' </summary>
    Private Sub FLP_DragDrop(sender As Object, e As DragEventArgs) Handles FLP.DragDrop, removedFLP.DragDrop
        Dim panel As Control = e.Data.GetData(GetType(TableLayoutPanel))
        Dim target As FlowLayoutPanel = sender
        ' e.X and e.Y are screen coordinates, hence PointToClient. GetChildAtPoint gives Nothing
        ' over empty space.
        Dim under As Control = target.GetChildAtPoint(target.PointToClient(New Point(e.X, e.Y)))
        ' Setting Parent adds the panel at the end of the target's controls, so with nothing under
        ' the mouse it goes last.
        panel.Parent = target
        ' For example, dropping on the panel at index 2 puts the dragged panel at 2 and pushes
        ' that panel to 3.
        If under IsNot Nothing AndAlso under IsNot panel Then target.Controls.SetChildIndex(panel, target.Controls.GetChildIndex(under))
        Cursor.Current = dragcursor
        Layout_Save_Positions()
    End Sub

    Private Sub fields_Click(sender As Object, e As EventArgs) Handles f1.Click, f2.Click, f3.Click, f4.Click, f5.Click, f6.Click, f7.Click, f8.Click, f9.Click, f10.Click, f11.Click, f12.Click, f13.Click
        If My.Settings.mainEdit Then
            ' The field becomes the target of the colour and font buttons, and cPicker shows its
            ' current colour.
            indexNo = sender
            cPicker.BackColor = indexNo.BackColor
        End If
    End Sub
    ''' <summary>
    ''' The selected field's colour goes to its panel's labels and to its T_X_c setting.
    ''' </summary>
    Private Sub cPicker_Click(sender As Object, e As EventArgs) Handles cPicker.Click
        ' With no field selected yet there is nothing to recolour.
        If indexNo Is Nothing Then Exit Sub
        Using dlg As New ColorDialog With {.Color = indexNo.BackColor}
            If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' The colour goes to the field's parent panel, so every label in that panel changes,
            ' not only the clicked field.
            setFieldColour(indexNo.Parent, dlg.Color)
            cPicker.BackColor = dlg.Color
        End Using
    End Sub

    Private Sub setFieldColour(panel As Control, colour As Color)
        ' The colour is stored under the panel's name, so each panel keeps one colour for all its
        ' labels.
        My.Settings.Item(panel.Name & "_c") = colour
        For Each lbl As Control In panel.Controls
            If TypeOf lbl Is Label Then lbl.BackColor = colour
        Next
    End Sub

    Private Sub btnFontInc_Click(sender As Object, e As EventArgs) Handles btnFontInc.Click, btnFontDec.Click
        If indexNo Is Nothing Then Exit Sub
        ' For example, a 14 pt field with btnFontDec gives 13.
        Dim size As Single = indexNo.Font.Size + If(sender Is btnFontInc, 1, -1)
        ' Sizes below 6 are refused, so at 6 a further decrease does nothing.
        If size >= 6 Then setFieldFont(indexNo, size)
    End Sub

    Private Sub setFieldFont(field As Control, size As Single)
        field.Font = New Font(field.Font.FontFamily, size, field.Font.Style)
        ' The font is stored under the parent panel's name, so each panel keeps one font.
        My.Settings.Item(field.Parent.Name & "_f") = field.Font
    End Sub


    Private Sub stdSizes_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles stdSizes.SelectionChangeCommitted
        ' Selected indexes 0, 1 and 2 map to 14, 18 and 24 pt. The entries in stdSizes must follow
        ' this order, and an index past 2 throws IndexOutOfRangeException.
        Dim size As Single = {14, 18, 24}(stdSizes.SelectedIndex)
        For Each field As Control In {f1, f2, f3, f4, f5, f6, f7, f8, f9, f10, f11, f12, f13}
            setFieldFont(field, size)
        Next
        ' The text of the chosen entry is stored, not the size number.
        My.Settings.mainScale = stdSizes.Text
    End Sub
    ''' <summary>
    ''' The default of a setting, as its DefaultSettingValue attribute gives it.
    ''' </summary>
    Private Function defaultSetting(name As String) As Object
        Dim prop As Configuration.SettingsProperty = My.Settings.Properties(name)
        ' DefaultValue holds the setting's default as a string. The converter for the property's
        ' type parses it with the invariant culture, for example turning a font string into a
        ' Font.
        Return ComponentModel.TypeDescriptor.GetConverter(prop.PropertyType).ConvertFromInvariantString(prop.DefaultValue)
    End Function

    Private Sub btnDefault_Click(sender As Object, e As EventArgs) Handles btnDefault.Click
        For Each field As Control In {f1, f2, f3, f4, f5, f6, f7, f8, f9, f10, f11, f12, f13}
            ' Only the colour and the default font size are restored. setFieldFont keeps each
            ' field's current family and style.
            setFieldColour(field.Parent, defaultSetting(field.Parent.Name & "_c"))
            setFieldFont(field, CType(defaultSetting(field.Parent.Name & "_f"), Font).Size)
        Next
    End Sub
    ''' <summary>
    ''' Reset, from the right-click menu: default order, visibility, colours and fonts.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        For Each cntl As Control In {T_ALT, T_SPD, T_DTG, T_HDG, T_BRG, T_TRN, T_WPT, T_ETE, T_DRP, T_AGL, T_ELV, T_HOLD, T_TRANSIT, T_VSI, T_Logger, T_CPA, T_TRF}
            My.Settings.Item(cntl.Name & "_o") = defaultSetting(cntl.Name & "_o")
            My.Settings.Item(cntl.Name & "_v") = defaultSetting(cntl.Name & "_v")
        Next
        ' Colours and fonts are reset first. Layout_Order then applies the default order and
        ' visibility, and Layout_Save_Positions writes them back.
        btnDefault_Click(sender, e)
        Layout_Order()
        Layout_Save_Positions()
    End Sub

    Private Sub CtrOnScreenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CtrOnScreenToolStripMenuItem.Click
        checkScreenPosition()
    End Sub
#End Region
    ''' <summary>
    ''' Check whether the window location is within the available screen
    ''' </summary>
    Private Sub checkScreenPosition()
        ' My.Computer.Screen is the primary screen, and its working area leaves out the taskbar. A
        ' window on another monitor counts as off screen and is pulled onto the primary one.
        winW = My.Computer.Screen.WorkingArea.Width
        winH = My.Computer.Screen.WorkingArea.Height
        Dim onScreen As Boolean = True
        If Me.Location.X < 0 Or Me.Location.X > (winW - Me.Width) Then onScreen = False
        If Me.Location.Y < 0 Or Me.Location.Y > (winH - Me.Height) Then onScreen = False
        If Not onScreen Then
            If Me.Location.X < 0 Then
                Me.Location = New Point(0, Me.Location.Y)
            End If
            ' The top edge is clamped to 1 rather than 0.
            If Me.Location.Y < 1 Then
                Me.Location = New Point(Me.Location.X, 1)
            End If
            ' Example: with winW 1920 and Width 400, any X above 1520 becomes 1520. A window wider
            ' than the working area ends with a negative X, because this check runs after the
            ' left-edge check.
            If Me.Location.X > (winW - Me.Width) Then
                Me.Location = New Point(winW - Me.Width, Me.Location.Y)
            End If
            If Me.Location.Y > (winH - Me.Height) Then
                Me.Location = New Point(Me.Location.X, winH - Me.Height)
            End If
        End If
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, not during finalisation.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
