<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tasks2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tasks2))
        Me.taskDGV = New System.Windows.Forms.DataGridView()
        Me.TaskNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dWpt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dLat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dLon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UtmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RingsBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.FWinds = New oziTarget.fWinds()
        Me.wptSel1 = New System.Windows.Forms.Button()
        Me.taskWptName = New System.Windows.Forms.TextBox()
        Me.taskWpt8Fig = New System.Windows.Forms.TextBox()
        Me.output = New System.Windows.Forms.TextBox()
        Me.taskNo = New System.Windows.Forms.TextBox()
        Me.RadNote = New System.Windows.Forms.TextBox()
        Me.trackfileNo = New System.Windows.Forms.TextBox()
        Me.DeleteAllBTN = New System.Windows.Forms.Button()
        Me.RowDeleteBTN = New System.Windows.Forms.Button()
        Me.TB5 = New System.Windows.Forms.Button()
        Me.TB6 = New System.Windows.Forms.Button()
        Me.TB7 = New System.Windows.Forms.Button()
        Me.TB8 = New System.Windows.Forms.Button()
        Me.TB4 = New System.Windows.Forms.Button()
        Me.TB2 = New System.Windows.Forms.Button()
        Me.TB3 = New System.Windows.Forms.Button()
        Me.TB1 = New System.Windows.Forms.Button()
        Me.Group = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WptDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.utm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wpt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tlp = New System.Windows.Forms.TableLayoutPanel()
        Me.wptID_CB = New System.Windows.Forms.CheckBox()
        Me.TR1 = New System.Windows.Forms.TextBox()
        Me.taColour = New System.Windows.Forms.Label()
        Me.TR2 = New System.Windows.Forms.TextBox()
        Me.TR3 = New System.Windows.Forms.TextBox()
        Me.TR4 = New System.Windows.Forms.TextBox()
        Me.radnote2 = New System.Windows.Forms.Label()
        Me.wptFollow = New System.Windows.Forms.CheckBox()
        Me.ringBTN = New System.Windows.Forms.Button()
        Me.ArcBTN = New System.Windows.Forms.Button()
        Me.clrBTN = New System.Windows.Forms.Button()
        Me.keyBTN = New System.Windows.Forms.Button()
        Me.taWidth = New System.Windows.Forms.TrackBar()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FWinds1 = New oziTarget.fWinds()
        Me.KeypadFLP = New System.Windows.Forms.FlowLayoutPanel()
        Me.key1 = New System.Windows.Forms.Label()
        Me.key2 = New System.Windows.Forms.Label()
        Me.key3 = New System.Windows.Forms.Label()
        Me.key4 = New System.Windows.Forms.Label()
        Me.key5 = New System.Windows.Forms.Label()
        Me.key6 = New System.Windows.Forms.Label()
        Me.key7 = New System.Windows.Forms.Label()
        Me.key8 = New System.Windows.Forms.Label()
        Me.key9 = New System.Windows.Forms.Label()
        Me.keyCA = New System.Windows.Forms.Label()
        Me.key0 = New System.Windows.Forms.Label()
        Me.keyDec = New System.Windows.Forms.Label()
        Me.keyTab = New System.Windows.Forms.Label()
        Me.keyCLR = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.followTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.taskDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RingsBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FWinds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlp.SuspendLayout()
        CType(Me.taWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FWinds1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KeypadFLP.SuspendLayout()
        Me.SuspendLayout()
        '
        'taskDGV
        '
        Me.taskDGV.AllowUserToAddRows = False
        Me.taskDGV.AllowUserToDeleteRows = False
        Me.taskDGV.AllowUserToResizeColumns = False
        Me.taskDGV.AllowUserToResizeRows = False
        Me.taskDGV.AutoGenerateColumns = False
        Me.taskDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.taskDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TaskNoDataGridViewTextBoxColumn, Me.dWpt, Me.dLat, Me.dLon, Me.UtmDataGridViewTextBoxColumn})
        Me.tlp.SetColumnSpan(Me.taskDGV, 4)
        Me.taskDGV.DataSource = Me.RingsBS
        Me.taskDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.taskDGV.Location = New System.Drawing.Point(1, 278)
        Me.taskDGV.Margin = New System.Windows.Forms.Padding(1, 2, 1, 0)
        Me.taskDGV.Name = "taskDGV"
        Me.taskDGV.RowHeadersVisible = False
        Me.taskDGV.RowHeadersWidth = 62
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taskDGV.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.taskDGV.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.taskDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.taskDGV.ShowEditingIcon = False
        Me.taskDGV.Size = New System.Drawing.Size(178, 50)
        Me.taskDGV.TabIndex = 60
        Me.taskDGV.TabStop = False
        '
        'TaskNoDataGridViewTextBoxColumn
        '
        Me.TaskNoDataGridViewTextBoxColumn.DataPropertyName = "TaskNo"
        Me.TaskNoDataGridViewTextBoxColumn.HeaderText = "TaskNo"
        Me.TaskNoDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.TaskNoDataGridViewTextBoxColumn.Name = "TaskNoDataGridViewTextBoxColumn"
        Me.TaskNoDataGridViewTextBoxColumn.Visible = False
        Me.TaskNoDataGridViewTextBoxColumn.Width = 150
        '
        'dWpt
        '
        Me.dWpt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.dWpt.DataPropertyName = "Wpt"
        Me.dWpt.FillWeight = 60.0!
        Me.dWpt.HeaderText = "Wpt"
        Me.dWpt.MinimumWidth = 8
        Me.dWpt.Name = "dWpt"
        '
        'dLat
        '
        Me.dLat.DataPropertyName = "Lat"
        Me.dLat.HeaderText = "Lat"
        Me.dLat.MinimumWidth = 8
        Me.dLat.Name = "dLat"
        Me.dLat.Visible = False
        Me.dLat.Width = 150
        '
        'dLon
        '
        Me.dLon.DataPropertyName = "Lon"
        Me.dLon.HeaderText = "Lon"
        Me.dLon.MinimumWidth = 8
        Me.dLon.Name = "dLon"
        Me.dLon.Visible = False
        Me.dLon.Width = 150
        '
        'UtmDataGridViewTextBoxColumn
        '
        Me.UtmDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.UtmDataGridViewTextBoxColumn.DataPropertyName = "utm"
        Me.UtmDataGridViewTextBoxColumn.HeaderText = "Grid"
        Me.UtmDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.UtmDataGridViewTextBoxColumn.Name = "UtmDataGridViewTextBoxColumn"
        '
        'RingsBS
        '
        Me.RingsBS.DataMember = "Rings"
        Me.RingsBS.DataSource = Me.FWinds
        '
        'FWinds
        '
        Me.FWinds.DataSetName = "fWinds"
        Me.FWinds.Locale = New System.Globalization.CultureInfo("en")
        Me.FWinds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'wptSel1
        '
        Me.wptSel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wptSel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.wptSel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tlp.SetColumnSpan(Me.wptSel1, 4)
        Me.wptSel1.FlatAppearance.BorderSize = 0
        Me.wptSel1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.wptSel1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.wptSel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.wptSel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wptSel1.Location = New System.Drawing.Point(2, 218)
        Me.wptSel1.Margin = New System.Windows.Forms.Padding(2)
        Me.wptSel1.Name = "wptSel1"
        Me.wptSel1.Size = New System.Drawing.Size(176, 26)
        Me.wptSel1.TabIndex = 84
        Me.wptSel1.TabStop = False
        Me.wptSel1.Text = "Add Waypoint"
        Me.wptSel1.UseVisualStyleBackColor = False
        '
        'taskWptName
        '
        Me.taskWptName.Location = New System.Drawing.Point(3, 3)
        Me.taskWptName.Name = "taskWptName"
        Me.taskWptName.Size = New System.Drawing.Size(31, 20)
        Me.taskWptName.TabIndex = 85
        Me.taskWptName.TabStop = False
        '
        'taskWpt8Fig
        '
        Me.taskWpt8Fig.Location = New System.Drawing.Point(3, 29)
        Me.taskWpt8Fig.Name = "taskWpt8Fig"
        Me.taskWpt8Fig.Size = New System.Drawing.Size(31, 20)
        Me.taskWpt8Fig.TabIndex = 86
        Me.taskWpt8Fig.TabStop = False
        '
        'output
        '
        Me.output.Location = New System.Drawing.Point(3, 83)
        Me.output.Name = "output"
        Me.output.Size = New System.Drawing.Size(60, 20)
        Me.output.TabIndex = 87
        Me.output.TabStop = False
        '
        'taskNo
        '
        Me.taskNo.Location = New System.Drawing.Point(40, 2)
        Me.taskNo.Name = "taskNo"
        Me.taskNo.Size = New System.Drawing.Size(34, 20)
        Me.taskNo.TabIndex = 88
        Me.taskNo.TabStop = False
        '
        'RadNote
        '
        Me.RadNote.Location = New System.Drawing.Point(40, 29)
        Me.RadNote.Name = "RadNote"
        Me.RadNote.Size = New System.Drawing.Size(34, 20)
        Me.RadNote.TabIndex = 89
        Me.RadNote.TabStop = False
        '
        'trackfileNo
        '
        Me.trackfileNo.Location = New System.Drawing.Point(3, 57)
        Me.trackfileNo.Name = "trackfileNo"
        Me.trackfileNo.Size = New System.Drawing.Size(60, 20)
        Me.trackfileNo.TabIndex = 90
        Me.trackfileNo.TabStop = False
        '
        'DeleteAllBTN
        '
        Me.DeleteAllBTN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DeleteAllBTN.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tlp.SetColumnSpan(Me.DeleteAllBTN, 2)
        Me.DeleteAllBTN.FlatAppearance.BorderSize = 0
        Me.DeleteAllBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteAllBTN.Location = New System.Drawing.Point(92, 248)
        Me.DeleteAllBTN.Margin = New System.Windows.Forms.Padding(2)
        Me.DeleteAllBTN.Name = "DeleteAllBTN"
        Me.DeleteAllBTN.Padding = New System.Windows.Forms.Padding(2)
        Me.DeleteAllBTN.Size = New System.Drawing.Size(86, 26)
        Me.DeleteAllBTN.TabIndex = 1
        Me.DeleteAllBTN.TabStop = False
        Me.DeleteAllBTN.Text = "Delete All"
        Me.DeleteAllBTN.UseVisualStyleBackColor = False
        '
        'RowDeleteBTN
        '
        Me.RowDeleteBTN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RowDeleteBTN.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tlp.SetColumnSpan(Me.RowDeleteBTN, 2)
        Me.RowDeleteBTN.FlatAppearance.BorderSize = 0
        Me.RowDeleteBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RowDeleteBTN.Location = New System.Drawing.Point(2, 248)
        Me.RowDeleteBTN.Margin = New System.Windows.Forms.Padding(2)
        Me.RowDeleteBTN.Name = "RowDeleteBTN"
        Me.RowDeleteBTN.Padding = New System.Windows.Forms.Padding(2)
        Me.RowDeleteBTN.Size = New System.Drawing.Size(86, 26)
        Me.RowDeleteBTN.TabIndex = 0
        Me.RowDeleteBTN.TabStop = False
        Me.RowDeleteBTN.Text = "Delete Row"
        Me.RowDeleteBTN.UseVisualStyleBackColor = False
        '
        'TB5
        '
        Me.TB5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TB5.FlatAppearance.BorderSize = 0
        Me.TB5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TB5.Location = New System.Drawing.Point(2, 32)
        Me.TB5.Margin = New System.Windows.Forms.Padding(2)
        Me.TB5.Name = "TB5"
        Me.TB5.Padding = New System.Windows.Forms.Padding(2)
        Me.TB5.Size = New System.Drawing.Size(41, 26)
        Me.TB5.TabIndex = 7
        Me.TB5.TabStop = False
        Me.TB5.Text = "5"
        Me.TB5.UseVisualStyleBackColor = False
        '
        'TB6
        '
        Me.TB6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TB6.FlatAppearance.BorderSize = 0
        Me.TB6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TB6.Location = New System.Drawing.Point(47, 32)
        Me.TB6.Margin = New System.Windows.Forms.Padding(2)
        Me.TB6.Name = "TB6"
        Me.TB6.Padding = New System.Windows.Forms.Padding(2)
        Me.TB6.Size = New System.Drawing.Size(41, 26)
        Me.TB6.TabIndex = 6
        Me.TB6.TabStop = False
        Me.TB6.Text = "6"
        Me.TB6.UseVisualStyleBackColor = False
        '
        'TB7
        '
        Me.TB7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TB7.FlatAppearance.BorderSize = 0
        Me.TB7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TB7.Location = New System.Drawing.Point(92, 32)
        Me.TB7.Margin = New System.Windows.Forms.Padding(2)
        Me.TB7.Name = "TB7"
        Me.TB7.Padding = New System.Windows.Forms.Padding(2)
        Me.TB7.Size = New System.Drawing.Size(41, 26)
        Me.TB7.TabIndex = 5
        Me.TB7.TabStop = False
        Me.TB7.Text = "7"
        Me.TB7.UseVisualStyleBackColor = False
        '
        'TB8
        '
        Me.TB8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TB8.FlatAppearance.BorderSize = 0
        Me.TB8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TB8.Location = New System.Drawing.Point(137, 32)
        Me.TB8.Margin = New System.Windows.Forms.Padding(2)
        Me.TB8.Name = "TB8"
        Me.TB8.Padding = New System.Windows.Forms.Padding(2)
        Me.TB8.Size = New System.Drawing.Size(41, 26)
        Me.TB8.TabIndex = 1
        Me.TB8.TabStop = False
        Me.TB8.Text = "8"
        Me.TB8.UseVisualStyleBackColor = False
        '
        'TB4
        '
        Me.TB4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TB4.FlatAppearance.BorderSize = 0
        Me.TB4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TB4.Location = New System.Drawing.Point(137, 2)
        Me.TB4.Margin = New System.Windows.Forms.Padding(2)
        Me.TB4.Name = "TB4"
        Me.TB4.Padding = New System.Windows.Forms.Padding(2)
        Me.TB4.Size = New System.Drawing.Size(41, 26)
        Me.TB4.TabIndex = 4
        Me.TB4.TabStop = False
        Me.TB4.Text = "4"
        Me.TB4.UseVisualStyleBackColor = False
        '
        'TB2
        '
        Me.TB2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TB2.FlatAppearance.BorderSize = 0
        Me.TB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TB2.Location = New System.Drawing.Point(47, 2)
        Me.TB2.Margin = New System.Windows.Forms.Padding(2)
        Me.TB2.Name = "TB2"
        Me.TB2.Padding = New System.Windows.Forms.Padding(2)
        Me.TB2.Size = New System.Drawing.Size(41, 26)
        Me.TB2.TabIndex = 2
        Me.TB2.TabStop = False
        Me.TB2.Text = "2"
        Me.TB2.UseVisualStyleBackColor = False
        '
        'TB3
        '
        Me.TB3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TB3.FlatAppearance.BorderSize = 0
        Me.TB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TB3.Location = New System.Drawing.Point(92, 2)
        Me.TB3.Margin = New System.Windows.Forms.Padding(2)
        Me.TB3.Name = "TB3"
        Me.TB3.Padding = New System.Windows.Forms.Padding(2)
        Me.TB3.Size = New System.Drawing.Size(41, 26)
        Me.TB3.TabIndex = 0
        Me.TB3.TabStop = False
        Me.TB3.Text = "3"
        Me.TB3.UseVisualStyleBackColor = False
        '
        'TB1
        '
        Me.TB1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TB1.FlatAppearance.BorderSize = 0
        Me.TB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TB1.Location = New System.Drawing.Point(2, 2)
        Me.TB1.Margin = New System.Windows.Forms.Padding(2)
        Me.TB1.Name = "TB1"
        Me.TB1.Padding = New System.Windows.Forms.Padding(2)
        Me.TB1.Size = New System.Drawing.Size(41, 26)
        Me.TB1.TabIndex = 3
        Me.TB1.TabStop = False
        Me.TB1.Text = "1"
        Me.TB1.UseVisualStyleBackColor = False
        '
        'Group
        '
        Me.Group.DataPropertyName = "Group"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Group.DefaultCellStyle = DataGridViewCellStyle2
        Me.Group.HeaderText = "T"
        Me.Group.MinimumWidth = 30
        Me.Group.Name = "Group"
        Me.Group.Visible = False
        Me.Group.Width = 30
        '
        'WptDataGridViewTextBoxColumn
        '
        Me.WptDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.WptDataGridViewTextBoxColumn.DataPropertyName = "Wpt"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.WptDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.WptDataGridViewTextBoxColumn.HeaderText = "Wpt"
        Me.WptDataGridViewTextBoxColumn.MinimumWidth = 80
        Me.WptDataGridViewTextBoxColumn.Name = "WptDataGridViewTextBoxColumn"
        Me.WptDataGridViewTextBoxColumn.Width = 80
        '
        'utm
        '
        Me.utm.DataPropertyName = "utm"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.utm.DefaultCellStyle = DataGridViewCellStyle4
        Me.utm.HeaderText = "Grid"
        Me.utm.MinimumWidth = 100
        Me.utm.Name = "utm"
        Me.utm.Width = 150
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Group"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Group"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 150
        '
        'Wpt
        '
        Me.Wpt.DataPropertyName = "Wpt"
        Me.Wpt.HeaderText = "Wpt"
        Me.Wpt.MinimumWidth = 80
        Me.Wpt.Name = "Wpt"
        Me.Wpt.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "utm"
        Me.DataGridViewTextBoxColumn2.HeaderText = "utm"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "Group"
        Me.Column1.HeaderText = "Column1"
        Me.Column1.MinimumWidth = 8
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Wpt"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Wpt"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "Group"
        Me.Column2.HeaderText = "Column2"
        Me.Column2.MinimumWidth = 8
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Wpt"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Wpt"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'tlp
        '
        Me.tlp.AutoSize = True
        Me.tlp.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlp.ColumnCount = 4
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlp.Controls.Add(Me.TB5, 0, 1)
        Me.tlp.Controls.Add(Me.wptID_CB, 0, 7)
        Me.tlp.Controls.Add(Me.TR1, 1, 3)
        Me.tlp.Controls.Add(Me.taColour, 0, 6)
        Me.tlp.Controls.Add(Me.taskDGV, 0, 10)
        Me.tlp.Controls.Add(Me.TB6, 1, 1)
        Me.tlp.Controls.Add(Me.TR2, 1, 4)
        Me.tlp.Controls.Add(Me.TB7, 2, 1)
        Me.tlp.Controls.Add(Me.TR3, 1, 5)
        Me.tlp.Controls.Add(Me.TB8, 3, 1)
        Me.tlp.Controls.Add(Me.TB4, 3, 0)
        Me.tlp.Controls.Add(Me.TR4, 1, 6)
        Me.tlp.Controls.Add(Me.TB3, 2, 0)
        Me.tlp.Controls.Add(Me.TB2, 1, 0)
        Me.tlp.Controls.Add(Me.TB1, 0, 0)
        Me.tlp.Controls.Add(Me.radnote2, 1, 2)
        Me.tlp.Controls.Add(Me.wptFollow, 2, 7)
        Me.tlp.Controls.Add(Me.ringBTN, 3, 3)
        Me.tlp.Controls.Add(Me.ArcBTN, 3, 4)
        Me.tlp.Controls.Add(Me.clrBTN, 3, 5)
        Me.tlp.Controls.Add(Me.keyBTN, 3, 6)
        Me.tlp.Controls.Add(Me.wptSel1, 0, 8)
        Me.tlp.Controls.Add(Me.RowDeleteBTN, 0, 9)
        Me.tlp.Controls.Add(Me.DeleteAllBTN, 2, 9)
        Me.tlp.Controls.Add(Me.taWidth, 0, 2)
        Me.tlp.Location = New System.Drawing.Point(5, 5)
        Me.tlp.Margin = New System.Windows.Forms.Padding(2)
        Me.tlp.MaximumSize = New System.Drawing.Size(180, 0)
        Me.tlp.Name = "tlp"
        Me.tlp.RowCount = 11
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlp.Size = New System.Drawing.Size(180, 328)
        Me.tlp.TabIndex = 143
        '
        'wptID_CB
        '
        Me.wptID_CB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wptID_CB.AutoSize = True
        Me.tlp.SetColumnSpan(Me.wptID_CB, 2)
        Me.wptID_CB.Location = New System.Drawing.Point(3, 193)
        Me.wptID_CB.Name = "wptID_CB"
        Me.wptID_CB.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.wptID_CB.Size = New System.Drawing.Size(84, 20)
        Me.wptID_CB.TabIndex = 80
        Me.wptID_CB.TabStop = False
        Me.wptID_CB.Text = " Markers"
        Me.wptID_CB.UseVisualStyleBackColor = True
        '
        'TR1
        '
        Me.TR1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TR1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlp.SetColumnSpan(Me.TR1, 2)
        Me.TR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TR1.Location = New System.Drawing.Point(48, 89)
        Me.TR1.Name = "TR1"
        Me.TR1.Size = New System.Drawing.Size(84, 23)
        Me.TR1.TabIndex = 0
        Me.TR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'taColour
        '
        Me.taColour.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.taColour.AutoSize = True
        Me.taColour.BackColor = System.Drawing.Color.Fuchsia
        Me.taColour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.taColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taColour.ForeColor = System.Drawing.SystemColors.Control
        Me.taColour.Location = New System.Drawing.Point(3, 167)
        Me.taColour.Margin = New System.Windows.Forms.Padding(3)
        Me.taColour.MinimumSize = New System.Drawing.Size(22, 21)
        Me.taColour.Name = "taColour"
        Me.taColour.Size = New System.Drawing.Size(39, 21)
        Me.taColour.TabIndex = 61
        Me.taColour.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TR2
        '
        Me.TR2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TR2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlp.SetColumnSpan(Me.TR2, 2)
        Me.TR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TR2.Location = New System.Drawing.Point(48, 115)
        Me.TR2.Name = "TR2"
        Me.TR2.Size = New System.Drawing.Size(84, 23)
        Me.TR2.TabIndex = 1
        Me.TR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR3
        '
        Me.TR3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TR3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlp.SetColumnSpan(Me.TR3, 2)
        Me.TR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TR3.Location = New System.Drawing.Point(48, 141)
        Me.TR3.Name = "TR3"
        Me.TR3.Size = New System.Drawing.Size(84, 23)
        Me.TR3.TabIndex = 2
        Me.TR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR4
        '
        Me.TR4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TR4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlp.SetColumnSpan(Me.TR4, 2)
        Me.TR4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TR4.Location = New System.Drawing.Point(48, 167)
        Me.TR4.Name = "TR4"
        Me.TR4.Size = New System.Drawing.Size(84, 23)
        Me.TR4.TabIndex = 3
        Me.TR4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'radnote2
        '
        Me.radnote2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.radnote2.AutoSize = True
        Me.tlp.SetColumnSpan(Me.radnote2, 3)
        Me.radnote2.Location = New System.Drawing.Point(46, 60)
        Me.radnote2.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.radnote2.Name = "radnote2"
        Me.radnote2.Size = New System.Drawing.Size(134, 26)
        Me.radnote2.TabIndex = 138
        Me.radnote2.Text = "Radius in Km"
        Me.radnote2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'wptFollow
        '
        Me.wptFollow.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wptFollow.AutoSize = True
        Me.tlp.SetColumnSpan(Me.wptFollow, 2)
        Me.wptFollow.Location = New System.Drawing.Point(93, 193)
        Me.wptFollow.Name = "wptFollow"
        Me.wptFollow.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.wptFollow.Size = New System.Drawing.Size(84, 20)
        Me.wptFollow.TabIndex = 139
        Me.wptFollow.TabStop = False
        Me.wptFollow.Text = "Follow me"
        Me.wptFollow.UseVisualStyleBackColor = True
        '
        'ringBTN
        '
        Me.ringBTN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ringBTN.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ringBTN.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ringBTN.BackgroundImage = My.Resources.Resources.TargetRings
        Me.ringBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ringBTN.FlatAppearance.BorderSize = 0
        Me.ringBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.ringBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.ringBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ringBTN.Location = New System.Drawing.Point(137, 88)
        Me.ringBTN.Margin = New System.Windows.Forms.Padding(2)
        Me.ringBTN.MinimumSize = New System.Drawing.Size(25, 25)
        Me.ringBTN.Name = "ringBTN"
        Me.ringBTN.Size = New System.Drawing.Size(41, 25)
        Me.ringBTN.TabIndex = 133
        Me.ringBTN.TabStop = False
        Me.ringBTN.UseVisualStyleBackColor = False
        '
        'ArcBTN
        '
        Me.ArcBTN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ArcBTN.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ArcBTN.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ArcBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ArcBTN.FlatAppearance.BorderSize = 0
        Me.ArcBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.ArcBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.ArcBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ArcBTN.Image = CType(resources.GetObject("ArcBTN.Image"), System.Drawing.Image)
        Me.ArcBTN.Location = New System.Drawing.Point(137, 114)
        Me.ArcBTN.Margin = New System.Windows.Forms.Padding(2)
        Me.ArcBTN.MinimumSize = New System.Drawing.Size(25, 25)
        Me.ArcBTN.Name = "ArcBTN"
        Me.ArcBTN.Size = New System.Drawing.Size(41, 25)
        Me.ArcBTN.TabIndex = 134
        Me.ArcBTN.TabStop = False
        Me.ArcBTN.UseVisualStyleBackColor = False
        '
        'clrBTN
        '
        Me.clrBTN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clrBTN.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.clrBTN.BackColor = System.Drawing.Color.LightSteelBlue
        Me.clrBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.clrBTN.FlatAppearance.BorderSize = 0
        Me.clrBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.clrBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.clrBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.clrBTN.Image = My.Resources.Resources.small_X
        Me.clrBTN.Location = New System.Drawing.Point(137, 140)
        Me.clrBTN.Margin = New System.Windows.Forms.Padding(2)
        Me.clrBTN.MinimumSize = New System.Drawing.Size(25, 25)
        Me.clrBTN.Name = "clrBTN"
        Me.clrBTN.Size = New System.Drawing.Size(41, 25)
        Me.clrBTN.TabIndex = 130
        Me.clrBTN.TabStop = False
        Me.clrBTN.UseVisualStyleBackColor = False
        '
        'keyBTN
        '
        Me.keyBTN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.keyBTN.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.keyBTN.BackColor = System.Drawing.Color.LightSteelBlue
        Me.keyBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.keyBTN.FlatAppearance.BorderSize = 0
        Me.keyBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.keyBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.keyBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.keyBTN.Image = My.Resources.Resources.keypad
        Me.keyBTN.Location = New System.Drawing.Point(137, 166)
        Me.keyBTN.Margin = New System.Windows.Forms.Padding(2)
        Me.keyBTN.MinimumSize = New System.Drawing.Size(25, 25)
        Me.keyBTN.Name = "keyBTN"
        Me.keyBTN.Size = New System.Drawing.Size(41, 25)
        Me.keyBTN.TabIndex = 131
        Me.keyBTN.TabStop = False
        Me.keyBTN.UseVisualStyleBackColor = False
        '
        'taWidth
        '
        Me.taWidth.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.taWidth.LargeChange = 1
        Me.taWidth.Location = New System.Drawing.Point(3, 63)
        Me.taWidth.Maximum = 6
        Me.taWidth.Minimum = 1
        Me.taWidth.Name = "taWidth"
        Me.taWidth.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tlp.SetRowSpan(Me.taWidth, 4)
        Me.taWidth.Size = New System.Drawing.Size(39, 98)
        Me.taWidth.TabIndex = 122
        Me.taWidth.TabStop = False
        Me.taWidth.TickStyle = System.Windows.Forms.TickStyle.None
        Me.taWidth.Value = 1
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(68, 57)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 52)
        Me.Button1.TabIndex = 83
        Me.Button1.TabStop = False
        Me.Button1.Text = "Select WPT"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(79, 27)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(60, 23)
        Me.TextBox1.TabIndex = 104
        Me.TextBox1.TabStop = False
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(79, 1)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(60, 23)
        Me.TextBox2.TabIndex = 67
        Me.TextBox2.TabStop = False
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.taskWptName)
        Me.Panel1.Controls.Add(Me.trackfileNo)
        Me.Panel1.Controls.Add(Me.taskWpt8Fig)
        Me.Panel1.Controls.Add(Me.RadNote)
        Me.Panel1.Controls.Add(Me.output)
        Me.Panel1.Controls.Add(Me.taskNo)
        Me.Panel1.Location = New System.Drawing.Point(190, 242)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(158, 229)
        Me.Panel1.TabIndex = 144
        Me.Panel1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(14, 118)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 26)
        Me.Button2.TabIndex = 147
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.LatDataGridViewTextBoxColumn, Me.LonDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.RingsBS
        Me.DataGridView1.Location = New System.Drawing.Point(80, 118)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(67, 99)
        Me.DataGridView1.TabIndex = 146
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "TaskNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "TaskNo"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Wpt"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Wpt"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'LatDataGridViewTextBoxColumn
        '
        Me.LatDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LatDataGridViewTextBoxColumn.DataPropertyName = "Lat"
        Me.LatDataGridViewTextBoxColumn.HeaderText = "Lat"
        Me.LatDataGridViewTextBoxColumn.Name = "LatDataGridViewTextBoxColumn"
        '
        'LonDataGridViewTextBoxColumn
        '
        Me.LonDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LonDataGridViewTextBoxColumn.DataPropertyName = "Lon"
        Me.LonDataGridViewTextBoxColumn.HeaderText = "Lon"
        Me.LonDataGridViewTextBoxColumn.Name = "LonDataGridViewTextBoxColumn"
        '
        'WptBindingSource
        '
        Me.WptBindingSource.DataMember = "wpt"
        Me.WptBindingSource.DataSource = Me.FWinds1
        '
        'FWinds1
        '
        Me.FWinds1.DataSetName = "fWinds"
        Me.FWinds1.Locale = New System.Globalization.CultureInfo("en")
        Me.FWinds1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KeypadFLP
        '
        Me.KeypadFLP.AutoSize = True
        Me.KeypadFLP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KeypadFLP.BackColor = System.Drawing.Color.Transparent
        Me.KeypadFLP.Controls.Add(Me.key1)
        Me.KeypadFLP.Controls.Add(Me.key2)
        Me.KeypadFLP.Controls.Add(Me.key3)
        Me.KeypadFLP.Controls.Add(Me.key4)
        Me.KeypadFLP.Controls.Add(Me.key5)
        Me.KeypadFLP.Controls.Add(Me.key6)
        Me.KeypadFLP.Controls.Add(Me.key7)
        Me.KeypadFLP.Controls.Add(Me.key8)
        Me.KeypadFLP.Controls.Add(Me.key9)
        Me.KeypadFLP.Controls.Add(Me.keyCA)
        Me.KeypadFLP.Controls.Add(Me.key0)
        Me.KeypadFLP.Controls.Add(Me.keyDec)
        Me.KeypadFLP.Controls.Add(Me.keyTab)
        Me.KeypadFLP.Controls.Add(Me.keyCLR)
        Me.KeypadFLP.Controls.Add(Me.Label3)
        Me.KeypadFLP.Controls.Add(Me.ComboBox1)
        Me.KeypadFLP.Location = New System.Drawing.Point(190, 5)
        Me.KeypadFLP.MaximumSize = New System.Drawing.Size(110, 500)
        Me.KeypadFLP.MinimumSize = New System.Drawing.Size(100, 200)
        Me.KeypadFLP.Name = "KeypadFLP"
        Me.KeypadFLP.Padding = New System.Windows.Forms.Padding(2)
        Me.KeypadFLP.Size = New System.Drawing.Size(106, 231)
        Me.KeypadFLP.TabIndex = 145
        Me.KeypadFLP.Visible = False
        '
        'key1
        '
        Me.key1.AutoSize = True
        Me.key1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key1.Location = New System.Drawing.Point(4, 4)
        Me.key1.Margin = New System.Windows.Forms.Padding(2)
        Me.key1.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key1.Name = "key1"
        Me.key1.Size = New System.Drawing.Size(30, 34)
        Me.key1.TabIndex = 97
        Me.key1.Text = "1"
        Me.key1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key2
        '
        Me.key2.AutoSize = True
        Me.key2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key2.Location = New System.Drawing.Point(38, 4)
        Me.key2.Margin = New System.Windows.Forms.Padding(2)
        Me.key2.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key2.Name = "key2"
        Me.key2.Size = New System.Drawing.Size(30, 34)
        Me.key2.TabIndex = 98
        Me.key2.Text = "2"
        Me.key2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key3
        '
        Me.key3.AutoSize = True
        Me.key3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key3.Location = New System.Drawing.Point(72, 4)
        Me.key3.Margin = New System.Windows.Forms.Padding(2)
        Me.key3.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key3.Name = "key3"
        Me.key3.Size = New System.Drawing.Size(30, 34)
        Me.key3.TabIndex = 99
        Me.key3.Text = "3"
        Me.key3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key4
        '
        Me.key4.AutoSize = True
        Me.key4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key4.Location = New System.Drawing.Point(4, 42)
        Me.key4.Margin = New System.Windows.Forms.Padding(2)
        Me.key4.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key4.Name = "key4"
        Me.key4.Size = New System.Drawing.Size(30, 34)
        Me.key4.TabIndex = 100
        Me.key4.Text = "4"
        Me.key4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key5
        '
        Me.key5.AutoSize = True
        Me.key5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key5.Location = New System.Drawing.Point(38, 42)
        Me.key5.Margin = New System.Windows.Forms.Padding(2)
        Me.key5.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key5.Name = "key5"
        Me.key5.Size = New System.Drawing.Size(30, 34)
        Me.key5.TabIndex = 101
        Me.key5.Text = "5"
        Me.key5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key6
        '
        Me.key6.AutoSize = True
        Me.key6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key6.Location = New System.Drawing.Point(72, 42)
        Me.key6.Margin = New System.Windows.Forms.Padding(2)
        Me.key6.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key6.Name = "key6"
        Me.key6.Size = New System.Drawing.Size(30, 34)
        Me.key6.TabIndex = 102
        Me.key6.Text = "6"
        Me.key6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key7
        '
        Me.key7.AutoSize = True
        Me.key7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key7.Location = New System.Drawing.Point(4, 80)
        Me.key7.Margin = New System.Windows.Forms.Padding(2)
        Me.key7.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key7.Name = "key7"
        Me.key7.Size = New System.Drawing.Size(30, 34)
        Me.key7.TabIndex = 103
        Me.key7.Text = "7"
        Me.key7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key8
        '
        Me.key8.AutoSize = True
        Me.key8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key8.Location = New System.Drawing.Point(38, 80)
        Me.key8.Margin = New System.Windows.Forms.Padding(2)
        Me.key8.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key8.Name = "key8"
        Me.key8.Size = New System.Drawing.Size(30, 34)
        Me.key8.TabIndex = 104
        Me.key8.Text = "8"
        Me.key8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key9
        '
        Me.key9.AutoSize = True
        Me.key9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key9.Location = New System.Drawing.Point(72, 80)
        Me.key9.Margin = New System.Windows.Forms.Padding(2)
        Me.key9.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key9.Name = "key9"
        Me.key9.Size = New System.Drawing.Size(30, 34)
        Me.key9.TabIndex = 105
        Me.key9.Text = "9"
        Me.key9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keyCA
        '
        Me.keyCA.AutoSize = True
        Me.keyCA.BackColor = System.Drawing.Color.LightSteelBlue
        Me.keyCA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.keyCA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyCA.Location = New System.Drawing.Point(4, 118)
        Me.keyCA.Margin = New System.Windows.Forms.Padding(2)
        Me.keyCA.MinimumSize = New System.Drawing.Size(30, 34)
        Me.keyCA.Name = "keyCA"
        Me.keyCA.Size = New System.Drawing.Size(30, 34)
        Me.keyCA.TabIndex = 109
        Me.keyCA.Text = "X"
        Me.keyCA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key0
        '
        Me.key0.AutoSize = True
        Me.key0.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key0.Location = New System.Drawing.Point(38, 118)
        Me.key0.Margin = New System.Windows.Forms.Padding(2)
        Me.key0.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key0.Name = "key0"
        Me.key0.Size = New System.Drawing.Size(30, 34)
        Me.key0.TabIndex = 106
        Me.key0.Text = "0"
        Me.key0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keyDec
        '
        Me.keyDec.AutoSize = True
        Me.keyDec.BackColor = System.Drawing.Color.LightSteelBlue
        Me.keyDec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.keyDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyDec.Location = New System.Drawing.Point(72, 118)
        Me.keyDec.Margin = New System.Windows.Forms.Padding(2)
        Me.keyDec.MinimumSize = New System.Drawing.Size(30, 34)
        Me.keyDec.Name = "keyDec"
        Me.keyDec.Size = New System.Drawing.Size(30, 34)
        Me.keyDec.TabIndex = 110
        Me.keyDec.Text = "."
        Me.keyDec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keyTab
        '
        Me.keyTab.AutoSize = True
        Me.keyTab.BackColor = System.Drawing.Color.LightSteelBlue
        Me.keyTab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.keyTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyTab.Location = New System.Drawing.Point(4, 156)
        Me.keyTab.Margin = New System.Windows.Forms.Padding(2)
        Me.keyTab.MinimumSize = New System.Drawing.Size(98, 22)
        Me.keyTab.Name = "keyTab"
        Me.keyTab.Size = New System.Drawing.Size(98, 22)
        Me.keyTab.TabIndex = 115
        Me.keyTab.Text = "Next"
        Me.keyTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keyCLR
        '
        Me.keyCLR.AutoSize = True
        Me.keyCLR.BackColor = System.Drawing.Color.LightSteelBlue
        Me.keyCLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.keyCLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyCLR.Location = New System.Drawing.Point(4, 184)
        Me.keyCLR.Margin = New System.Windows.Forms.Padding(2, 4, 2, 2)
        Me.keyCLR.MinimumSize = New System.Drawing.Size(98, 22)
        Me.keyCLR.Name = "keyCLR"
        Me.keyCLR.Size = New System.Drawing.Size(98, 22)
        Me.keyCLR.TabIndex = 116
        Me.keyCLR.Text = "CLR Form"
        Me.keyCLR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 212)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 137
        Me.Label3.Text = "Units :"
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ComboBox1.AutoCompleteCustomSource.AddRange(New String() {"90 Down", "0 Down"})
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "taskUnits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"M", "Km", "Nm"})
        Me.ComboBox1.Location = New System.Drawing.Point(43, 208)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox1.MaximumSize = New System.Drawing.Size(60, 0)
        Me.ComboBox1.MinimumSize = New System.Drawing.Size(60, 0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox1.TabIndex = 225
        Me.ComboBox1.TabStop = False
        '
        'Tasks2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1230, 518)
        Me.Controls.Add(Me.KeypadFLP)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.tlp)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "LP_tasks", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Location = My.MySettings.Default.LP_tasks
        Me.Name = "Tasks2"
        Me.Text = "Task 1"
        CType(Me.taskDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RingsBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FWinds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlp.ResumeLayout(False)
        Me.tlp.PerformLayout()
        CType(Me.taWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FWinds1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KeypadFLP.ResumeLayout(False)
        Me.KeypadFLP.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents taskDGV As System.Windows.Forms.DataGridView
    Friend WithEvents RingsBS As System.Windows.Forms.BindingSource
    Friend WithEvents FigDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FWinds As oziTarget.fWinds
    Friend WithEvents wptSel1 As System.Windows.Forms.Button
    Friend WithEvents taskWptName As System.Windows.Forms.TextBox
    Friend WithEvents taskWpt8Fig As System.Windows.Forms.TextBox
    Friend WithEvents output As System.Windows.Forms.TextBox
    Friend WithEvents taskNo As System.Windows.Forms.TextBox
    Friend WithEvents RadNote As System.Windows.Forms.TextBox
    Friend WithEvents trackfileNo As System.Windows.Forms.TextBox
    Friend WithEvents DeleteAllBTN As System.Windows.Forms.Button
    Friend WithEvents RowDeleteBTN As System.Windows.Forms.Button
    Friend WithEvents TB5 As System.Windows.Forms.Button
    Friend WithEvents TB6 As System.Windows.Forms.Button
    Friend WithEvents TB7 As System.Windows.Forms.Button
    Friend WithEvents TB4 As System.Windows.Forms.Button
    Friend WithEvents TB1 As System.Windows.Forms.Button
    Friend WithEvents TB2 As System.Windows.Forms.Button
    Friend WithEvents TB8 As System.Windows.Forms.Button
    Friend WithEvents TB3 As System.Windows.Forms.Button
    Friend WithEvents Group As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WptDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents utm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wpt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tlp As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TR1 As System.Windows.Forms.TextBox
    Friend WithEvents TR2 As System.Windows.Forms.TextBox
    Friend WithEvents TR3 As System.Windows.Forms.TextBox
    Friend WithEvents wptFollow As System.Windows.Forms.CheckBox
    Friend WithEvents TR4 As System.Windows.Forms.TextBox
    Friend WithEvents taColour As System.Windows.Forms.Label
    Friend WithEvents taWidth As System.Windows.Forms.TrackBar
    Friend WithEvents keyBTN As System.Windows.Forms.Button
    Friend WithEvents clrBTN As System.Windows.Forms.Button
    Friend WithEvents ArcBTN As System.Windows.Forms.Button
    Friend WithEvents ringBTN As System.Windows.Forms.Button
    Friend WithEvents radnote2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents wptID_CB As System.Windows.Forms.CheckBox
    Friend WithEvents KeypadFLP As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents key1 As System.Windows.Forms.Label
    Friend WithEvents key2 As System.Windows.Forms.Label
    Friend WithEvents key3 As System.Windows.Forms.Label
    Friend WithEvents key4 As System.Windows.Forms.Label
    Friend WithEvents key5 As System.Windows.Forms.Label
    Friend WithEvents key6 As System.Windows.Forms.Label
    Friend WithEvents key7 As System.Windows.Forms.Label
    Friend WithEvents key8 As System.Windows.Forms.Label
    Friend WithEvents key9 As System.Windows.Forms.Label
    Friend WithEvents keyCA As System.Windows.Forms.Label
    Friend WithEvents key0 As System.Windows.Forms.Label
    Friend WithEvents keyDec As System.Windows.Forms.Label
    Friend WithEvents keyTab As System.Windows.Forms.Label
    Friend WithEvents keyCLR As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TaskNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dWpt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dLat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dLon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UtmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents followTimer As System.Windows.Forms.Timer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents WptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FWinds1 As oziTarget.fWinds
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
