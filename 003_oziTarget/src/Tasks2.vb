' Keeps the waypoint lists of eight selectable tasks in one shared table, saved to tasks.xml, and
' draws rings or arcs of up to four radii around each waypoint of the chosen task as a track on
' the map through OziDotNet. Buttons TB1 to TB8 pick the task. Ring radii, colour, width, marker
' and follow settings are stored per task in My.Settings under keys prefixed t1 to t8, so the old
' task's settings are saved before taskNumber changes and the new ones are loaded after. Waypoints
' are added by clicking a map object; DrawRings and makeArcs build a plot with Maths, write it to
' a temporary .plt file and load it as the task's track. With follow on, a timer reads the map's
' waypoints back from a saved file, copies any moved positions into the table and redraws the
' rings. The form-level lat, lon, east and north fields are scratch values shared by callbacks and
' drawing routines, and each of them overwrites these fields.
Option Compare Text
Imports System.IO
Imports System.Threading
Imports System.Globalization
Imports System.Runtime.InteropServices
Public Class Tasks2

    ''' <summary>
    ''' last holds the text the keypad appends to and is kept in step with the active ring box; data
    ''' is the text just built by a keypad press.
    ''' </summary>
    Public Shared last, data As String, vData As Integer
    Public Shared eastingTrim, northingTrim As Integer, objTarget As Object
    ''' <summary>
    ''' eRing is the ring text box the keypad writes into. It is set on click, enter, leave and text
    ''' change, and the keypad handlers fall back to TR1 when it is not a TextBox.
    ''' </summary>
    Private eRing As Object

    ''' <summary>
    ''' Shared across form instances, so reopening the form keeps the rows in memory and Load reads
    ''' tasks.xml only when the table is empty. TaskNo is stored as text.
    ''' </summary>
    Public Shared tasks As New fWinds.RingsDataTable
    Public Shared taNo As Integer
    Private ReadOnly fBold As New Font("Arial", 10, FontStyle.Bold)
    Private ReadOnly fNormal As New Font("Arial", 8, FontStyle.Regular)
    Private a As Integer, zone, WPname As String, lat, lon, east, north, ptLat, ptLon, angle As Double
    ''' <summary>
    ''' taskNumber picks both the rows shown and the My.Settings key prefix; trackNumber is the map
    ''' track that this task's drawings are loaded into.
    ''' </summary>
    Public Shared taskNumber, trackNumber As Short
    Private filteredTable As New DataTable
    ''' <summary>
    ''' Waypoints read back from the map's saved waypoint file; UpdateMovedWpts looks them up by
    ''' name when checking for moved task waypoints.
    ''' </summary>
    Private wptList As New fWinds.wptDataTable
    Public Shared trackNo As Short
    Private e1, n1, e2, n2 As Double
    Private followStep As Integer = 0

    Private Sub Tasks2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fixes the number format, so that CDbl and ToString in this form read and write a point
        ' as the decimal separator whatever the system locale.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("En", True)
        Me.Icon = Main.Icon
        Me.TopMost = True
        Me.Location = New Point(Maths.reposition(My.Settings.LP_tasks))
        ' Main.hsh records this form as open; Tasks_Closing removes the entry again.
        If Not Main.hsh.ContainsKey(Me.Name) Then
            Main.hsh.Add(Me.Name, "Open")
        End If
        Maths.mapDetails()
        'If the program has been run before the data will have been saved in My.Settings to save space use the following
        'to load all the data into appropriate variables and controls.
        taNo = 1
        taskNo.Text = "t1"
        trackfileNo.Text = Main.T08.ToString
        taskNumber = 1
        trackNumber = Main.T08
        Me.Text = "Task 1"
        TB1.BackColor = Color.SteelBlue
        ' Loads task 1's ring settings before the table is read, so the boxes and the map track
        ' are set even when tasks.xml is absent.
        LoadTasks()
        'read in RingsDT, this is the list of task waypoints. Columns are taskno,wptname,lat,lon to define
        'radID code. In this table the wptname will have 4 entries for each taskno one for each ring
        If tasks.Count = 0 And File.Exists(Main.appData & "tasks.xml") Then tasks.ReadXml(Main.appData & "tasks.xml")
        'filter the full task/wpts database showing only those with taskno equal to the taskNumber variable
        filterTasks(taskNumber)
        radnote2.Text = "Radius in " & My.Settings.taskUnits
        'make sure the form is located within the screen as seen.
        Maths.CheckAndCenterForm(Me)
    End Sub

    Private Sub Tasks_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing
        My.Settings.Save()
        ' Stores the current task's ring settings under its own key prefix before the form closes.
        SaveTasks()
        Main.hsh.Remove(Me.Name)
    End Sub

    Private Sub taColour_Click(sender As Object, e As EventArgs) Handles taColour.Click
        Dim a As New ColorDialog With {.Color = taColour.BackColor}
        ' Preset entries for the dialog's custom colour slots.
        a.CustomColors = {255, &HFF0000, &H8000, &H808080, &HFFFF, &HFFFF00, &HFF00, &HFF00FF, &H4080FF, &H2CC1E7, &HC8852B, &HF7DABF, &HEB9E58, &HBFB0FB, &H896DF8, &H808000}
        If a.ShowDialog = Windows.Forms.DialogResult.OK Then taColour.BackColor = a.Color
        ' Runs even when the dialog is cancelled; in that case it just reapplies the unchanged
        ' colour.
        RefreshAll()  'make sure colours and widths are correct on map
    End Sub

    Private Sub taWidth_Scroll(sender As Object, e As EventArgs) Handles taWidth.Scroll
        RefreshAll()  'make sure colours and widths are correct on map
    End Sub

    Private Sub RowDeleteBTN_Click(sender As Object, e As EventArgs) Handles RowDeleteBTN.Click
        If taskDGV.SelectedRows.Count > 0 Then
            Dim aRow = taskDGV.SelectedRows(0)
            ' The grid's new-row placeholder has no DataRow behind it, so it is skipped.
            If Not aRow.IsNewRow Then CType(aRow.DataBoundItem, DataRowView).Row.Delete()
        End If
        ' AcceptChanges removes the deleted row from the table, so the XML that filterTasks writes
        ' no longer holds it. With nothing selected, the grid is simply rebuilt.
        tasks.AcceptChanges()
        filterTasks(taskNumber)
    End Sub

    Private Sub DeleteAllBTN_Click(sender As Object, e As EventArgs) Handles DeleteAllBTN.Click
        ' The bound is read once, and each delete of row 0 shifts the rest up. Only rows of the
        ' current task are deleted, because the grid shows the filtered view.
        For a As Integer = 1 To taskDGV.Rows.Count
            CType(taskDGV.Rows(0).DataBoundItem, DataRowView).Row.Delete()
        Next a
        ' Also wipes the task's drawn track, since no waypoints remain to carry rings.
        If Main.OEfound Then OziDotNet.oziClearTrack(trackNumber)
        tasks.AcceptChanges()
        filterTasks(taskNumber)
    End Sub

    Private Sub clrBTN_Click(sender As Object, e As EventArgs) Handles clrBTN.Click
        'clear track
        If Main.OEfound Then OziDotNet.oziClearTrack(trackNumber)
    End Sub

    Private Sub ChangeTask_Button(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB4.Click, TB3.Click, TB2.Click, TB1.Click, TB6.Click, TB5.Click, TB7.Click, TB8.Click
        'determine which button executed event set track and task no accordingly
        Dim b As Button = CType(sender, Button)

        TB1.BackColor = Color.LightSteelBlue
        TB2.BackColor = Color.LightSteelBlue
        TB3.BackColor = Color.LightSteelBlue
        TB4.BackColor = Color.LightSteelBlue
        TB5.BackColor = Color.LightSteelBlue
        TB6.BackColor = Color.LightSteelBlue
        TB7.BackColor = Color.LightSteelBlue
        TB8.BackColor = Color.LightSteelBlue

        ' Saves under the old taskNumber's prefix. It must run before the Select Case changes
        ' taskNumber, or the old task's radii would be written over the new task's settings.
        SaveTasks()

        ' Each TBn button selects task n and a track number from Main; the pressed button is shown
        ' in the darker colour.
        Select Case b.Name
            Case "TB1"
                taskNumber = 1
                trackNumber = Main.T08
                Me.Text = "Task 1"
                TB1.BackColor = Color.SteelBlue
            Case "TB2"
                taskNumber = 2
                trackNumber = Main.T09
                Me.Text = "Task 2"
                TB2.BackColor = Color.SteelBlue
            Case "TB3"
                taskNumber = 3
                trackNumber = Main.T10
                Me.Text = "Task 3"
                TB3.BackColor = Color.SteelBlue
            Case "TB4"
                taskNumber = 4
                trackNumber = Main.T11
                Me.Text = "Task 4"
                TB4.BackColor = Color.SteelBlue
            Case "TB5"
                taskNumber = 5
                trackNumber = Main.T12
                Me.Text = "Task 5"
                TB5.BackColor = Color.SteelBlue
            Case "TB6"
                taskNumber = 6
                trackNumber = Main.T13
                Me.Text = "Task 6"
                TB6.BackColor = Color.SteelBlue
            Case "TB7"
                taskNumber = 7
                trackNumber = Main.T14
                Me.Text = "Task 7"
                TB7.BackColor = Color.SteelBlue
            Case "TB8"
                taskNumber = 8
                trackNumber = Main.T15
                Me.Text = "Task 8"
                TB8.BackColor = Color.SteelBlue
        End Select
        filterTasks(taskNumber)

        ' LoadTasks then fills the ring boxes, colour, width and check boxes from the new task's
        ' keys and reapplies them on the map.
        LoadTasks()

    End Sub

    ''' <summary>
    ''' Fits the grid's height to its rows: header height plus the row count times the first row's
    ''' height, plus 4. With a header of 23 and three rows of 22 that is 23 + 66 + 4 = 93. An empty
    ''' grid keeps room for one row 20 high.
    ''' </summary>
    Private Sub tasksHeight()
        Dim Rcount As Integer, ColHed As Double, RowHeight As Double
        SuspendLayout()
        Rcount = taskDGV.Rows.Count
        If Rcount < 1 Then Rcount = 1
        Try
            If taskDGV.Rows.Count > 0 Then
                ColHed = CDbl(taskDGV.ColumnHeadersHeight)
                RowHeight = CDbl(taskDGV.Rows(0).Height)
            Else
                ColHed = CDbl(taskDGV.ColumnHeadersHeight)
                RowHeight = 20
            End If
        Catch ex As Exception
            ' If reading the sizes fails, a row height of 23 is used, and ColHed keeps whatever
            ' was read before the failure, possibly 0.
            RowHeight = 23
        End Try
        taskDGV.Height = CInt(ColHed + (Rcount * RowHeight) + 4)
        ResumeLayout()
    End Sub

    Private Sub keyBTN_Click(sender As Object, e As EventArgs) Handles keyBTN.Click
        'if not original, launch windows keyboard
        If My.Settings.Keypad = "Original" Then
            If Not KeypadFLP.Visible Then
                KeypadFLP.Visible = True
            Else
                KeypadFLP.Visible = False
            End If
        Else
            Main.startOsk()
            TR1.Select()
        End If
    End Sub

    Private Sub WptSel_Click(sender As Object, e As EventArgs) Handles wptSel1.Click
        If Not Main.OEfound Then Exit Sub
        Maths.mapDetails()
        RefreshAll()
        ' The delegate is kept in a shared field so it stays reachable while the map side can
        ' still call it; the next object click on the map runs TaskWptClickCallback.
        OziDotNet.MOCCallBackPtr = New OziDotNet.OziMapObjectClickCallback(AddressOf TaskWptClickCallback)
        OziDotNet.oziObjectClickON(OziDotNet.MOCCallBackPtr)
    End Sub
    'used to read in a waypoint
    Public Sub TaskWptClickCallback(ByRef thisOType As String, ByVal thisLat As Double, ByVal thisLon As Double,
                                    ByRef thisUTMZone As String, ByVal thiseasting As Double, ByVal thisnorthing As Double,
                                    ByRef thissName As String)

        'get object clicked values from OziExplorer
        SyncLock OziDotNet.MOCDataLock
            ' Copies the clicked object's values under the shared lock. Only its name and latitude
            ' and longitude are used further; the zone, east and north fields are later
            ' overwritten by Update8Fig.
            OziDotNet.LastOType3 = thisOType
            zone = thisUTMZone
            WPname = thissName
            lat = thisLat
            lon = thisLon
            east = thiseasting
            north = thisnorthing
        End SyncLock

        ' Only one click is taken per press of wptSel1, because the object click is turned off at
        ' once.
        OziDotNet.oziObjectClickOFF()

        ' correct zone but inaccurate  eastings and northings
        Maths.WGS(lat, lon)
        ' Maths.WGS leaves its result in Maths.llNew, which becomes the stored position.
        lat = Maths.llNew.lat
        lon = Maths.llNew.lon

        Maths.Calibration(lat, lon)

        taskWptName.Text = WPname
        taskWpt8Fig.Text = Update8Fig(lat, lon)

        ' The new row is appended, so it sits at the last index. TaskNo is written as text to
        ' match the string filter in filterTasks.
        tasks.Rows.Add()
        Dim x As Integer = tasks.Rows.Count - 1
        tasks(x).TaskNo = CStr(taskNumber)
        tasks(x).Wpt = WPname
        tasks(x).Lat = lat
        tasks(x).Lon = lon
        tasks(x).utm = taskWpt8Fig.Text
        tasks.AcceptChanges()
        ' filterTasks rebinds the grid and writes tasks.xml, so each added waypoint is saved at
        ' once.
        filterTasks(taskNumber)

    End Sub

    ''' <summary>
    ''' The task grid gets a fresh view of tasks each time: under Mono the shared tasks.DefaultView
    ''' miscounts rows that are added while it is filtered. TaskNo is stored as text, so the
    ''' filter compares strings; taskNumber 3 becomes TaskNo = '3'.
    ''' </summary>
    Private Sub filterTasks(x As String)
        Dim dv As New DataView
        dv.Table = tasks
        dv.RowFilter = "TaskNo = '" & x & "'"
        ' With no rows for the task, the grid is unbound and emptied; in both branches
        ' DataGridView1 shows the whole table.
        If dv.Count > 0 Then
            taskDGV.DataSource = dv
            DataGridView1.DataSource = tasks
        Else
            taskDGV.DataSource = Nothing
            DataGridView1.DataSource = tasks
        End If
        tasks.WriteXml(Main.appData & "tasks.xml")  'SAVE TO DISK
        tasksHeight()
        ' Nothing stays selected after a rebind, so RowDeleteBTN acts only on a row the user
        ' picks.
        taskDGV.ClearSelection()
    End Sub

    Public Sub LoadTasks()
        ' Keys are built as t plus the task number plus a suffix, for example t3R1 for task 3's
        ' first radius. Each such setting has to exist, as the My.Settings indexer throws for an
        ' unknown name.
        Dim s As String = "t" & taskNumber
        'load settings of selected track from My.Settings
        TR1.Text = CType(My.Settings.Item(s & "R1"), String)
        TR2.Text = CType(My.Settings.Item(s & "R2"), String)
        TR3.Text = CType(My.Settings.Item(s & "R3"), String)
        TR4.Text = CType(My.Settings.Item(s & "R4"), String)
        taColour.BackColor = CType(My.Settings.Item(s & "Colour"), Color)
        wptID_CB.Checked = CType(My.Settings.Item(s & "Marker"), Boolean)
        taWidth.Value = CType(My.Settings.Item(s & "Width"), Integer)
        wptFollow.Checked = CType(My.Settings.Item(s & "Follow"), Boolean)
        RefreshAll()
    End Sub

    Public Sub SaveTasks()
        ' Mirrors LoadTasks key for key, then writes the settings to disk.
        Dim s As String = "t" & taskNumber
        'save track settings to My.Settings
        My.Settings.Item(s & "R1") = TR1.Text
        My.Settings.Item(s & "R2") = TR2.Text
        My.Settings.Item(s & "R3") = TR3.Text
        My.Settings.Item(s & "R4") = TR4.Text
        My.Settings.Item(s & "Colour") = taColour.BackColor
        My.Settings.Item(s & "Marker") = wptID_CB.Checked
        My.Settings.Item(s & "Width") = taWidth.Value
        My.Settings.Item(s & "Follow") = wptFollow.Checked
        My.Settings.Save()
    End Sub

    Private Sub RefreshAll()
        Dim i As Short
        If Not Main.OEfound Then Exit Sub
        ' Shows the nine track numbers from Main.T08 upward, then applies this task's colour and
        ' width to its own track only.
        For i = Main.T08 To (Main.T08 + 8)
            OziDotNet.oziShowTrack(i)
        Next i
        OziDotNet.oziShowAllTracks()
        'Set track colour to colour selected for this track
        OziDotNet.oziSetTrackColor(trackNumber, Maths.ColourToRGB(taColour.BackColor.ToArgb))
        OziDotNet.oziSetTrackWidth(trackNumber, taWidth.Value)
        ' The colour button's caption shows the current width value.
        taColour.Text = (CStr(taWidth.Value))
        OziDotNet.oziRefreshMap()
    End Sub

    Private Sub ringBTN_Click(sender As Object, e As EventArgs) Handles ringBTN.Click
        If taskDGV.Rows.Count = 0 Then
            MessageBox.Show("Please select a waypoint first", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The first waypoint's position is used by DrawRings for the grid conversion and
        ' calibration it runs before drawing.
        lat = CDbl(taskDGV.Rows(0).Cells("dLat").Value?.ToString)
        lon = CDbl(taskDGV.Rows(0).Cells("dLon").Value?.ToString)
        DrawRings()
    End Sub

    Private Sub keyCLR_Click(sender As Object, e As EventArgs) Handles keyCLR.Click
        Try
            TR1.Text = Nothing
            TR2.Text = Nothing
            TR3.Text = Nothing
            TR4.Text = Nothing

            TR1.Focus()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DrawRings()
        Dim pParam As IntPtr
        If Not Main.OEfound Then Exit Sub
        ' Returns the zone text through pParam, which is stored in OziDotNet.LastUTMZone; east and
        ' north are overwritten as a side effect.
        OziDotNet.oziConvertLL2Grid(1, lat, lon, Main.mapdatum, pParam, east, north, Main.lat0, Main.lon0,
                                    Main.lat1, Main.lat2, Main.K0, Main.X0, Main.Y0) 'convert from LL to Easting, Northing and get zone
        OziDotNet.LastUTMZone = Marshal.PtrToStringAnsi(pParam)
        Maths.Calibration(lat, lon)
        ' The title is kept in Main._fName and replaced by PROCESSING until the track is loaded.
        Main._fName = Me.Text
        Me.Text = "PROCESSING"

        ' PrepPlot is called first with the track's name, width and colour; Maths.plotStr is
        ' written out after the loop.
        Maths.PrepPlot("Task " & taskNumber, taWidth.Value, Maths.ColourToRGB(taColour.BackColor.ToArgb))
        OziDotNet.oziClearTrack(trackNumber)
        ' Makes one pass per waypoint of the shown task: an optional marker, then a circle for
        ' each non-empty radius box. A radius that is not a number makes CDbl throw. When the loop
        ' ends, lat and lon hold the last waypoint.
        For Each row As DataGridViewRow In taskDGV.Rows
            lat = CDbl(row.Cells("dLat").Value?.ToString)
            lon = CDbl(row.Cells("dLon").Value?.ToString)
            If wptID_CB.Checked Then
                Maths.drawWptId(lat, lon, trackNumber)
            End If
            If Not String.IsNullOrEmpty(TR1.Text) Then Maths.drawCircle(180, lat, lon, CDbl(TR1.Text))
            If Not String.IsNullOrEmpty(TR2.Text) Then Maths.drawCircle(180, lat, lon, CDbl(TR2.Text))
            If Not String.IsNullOrEmpty(TR3.Text) Then Maths.drawCircle(180, lat, lon, CDbl(TR3.Text))
            If Not String.IsNullOrEmpty(TR4.Text) Then Maths.drawCircle(180, lat, lon, CDbl(TR4.Text))
        Next

        ' The file is opened in append mode and written, then loaded into the task's track and
        ' deleted.
        Using sw As New StreamWriter(Main.appData & "tempTask.plt", True)
            sw.WriteLine(Maths.plotStr)
        End Using

        OziDotNet.oziLoadTrackFile(trackNumber, Main.appData & "tempTask.plt")
        File.Delete(Main.appData & "tempTask.plt")  'delete the file
        ' Saving here keeps the radii that were just drawn with the task's settings.
        SaveTasks()
        RefreshAll()
        Me.Text = Main._fName
    End Sub

    Private Sub ArcBTN_Click(sender As Object, e As EventArgs) Handles ArcBTN.Click
        Dim pParam As IntPtr
        If Not Main.OEfound Then Exit Sub
        If taskDGV.Rows.Count = 0 Then
            MessageBox.Show("Please select a waypoint first", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        lat = CDbl(taskDGV.Rows(0).Cells("dLat").Value?.ToString)
        lon = CDbl(taskDGV.Rows(0).Cells("dLon").Value?.ToString)
        ' As in DrawRings, the grid conversion and calibration run here for the first waypoint,
        ' because makeArcs does not repeat them.
        OziDotNet.oziConvertLL2Grid(1, lat, lon, Main.mapdatum, pParam, east, north, Main.lat0, Main.lon0,
                                    Main.lat1, Main.lat2, Main.K0, Main.X0, Main.Y0) 'convert from LL to Easting, Northing and get zone
        OziDotNet.LastUTMZone = Marshal.PtrToStringAnsi(pParam)
        Maths.Calibration(lat, lon)
        ' Both a plain map click and a click on a map object are armed. Whichever fires first
        ' turns both off and calls makeArcs with the clicked point in ptLat and ptLon.
        OziDotNet.MSCCallBackPtr = New OziDotNet.OziMapSingleClickCallback(AddressOf ArcClickCallback)
        OziDotNet.oziMapSingleClickON(OziDotNet.MSCCallBackPtr)
        OziDotNet.MOCCallBackPtr = New OziDotNet.OziMapObjectClickCallback(AddressOf ArcObjClickCallback)
        OziDotNet.oziObjectClickON(OziDotNet.MOCCallBackPtr)
    End Sub

    ''' <summary>
    ''' Handles a click on a map object while arcs are armed: its position, converted by Maths.WGS,
    ''' becomes the point the arcs face.
    ''' </summary>
    Public Sub ArcObjClickCallback(ByRef thisOType As String, ByVal thisLat As Double, ByVal thisLon As Double,
                                   ByRef thisUTMZone As String, ByVal thiseasting As Double,
                                   ByVal thisnorthing As Double, ByRef thissName As String)
        'get object clicked values from OziExplorer
        SyncLock OziDotNet.MOCDataLock
            'get waypoint
            OziDotNet.LastOType3 = thisOType
            OziDotNet.LastUTMZone3 = thisUTMZone
            OziDotNet.LastsName3 = thissName
            OziDotNet.LastLat3 = thisLat
            OziDotNet.LastLon3 = thisLon
            OziDotNet.LastEasting3 = thiseasting
            OziDotNet.LastNorthing3 = thisnorthing
        End SyncLock
        OziDotNet.oziObjectClickOFF()
        OziDotNet.oziMapSingleClickOFF() 'stop singleclick
        ' correct Zone but inaccurate easting and northing
        Maths.WGS(OziDotNet.LastLat3, OziDotNet.LastLon3)
        ptLat = Maths.llNew.lat
        ptLon = Maths.llNew.lon
        makeArcs()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Reads the map's waypoints and updates any moved task waypoint, the same step the follow
        ' timer runs.
        readWPTtoDT()
    End Sub
    'used to get the lat,lon which marks the centre of the arc
    Public Sub ArcClickCallback(thisOType As String, thisX As Integer, thisY As Integer, thisLat1 As Double, thisLon1 As Double, ByRef thisUTMZone As String, thisEasting As Double, thisNorthing As Double)
        'get values from map click
        SyncLock OziDotNet.MSCDataLock
            ' A click on open map ground: LastLat1 and LastLon1, converted by Maths.WGS, become
            ' the point the arcs face.
            OziDotNet.LastOType = thisOType
            OziDotNet.LastUTMZone = thisUTMZone
            OziDotNet.LastX = thisX
            OziDotNet.LastY = thisY
            OziDotNet.LastLat1 = thisLat1
            OziDotNet.LastLon1 = thisLon1
            OziDotNet.LastEasting = thisEasting
            OziDotNet.LastNorthing = thisNorthing
        End SyncLock

        OziDotNet.oziObjectClickOFF()
        OziDotNet.oziMapSingleClickOFF() 'stop singleclick
        Maths.WGS(OziDotNet.LastLat1, OziDotNet.LastLon1)
        ptLat = Maths.llNew.lat
        ptLon = Maths.llNew.lon
        makeArcs()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Under Mono a list choice raises no TextChanged, so the binding doesn't store it.
        My.Settings.taskUnits = ComboBox1.Text
        radnote2.Text = "Radius in " & My.Settings.taskUnits
    End Sub

    ''' <summary>
    ''' Follows the same output path as DrawRings, except that each radius is drawn with
    ''' Maths.drawTaskArc at the bearing from that waypoint to ptLat, ptLon. It relies on
    ''' ArcBTN_Click having already run the grid conversion and calibration.
    ''' </summary>
    Private Sub makeArcs()
        Main._fName = Me.Text
        Me.Text = "PROCESSING"
        Maths.PrepPlot("Task " & taskNumber, taWidth.Value, Maths.ColourToRGB(taColour.BackColor.ToArgb))
        OziDotNet.oziClearTrack(trackNumber)
        For Each row As DataGridViewRow In taskDGV.Rows
            lat = CDbl(row.Cells("dLat").Value?.ToString)
            lon = CDbl(row.Cells("dLon").Value?.ToString)
            If wptID_CB.Checked Then
                Maths.drawWptId(lat, lon, trackNumber)
            End If
            ' The bearing is worked out per waypoint, so each waypoint's arcs face the one picked
            ' point.
            angle = Maths.gcbearing(lat, lon, ptLat, ptLon)
            If Not String.IsNullOrEmpty(TR1.Text) Then Maths.drawTaskArc(lat, lon, CDbl(TR1.Text), angle)
            If Not String.IsNullOrEmpty(TR2.Text) Then Maths.drawTaskArc(lat, lon, CDbl(TR2.Text), angle)
            If Not String.IsNullOrEmpty(TR3.Text) Then Maths.drawTaskArc(lat, lon, CDbl(TR3.Text), angle)
            If Not String.IsNullOrEmpty(TR4.Text) Then Maths.drawTaskArc(lat, lon, CDbl(TR4.Text), angle)
        Next
        Using sw As New StreamWriter(Main.appData & "tempTask.plt", True)
            sw.WriteLine(Maths.plotStr)
        End Using
        OziDotNet.oziLoadTrackFile(trackNumber, Main.appData & "tempTask.plt")
        File.Delete(Main.appData & "tempTask.plt")  'delete the file
        SaveTasks()
        RefreshAll()
        Me.Text = Main._fName
    End Sub
    ' Process control clicks.
    Public Sub FieldSelect(sender As Object, e As EventArgs) Handles TR4.MouseClick, TR3.MouseClick, TR2.MouseClick, TR1.MouseClick
        ' Clicking a ring box makes it the keypad's target, starting from its current text.
        last = CType(sender, Control).Text.ToString
        eRing = sender
    End Sub

    Public Sub NumericMouseUp(sender As Object, e As EventArgs) Handles key1.MouseUp, key9.MouseUp, key8.MouseUp,
        key7.MouseUp, key6.MouseUp, key5.MouseUp, key4.MouseUp, key3.MouseUp, key2.MouseUp, key0.MouseUp, keyDec.MouseUp
        ' With no ring box chosen yet, keys go to TR1.
        If Not TypeOf eRing Is TextBox Then eRing = TR1
        Dim c As Char = sender.Text
        data = CType(sender, Control).Text.ToString
        ' 46 is the character code of the point, so a second point is refused. When last is
        ' Nothing, IndexOf throws and the empty catch lets the point through.
        If Asc(c) = 46 Then
            Try  ' prevent double decimal
                'If key is . and the text already contains . then ignore it
                If last.IndexOf(c) <> -1 Then Exit Sub
            Catch ex As Exception
            End Try
        End If
        Dim uscText As TextBox = CType(eRing, TextBox)
        ' Appends the key to last: for example, last 2.5 and key 0 give 2.50. Setting Text also
        ' fires TR_TextChanged, and last is set to the new text afterwards.
        data = last & c
        uscText.Text = data
        uscText.Focus()
        uscText.Select(uscText.Text.Length, 0)  'set cursor position to end of text
        last = data
    End Sub

    Public Sub NumericMouseUp_CA(sender As Object, e As EventArgs) Handles keyCA.MouseUp
        'clear the selected field
        If Not TypeOf eRing Is TextBox Then eRing = TR1
        data = CType(sender, Control).Text.ToString
        Dim uscText As TextBox = CType(eRing, TextBox)
        uscText.Text = vbNullString
        ' Clearing sets last to Nothing, so the next key starts fresh text and a point is
        ' accepted.
        last = Nothing
        data = Nothing
        uscText.Focus()
        uscText.Select(uscText.Text.Length, 0)  'set cursor position to end of text
        last = data
    End Sub

    Public Sub NumericMouseUp_Tab(sender As Object, e As EventArgs) Handles keyTab.MouseUp
        If Not TypeOf eRing Is TextBox Then eRing = TR1
        Dim uscText As TextBox = CType(eRing, TextBox)
        ' Moves focus to the next control. TR_Leave keeps the box just left as eRing until another
        ' ring box is entered.
        SendKeys.Send("{TAB}")
    End Sub

    Private Sub TR_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TR1.Enter, TR2.Enter, TR3.Enter, TR4.Enter
        CType(sender, Control).BackColor = Color.Honeydew
        last = CType(sender, Control).Text.ToString
        eRing = sender
    End Sub

    Private Sub TR_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TR1.Leave, TR2.Leave, TR3.Leave, TR4.Leave
        CType(sender, Control).BackColor = Color.White
        ' Leaving keeps this box as the target, so a keypad press after focus moves away still
        ' writes into it.
        eRing = sender
    End Sub

    Private Sub TR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TR1.TextChanged, TR2.TextChanged, TR3.TextChanged, TR4.TextChanged
        eRing = sender
        ' Keeps last equal to the typed text, so keypad keys append to keyboard edits.
        last = CType(sender, Control).Text.ToString
    End Sub

    Private Sub WptFollow_CheckedChanged(sender As Object, e As EventArgs) Handles wptFollow.CheckedChanged
        If wptFollow.Checked Then
            wptFollow.BackColor = Color.PaleGreen
            ' The timer ticks every 100 ms; FollowTimer_Tick decides which ticks do any work.
            followTimer.Interval = 100
            followTimer.Enabled = True 'To trigger event.
        Else
            wptFollow.BackColor = SystemColors.Control
            followTimer.Enabled = False
        End If
    End Sub

    Private Sub FollowTimer_Tick(sender As Object, e As EventArgs) Handles followTimer.Tick
        If Not Main.OEfound Then Exit Sub
        Dim x As Integer = Main.timer1Count
        ' Work runs only when Main.timer1Count is a multiple of wpFollowTime times 10. For
        ' example, wpFollowTime 2 gives y = 20, so counts 20, 40 and 60 pass. y must not round to
        ' 0, or Mod fails.
        Dim y As Integer = CInt(My.Settings.wpFollowTime * 10)
        If x Mod y <> 0 Then Exit Sub
        If taskDGV.Rows.Count = 0 Then Exit Sub
        readWPTtoDT()
        ' readWPTtoDT already calls UpdateMovedWpts; this second pass compares against the grid as
        ' rebuilt by the first.
        UpdateMovedWpts()
    End Sub

    Private Sub readWPTtoDT()
        Dim wptFile As String = Main.appData & "wpt1.wpt", fileReader, elements() As String
        Try
            ' The map writes its current waypoints to wpt1.wpt. If that throws, wptList keeps its
            ' earlier contents.
            OziDotNet.oziSaveWPfile(wptFile)
        Catch ex As Exception
            Exit Sub
        End Try
        wptList.Clear()
        Dim myStream As IO.StreamReader = New StreamReader(wptFile)
        fileReader = myStream.ReadToEnd
        myStream.Close()
        ' Splits on LF only. With CRLF lines the CR stays on a line's last field, which is never
        ' read, since only fields 0 to 3 are used.
        elements = fileReader.Split(CChar(Microsoft.VisualBasic.vbLf))
        ' Skips the first four lines and the last element, the empty text after a final line feed.
        ' For example, 4 leading lines and 3 waypoints ending in LF split into 8 elements, and
        ' elements 4 to 6 are read.
        For a As Integer = 4 To elements.Length - 2
            Dim line() As String = elements(a).Split(CChar(","))
            Dim newRow As DataRow = wptList.NewRow
            For b As Integer = 0 To 3
                If b = 0 Then newRow("Number") = line(b)
                If b = 1 Then newRow("Name") = line(b)
                If b = 2 Then newRow("Lat") = line(b)
                If b = 3 Then newRow("Lon") = line(b)
            Next b
            wptList.Rows.Add(newRow)
        Next
        ' DataGridView1 now shows the read waypoints instead of the task table.
        DataGridView1.DataSource = wptList
        UpdateMovedWpts()
    End Sub


    Private Sub UpdateMovedWpts()
        Dim wptName As String
        Dim fileLat, filelon, CurrentLat, currentLon As Double
        Dim dv As New DataView
        Dim moved As Boolean = False
        ' Each task waypoint is looked up by name in wptList. Quotes in names are doubled for the
        ' filter, so Ridge's End becomes 'Ridge''s End'.
        For Each row As DataGridViewRow In taskDGV.Rows
            wptName = row.Cells("dWpt").Value?.ToString
            CurrentLat = CDbl(row.Cells("dlat").Value?.ToString)
            currentLon = CDbl(row.Cells("dlon").Value?.ToString)
            dv = wptList.DefaultView
            dv.RowFilter = "Name = '" & Replace(wptName, "'", "''") & "'"
            ' A task waypoint not found in the file is skipped; the others are still checked.
            If dv.Count = 0 Then Continue For
            ' Only the first waypoint in the file with that name is used.
            fileLat = CDbl(dv(0).Item("Lat").ToString)
            filelon = CDbl(dv(0).Item("Lon").ToString)
            'if the waypoints do not match.
            If Not Maths.compareLatLon(CurrentLat, fileLat) Or Not Maths.compareLatLon(currentLon, filelon) Then
                lat = fileLat   ' new latitude
                lon = filelon
                Dim dv2 As New DataView
                dv2 = tasks.DefaultView  'update the array with new data
                ' This filters the shown task by waypoint name and updates the first match. The
                ' task grid has a view of its own, which filterTasks below makes anew.
                dv2.RowFilter = "TaskNo = '" & taskNumber & "' AND Wpt = '" & Replace(wptName, "'", "''") & "'"
                ' If the task holds the same name twice, only the first matching row is changed.
                dv2(0).Item("Lat") = fileLat
                dv2(0).Item("Lon") = filelon
                ' The grid reference text is recomputed, so the utm column follows the new
                ' position.
                dv2(0).Item("utm") = Update8Fig(fileLat, filelon)
                moved = True
            End If
        Next
        ' Rebuilds the grid and writes tasks.xml on every run, moved or not. Rings are redrawn
        ' only when something moved, with lat and lon holding the last moved waypoint for
        ' DrawRings' conversion.
        filterTasks(taskNumber)
        If moved Then DrawRings()
    End Sub

    ''' <summary>
    ''' Returns the displayed grid reference: the rounded easting and northing, each passed through
    ''' Maths.trimGrid, joined by three spaces. The parameters shadow the form's lat and lon, so the
    ''' datum shift changes only the local copies, while the east, north and zone fields are
    ''' overwritten.
    ''' </summary>
    Private Function Update8Fig(lat As Double, lon As Double) As String
        Dim a8 As IntPtr
        OziDotNet.oziGetMapDatum(a8, Main.dataLength)
        ' Refreshes Main.mapdatum from the map, reading exactly Main.dataLength characters.
        Main.mapdatum = Marshal.PtrToStringAnsi(a8, Main.dataLength)
        ' Unless the grid system is 1, the WGS position is first moved to the map's datum with
        ' Maths.WGStoMap.
        If Not Main._gridSystem = 1 Then
            Maths.WGStoMap(lat, lon)
            lat = Maths.llNew.lat
            lon = Maths.llNew.lon
        End If
        Dim utm As IntPtr
        OziDotNet.oziConvertLL2Grid(Main._gridSystem, lat, lon, Main.mapdatum, utm, east, north, Main.lat0, Main.lon0,
                                    Main.lat1, Main.lat2, Main.K0, Main.X0, Main.Y0)
        zone = Marshal.PtrToStringAnsi(utm)
        ' Values are rounded to whole units before trimming; for example, 412345.6 becomes 412346.
        east = Math.Round(east, 0)
        north = Math.Round(north, 0)
        Dim sEast As String = Maths.trimGrid(east, 0)
        Dim sNorth As String = Maths.trimGrid(north, 1)
        Return sEast & "   " & sNorth
    End Function

End Class
