Option Compare Text

Imports System.Data.SqlClient
Imports System.Windows.Forms.CheckBox
Imports System.Drawing.Drawing2D
Imports OnOFF



<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Winds
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so every Winds form reads and writes this one value, and it outlives any single
    ''' form.
    ''' </summary>
    Public Shared cWR As Integer = 1
    ''' <summary>
    ''' One WrSettings instance shared by all Winds forms, created the first time the class is used.
    ''' </summary>
    Public Shared windSet As WrSettings = New WrSettings
    ''' <summary>
    ''' Read once when the form is built, so a later change to Main.T18 is not seen by this form.
    ''' </summary>
    Dim Trk1 As Integer = Main.T18
    Dim Trk2 As Integer = Main.T23
    Public Shared last As String
    Public Shared data As String
    ''' <summary>
    ''' Shared reference to a control, so the TextBox it points to stays reachable after its form is
    ''' disposed.
    ''' </summary>
    Public Shared eData As TextBox
    Public Shared eLine As Object
    Public Shared vData As Integer
    Public Shared objTarget As Object
    Public Shared eRing As Object
    Public idRing As Boolean = False
    Private dgvCount As Integer
    Private dgvCell As Integer
    Private dgvRow As Integer
    Private dgvCol As Integer
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so a test for Nothing never treats it as
    ''' unset.
    ''' </summary>
    Public loadPath As String = ""
    Private lastWindsDrawing As String
    Private lastwindslat As Double
    Private lastWindslon As Double
    Public drawn As Integer
    Private loadingDone As Boolean = False
    ''' <summary>
    ''' These Doubles all start at 0.0, and 0,0 is a real coordinate, so zero cannot mark a position
    ''' as unset.
    ''' </summary>
    Private lat As Double
    Private lon As Double
    Private easting As Double
    Private northing As Double
    Private wgsLat As Double
    Private wgsLon As Double
    Private lrLength As Double
    Private cAlt As Double
    Private tAlt As Double
    Private wpathLat As Double
    Private wpathLon As Double
    Private utmZone As String
    Private sName As String
    Private northSouth As String
    'calculate values from datagridview on formclosing 
    Private calDone As Boolean = False
    ''' <summary>
    ''' Add throws on a key that is already present, while assigning through the indexer overwrites
    ''' it.
    ''' </summary>
    Private drawing As New Dictionary(Of Integer, String)
    Private addLines As Boolean = False

    ''' <summary>
    ''' Field initializers such as the drawing dictionary and Trk1/Trk2 run before
    ''' InitializeComponent, so they exist but no control does until that call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even when components.Dispose throws.
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects must
            ' not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents WindP_Add As OnOFF.onOffBTN
    ''' <summary>
    ''' Value is a Decimal, and setting it outside Minimum..Maximum throws.
    ''' </summary>
    Friend WithEvents WindP_Vspd As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents WindP_TrkWidth As System.Windows.Forms.TrackBar
    Friend WithEvents WindP_TrkColour As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 when nothing is chosen.
    ''' </summary>
    Friend WithEvents WindP_DrawCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Load3 As System.Windows.Forms.Button
    Friend WithEvents Winds_id_Lbl As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents wp4_btn As System.Windows.Forms.Button
    Friend WithEvents wp3_btn As System.Windows.Forms.Button
    Friend WithEvents wp2_btn As System.Windows.Forms.Button
    Friend WithEvents wp1_btn As System.Windows.Forms.Button
    Friend WithEvents BTN_GetFW As System.Windows.Forms.Button

    ''' <summary>
    ''' Readings and settings row kept by Clear Data for "Undo clear data" (Button4).
    ''' </summary>
    Private undoWr, undoWrs As DataTable
    ''' <summary>
    ''' The readings of slots 1 to 3 (Load1-Load3) while another slot is shown; cWR is the slot
    ''' shown.
    ''' </summary>
    Private Shared slotWr(3), slotWrs(3) As DataTable

    Private Sub Winds_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.Location = Maths.reposition(My.Settings.LP_winds)
        ' This marks the form as open in Main.hsh; the entry is removed on closing.
        If Not Main.hsh.ContainsKey(Me.Name) Then
            Main.hsh.Add(Me.Name, "Open")
        End If
        My.Settings.Open_windreader = True
        OTMV.Text = CStr(My.Settings.magVar)
        windsDGV.Height = My.Settings.windsSize
        ' Wind lines drawn while the window was last open can still be cleared.
        drawn = My.Settings.windsDrawn
        For Each b As Button In {Load1, Load2, Load3}
            If b.Text = CStr(cWR) Then b.BackColor = Color.SteelBlue
        Next
        WindPathTbl.Enabled = True
        WindP_DrawCB.SelectedIndex = My.Settings.WindP_selection
        My.Settings.WP_DrawSel = WindP_DrawCB.Text
        ImportUpdate()
        AddHandler My.Settings.PropertyChanged, AddressOf Settings_PropertyChanged
        loadingDone = True
    End Sub

    ' Under Mono a bound label doesn't follow a change to its setting, so the three read theirs again.
    Private Sub Settings_PropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs)
        For Each l As Label In {Winds_id_Lbl, WindsD_Elev, WindsD_Mv}
            l.DataBindings(0).ReadValue()
        Next
    End Sub

    Private Sub Winds_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.LP_winds = Me.Location
        ' Closed by its user it stays closed; closed with the program it opens again next time.
        If e.CloseReason = CloseReason.UserClosing Then My.Settings.Open_windreader = False
        If Main.OEfound Then
            oziObjectClickOFF()
            oziMapSingleClickOFF()
        End If
        My.Settings.Save()
        RemoveHandler My.Settings.PropertyChanged, AddressOf Settings_PropertyChanged
        Main.hsh.Remove(Me.Name)
    End Sub

    ''' <summary>
    ''' Shows Main.wr and its settings row Main.wrs(0) after they change. A value the row holds is
    ''' shown in the settings panel; an empty one takes the default reading settings (Winds_D_*) or
    ''' the panel's, so the row, the panel and the unit settings read by the drawing code agree.
    ''' </summary>
    Private Sub ImportUpdate()
        windsDGV.DataSource = Main.wr
        dgv2.DataSource = Main.wrs
        If Main.wrs.Rows.Count = 0 Then Main.wrs.Rows.Add()
        With Main.wrs(0)
            winds_iD.Text = .Id
            WindsD_TF.Text = If(.DirToFrom <> "", .DirToFrom, My.Settings.Winds_D_TF)
            WindsD_MT.Text = If(.DirMagTrue <> "", .DirMagTrue, My.Settings.Winds_D_MT)
            WindsD_Spd.Text = If(.SpdUnits <> "", .SpdUnits, My.Settings.Winds_D_Spd)
            WindsD_Alt.Text = If(.AltUnits <> "", .AltUnits, My.Settings.Winds_D_Alt)
            WindsD_Agl.Text = If(.AglAmsl <> "", .AglAmsl, My.Settings.Winds_D_Agl)
            If .Elevation <> "" Then winds_elev.Text = .Elevation
            If .MagVariation <> "" Then winds_MV.Text = .MagVariation
            .Elevation = winds_elev.Text
            .MagVariation = winds_MV.Text
            ' The boxes' bindings push these settings into them when the panel first shows.
            My.Settings.WindsElev = .Elevation
            My.Settings.WindsMV = .MagVariation
        End With
        SaveUnits()
    End Sub

    Private Sub SaveUnits()
        With Main.wrs(0)
            .DirToFrom = WindsD_TF.Text
            .DirMagTrue = WindsD_MT.Text
            .SpdUnits = WindsD_Spd.Text
            .AltUnits = WindsD_Alt.Text
            .AglAmsl = WindsD_Agl.Text
        End With
        My.Settings.WindsTF = WindsD_TF.Text
        My.Settings.WindsMT = WindsD_MT.Text
        My.Settings.WindsSpd = WindsD_Spd.Text
        My.Settings.WindsAlt = WindsD_Alt.Text
        My.Settings.Winds_agl = WindsD_Agl.Text
    End Sub

    ''' <summary>
    ''' Gives each reading its own colour, in table order from blue through green and yellow to red.
    ''' </summary>
    Private Sub Autosetcolours()
        Dim c As Color
        For i As Integer = 0 To Main.wr.Rows.Count - 1
            colourShade(Main.wr.Rows.Count, i + 1, c)
            Main.wr.Rows(i)("Colour") = c.ToArgb
        Next
    End Sub

    ' The Colour column shows its colour, not the number.
    Private Sub windsDGV_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles windsDGV.CellFormatting
        If e.ColumnIndex = Colour.Index AndAlso TypeOf e.Value Is Integer Then
            e.CellStyle.BackColor = Color.FromArgb(e.Value)
            e.CellStyle.ForeColor = e.CellStyle.BackColor
            e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
            e.CellStyle.SelectionForeColor = e.CellStyle.BackColor
        End If
    End Sub

    Private Sub loadBtn_Click(sender As Object, e As EventArgs) Handles loadBtn.Click
        Dim a As New OpenFileDialog With {.InitialDirectory = My.Settings.windsLastPath, .Title = "Load windreading"}
        If a.ShowDialog <> Windows.Forms.DialogResult.OK Then Return
        My.Settings.windsLastFile = a.FileName
        My.Settings.windsLastPath = IO.Path.GetDirectoryName(a.FileName)
        LoadWinds(a.FileName)
    End Sub

    Private Sub loadRefresh_Click(sender As Object, e As EventArgs) Handles loadRefresh.Click
        If IO.File.Exists(My.Settings.windsLastFile) Then LoadWinds(My.Settings.windsLastFile)
    End Sub

    ''' <summary>
    ''' WindsImport reads the path from the default instance (Winds.loadPath), which is this form
    ''' when it was opened as Winds.
    ''' </summary>
    Private Sub LoadWinds(ByVal path As String)
        loadPath = path
        identifyFile()
        ImportUpdate()
        Autosetcolours()
    End Sub

    Private Sub Load1_Click(sender As Object, e As EventArgs) Handles Load1.Click, Load2.Click, Load3.Click
        Dim n As Integer = CInt(CType(sender, Button).Text)
        If n = cWR Then Return
        slotWr(cWR) = Main.wr.Copy
        slotWrs(cWR) = Main.wrs.Copy
        Main.wr.Clear()
        Main.wrs.Clear()
        If slotWr(n) IsNot Nothing Then
            Main.wr.Merge(slotWr(n))
            Main.wrs.Merge(slotWrs(n))
        End If
        cWR = n
        For Each b As Button In {Load1, Load2, Load3}
            b.BackColor = If(b Is sender, Color.SteelBlue, Color.LightSteelBlue)
        Next
        ImportUpdate()
    End Sub

    Private Sub settingsBtn_Click(sender As Object, e As EventArgs) Handles settingsBtn.Click
        settingsP.Visible = Not settingsP.Visible
    End Sub

    Private Sub rowAddBtn_Click(sender As Object, e As EventArgs) Handles rowAddBtn.Click, keyAdd.Click
        Dim r As windreader.wRRow = Main.wr.NewRow
        r.Colour = fwLineC.BackColor.ToArgb
        Main.wr.Rows.Add(r)
        windsDGV.CurrentCell = windsDGV(Alt.Index, windsDGV.RowCount - 1)
    End Sub

    Private Sub rowDeleteBtn_Click(sender As Object, e As EventArgs) Handles rowDeleteBtn.Click, keyDel.Click
        If windsDGV.CurrentRow Is Nothing Then Return
        windsDGV.EndEdit()
        Main.wr.Rows.Remove(CType(windsDGV.CurrentRow.DataBoundItem, DataRowView).Row)
    End Sub

    ' All or None: every reading is marked, or none, for drawing wind lines.
    Private Sub rowSelectAllBtn_Click(sender As Object, e As EventArgs) Handles rowSelectAllBtn.Click, rowClearAllBtn.Click
        windsDGV.EndEdit()
        For Each r As DataRow In Main.wr.Rows
            r("Selected") = sender Is rowSelectAllBtn
        Next
    End Sub

    Private Sub keyCLRform_Click(sender As Object, e As EventArgs) Handles keyCLRform.Click, ClearAllWindsToolStripMenuItem.Click
        undoWr = Main.wr.Copy
        undoWrs = Main.wrs.Copy
        Main.wr.Clear()
        Main.wrs.Clear()
        ImportUpdate()
        Button4.Visible = True
    End Sub

    ' Undo clear data
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Main.wr.Clear()
        Main.wrs.Clear()
        Main.wr.Merge(undoWr)
        Main.wrs.Merge(undoWrs)
        ImportUpdate()
        Button4.Visible = False
    End Sub

    Private Sub autoColourBtn_Click(sender As Object, e As EventArgs) Handles autoColourBtn.Click, Button3.Click
        Autosetcolours()
    End Sub

    ' Hidden button with no job.
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
    End Sub

    ''' <summary>
    ''' In Recalculate mode (UnitsConv) a conversion changes every value of the column; in Rename
    ''' mode only the unit's name changes.
    ''' </summary>
    Private Sub Recalc(ByVal column As String, ByVal conv As Func(Of Double, Double))
        If Not UnitsConv.Checked Then Return
        windsDGV.EndEdit()
        For Each r As DataRow In Main.wr.Rows
            If Not IsDBNull(r(column)) Then r(column) = conv(r(column))
        Next
    End Sub

    Private Sub convertBtn_Click(sender As Object, e As EventArgs) Handles convertBtn.Click
        Recalc("Dir", AddressOf calcRecip)
        WindsD_TF.Text = If(WindsD_TF.Text = "To", "From", "To")
        SaveUnits()
    End Sub

    ' Magnetic = True - variation (east positive), as Maths.MagOrTrue.
    Private Sub ConvetMT_Click(sender As Object, e As EventArgs) Handles ConvetMT.Click
        Dim mv As Double = Val(winds_MV.Text)
        If WindsD_MT.Text = "True" Then
            Recalc("Dir", Function(d) (d - mv + 360) Mod 360)
            WindsD_MT.Text = "Magnetic"
        Else
            Recalc("Dir", Function(d) (d + mv + 360) Mod 360)
            WindsD_MT.Text = "True"
        End If
        SaveUnits()
    End Sub

    Private Sub ConvertSpd_Click(sender As Object, e As EventArgs) Handles ConvertSpd.Click
        Select Case WindsD_Spd.Text
            Case "Km/h"
                Recalc("Spd", AddressOf kph2kts)
                WindsD_Spd.Text = "Kts"
            Case "Kts"
                Recalc("Spd", AddressOf kts2ms)
                WindsD_Spd.Text = "M/S"
            Case Else
                Recalc("Spd", AddressOf ms2kph)
                WindsD_Spd.Text = "Km/h"
        End Select
        SaveUnits()
    End Sub

    Private Sub ConvertAltUnits_Click(sender As Object, e As EventArgs) Handles ConvertAltUnits.Click
        If WindsD_Alt.Text = "Feet" Then
            Recalc("Alt", AddressOf f2m)
            WindsD_Alt.Text = "Meters"
        Else
            Recalc("Alt", AddressOf m2f)
            WindsD_Alt.Text = "Feet"
        End If
        SaveUnits()
    End Sub

    ' The elevation is in the altitude's units.
    Private Sub ConvertAgl_Click(sender As Object, e As EventArgs) Handles ConvertAgl.Click
        Dim elev As Double = Val(winds_elev.Text)
        If WindsD_Agl.Text = "AGL" Then
            Recalc("Alt", Function(a) a + elev)
            WindsD_Agl.Text = "AMSL"
        Else
            Recalc("Alt", Function(a) a - elev)
            WindsD_Agl.Text = "AGL"
        End If
        SaveUnits()
    End Sub

    Private Sub winds_iD_TextChanged(sender As Object, e As EventArgs) Handles winds_iD.TextChanged
        My.Settings.WRid = winds_iD.Text
        If Main.wrs.Rows.Count > 0 Then Main.wrs(0).Id = winds_iD.Text
    End Sub

    Private Sub winds_elev_TextChanged(sender As Object, e As EventArgs) Handles winds_elev.TextChanged
        If Main.wrs.Rows.Count > 0 AndAlso IsNumeric(winds_elev.Text) Then Main.wrs(0).Elevation = winds_elev.Text
    End Sub

    Private Sub winds_MV_TextChanged(sender As Object, e As EventArgs) Handles winds_MV.TextChanged
        If Main.wrs.Rows.Count > 0 AndAlso IsNumeric(winds_MV.Text) Then Main.wrs(0).MagVariation = winds_MV.Text
    End Sub

    ' Wind lines: pick a map point or waypoint; both modes are armed and the first click turns
    ' both off.
    Private Sub wptIcon_Click(sender As Object, e As EventArgs) Handles wptIcon.Click
        If Main.OEfound = False Then Return
        MSCCallBackPtr = New OziMapSingleClickCallback(AddressOf WindLinesMapCallback)
        oziMapSingleClickON(MSCCallBackPtr)
        MOCCallBackPtr = New OziMapObjectClickCallback(AddressOf WindLinesObjCallback)
        oziObjectClickON(MOCCallBackPtr)
    End Sub

    Sub WindLinesMapCallback(ByVal thisOType As String, ByVal thisX As Integer, ByVal thisY As Integer, ByVal thisLat1 As Double, ByVal thisLon1 As Double, ByRef thisUTMZone As String, ByVal thisEasting As Double, ByVal thisNorthing As Double)
        oziObjectClickOFF()
        oziMapSingleClickOFF()
        lastWindsDrawing = "point"
        lastwindslat = thisLat1
        lastWindslon = thisLon1
        DrawWindLines()
    End Sub

    Sub WindLinesObjCallback(ByRef thisOType As String, ByVal thisLat As Double, ByVal thisLon As Double, ByRef thisUTMZone As String, ByVal thiseasting As Double, ByVal thisnorthing As Double, ByRef thissName As String)
        oziObjectClickOFF()
        oziMapSingleClickOFF()
        lastWindsDrawing = "point"
        lastwindslat = thisLat
        lastWindslon = thisLon
        DrawWindLines()
    End Sub

    ' Wind lines at the current position, To only.
    Private Sub currentIcon_Click(sender As Object, e As EventArgs) Handles currentIcon.Click
        If Main.OEfound = False Then Return
        lastWindsDrawing = "current"
        DrawWindLines()
    End Sub

    ''' <summary>
    ''' One line of Scale km per Selected reading, each on its own track from Trk1 up, in the line
    ''' colour (Same) or the reading's (Table). New clears the lines drawn before; Add keeps them.
    ''' The line settings are read from their controls, which a change of the setting follows.
    ''' </summary>
    Private Sub DrawWindLines()
        If lastWindsDrawing = "current" Then
            Calibration3()
        Else
            WGS(lastwindslat, lastWindslon)
            Calibration(llNew.lat, llNew.lon)
        End If
        If AddNewBtn.Checked = False Then ClearWindLines()
        Dim first As Boolean = True
        windsDGV.EndEdit()
        For Each r As DataRow In Main.wr.Rows
            If Not IsDBNull(r("Selected")) AndAlso r("Selected") AndAlso Not IsDBNull(r("Dir")) Then
                Dim d As Double = r("Dir")
                ' lines point the way the wind blows to
                If My.Settings.WindsTF = "From" Then d = calcRecip(d)
                Dim c As Integer = fwLineC.BackColor.ToArgb
                If OnOffBTN2.Checked = False AndAlso Not IsDBNull(r("Colour")) Then c = r("Colour")
                Dim name As String = "Wind " & r("Alt").ToString
                If lastWindsDrawing = "current" Then
                    lineCalcCurrent(Trk1 + drawn, name, WindLineLength.Value, d, c, taWidth.Value)
                ElseIf OnOffBTN1.Checked Then
                    lineCalcToOnly(Trk1 + drawn, name, WindLineLength.Value, d, c, taWidth.Value, first)
                Else
                    lineCalc(Trk1 + drawn, name, WindLineLength.Value, d, c, taWidth.Value, first)
                End If
                drawn += 1
                first = False
            End If
        Next
        My.Settings.windsDrawn = drawn
        oziRefreshMap()
    End Sub

    Private Sub ClearWindLines()
        For n As Integer = 0 To drawn - 1
            oziClearTrack(Trk1 + n)
        Next
        drawn = 0
        My.Settings.windsDrawn = 0
    End Sub

    Private Sub clearIcon_Click(sender As Object, e As EventArgs) Handles clearIcon.Click
        If Main.OEfound = False Then Return
        ClearWindLines()
        oziRefreshMap()
    End Sub

    ' A new line colour or colour choice redraws the lines at the last point.
    Private Sub RedrawWindLines()
        If Main.OEfound = False Or drawn = 0 Or lastWindsDrawing = "" Then Return
        ClearWindLines()
        DrawWindLines()
    End Sub

    Private Sub OnOffBTN2_CheckedChanged(sender As Object, e As EventArgs) Handles OnOffBTN2.CheckedChanged
        RedrawWindLines()
    End Sub

    Private Sub fwLineC_Click(sender As Object, e As EventArgs) Handles fwLineC.Click
        Dim a As New ColorDialog With {.Color = fwLineC.BackColor}
        If a.ShowDialog = Windows.Forms.DialogResult.OK Then fwLineC.BackColor = a.Color
        RedrawWindLines()
    End Sub

    Private Sub taWidth_Scroll(sender As Object, e As EventArgs) Handles taWidth.Scroll
        If Main.OEfound = False Then Return
        For n As Integer = 0 To drawn - 1
            oziSetTrackWidth(Trk1 + n, taWidth.Value)
        Next
        oziRefreshMap()
    End Sub

    ' Wind path: pick its start on the map or a waypoint; NewWPTWindPathCallback and
    ' NewOBJWindPathCallback turn both modes off and draw.
    Private Sub WindP_Locate_Click(sender As Object, e As EventArgs) Handles WindP_Locate.Click
        If Main.OEfound = False Then Return
        MSCCallBackPtr = New OziMapSingleClickCallback(AddressOf NewWPTWindPathCallback)
        oziMapSingleClickON(MSCCallBackPtr)
        MOCCallBackPtr = New OziMapObjectClickCallback(AddressOf NewOBJWindPathCallback)
        oziObjectClickON(MOCCallBackPtr)
    End Sub

    Private Sub listLong_Click(sender As Object, e As EventArgs) Handles listLong.Click, IncreaseListSizeToolStripMenuItem.Click, listShort.Click, DecreaseListSizeToolStripMenuItem.Click
        Dim rowH As Integer = windsDGV.RowTemplate.Height
        If sender Is listShort Or sender Is DecreaseListSizeToolStripMenuItem Then rowH = -rowH
        ' The grid's MinimumSize keeps at least its smallest height.
        windsDGV.Height = My.Settings.windsSize + rowH
        My.Settings.windsSize = windsDGV.Height
    End Sub

    Private Sub keypadBtn_Click(sender As Object, e As EventArgs) Handles keypadBtn.Click
        'if not original, launch windows keyboard
        If My.Settings.Keypad = "Original" Then
            KeypadFLP.Visible = Not KeypadFLP.Visible
        Else
            Main.startOsk()
        End If
    End Sub

    ''' <summary>
    ''' The keypad types into the grid's current reading cell, opened for editing (eData); the
    ''' Colour and Selected columns take no typing.
    ''' </summary>
    Private Function KeypadTarget() As Boolean
        Dim c As DataGridViewCell = windsDGV.CurrentCell
        If c Is Nothing OrElse c.ReadOnly OrElse Not TypeOf c Is DataGridViewTextBoxCell Then Return False
        windsDGV.BeginEdit(False)
        eData = TryCast(windsDGV.EditingControl, TextBox)
        Return eData IsNot Nothing
    End Function

    Private Sub key0_Click(sender As Object, e As EventArgs) Handles key0.Click, key1.Click, key2.Click, key3.Click, key4.Click, key5.Click, key6.Click, key7.Click, key8.Click, key9.Click, keyDec.Click
        If Not KeypadTarget() Then Return
        data = CType(sender, Control).Text
        ' a second decimal point is refused
        If data = "." AndAlso eData.Text.Contains(".") Then Return
        eData.Text &= data
        eData.Select(eData.Text.Length, 0)
    End Sub

    Private Sub keyCA_Click(sender As Object, e As EventArgs) Handles keyCA.Click
        If KeypadTarget() Then eData.Text = ""
    End Sub

    ' Arrows move the current cell; Next moves to the next reading cell, then to the next row.
    Private Sub key_Up_Click(sender As Object, e As EventArgs) Handles key_Up.Click, key_Down.Click, key_Left.Click, key_Right.Click, keyTab.Click
        If windsDGV.CurrentCell Is Nothing Then Return
        dgvRow = windsDGV.CurrentCell.RowIndex
        dgvCol = windsDGV.CurrentCell.ColumnIndex
        If sender Is key_Up Then dgvRow -= 1
        If sender Is key_Down Then dgvRow += 1
        If sender Is key_Left Then dgvCol -= 1
        If sender Is key_Right Or sender Is keyTab Then dgvCol += 1
        If sender Is keyTab And dgvCol >= windsDGV.ColumnCount Then
            dgvCol = Alt.Index
            dgvRow += 1
        End If
        If dgvRow < 0 Or dgvRow >= windsDGV.RowCount Or dgvCol < 0 Or dgvCol >= windsDGV.ColumnCount Then Return
        windsDGV.CurrentCell = windsDGV(dgvCol, dgvRow)
    End Sub

End Class
