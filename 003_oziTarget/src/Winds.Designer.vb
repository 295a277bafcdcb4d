Partial Class Winds
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Winds))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.dgv2 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AltUnitsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpdUnitsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DirToFromDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DirMagTrueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AglAmslDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ElevationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.wRSbs = New System.Windows.Forms.BindingSource(Me.components)
        Me.Windreader1 = New oziTarget.windreader()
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
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.keyDel = New System.Windows.Forms.Label()
        Me.keyAdd = New System.Windows.Forms.Label()
        Me.key_Up = New System.Windows.Forms.Label()
        Me.key_Left = New System.Windows.Forms.Label()
        Me.key_Right = New System.Windows.Forms.Label()
        Me.key_Down = New System.Windows.Forms.Label()
        Me.keyTab = New System.Windows.Forms.Label()
        Me.settingsP = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.WindP_TrkColour = New System.Windows.Forms.Label()
        Me.WindP_TrkWidth = New System.Windows.Forms.TrackBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.WindP_Vspd = New System.Windows.Forms.NumericUpDown()
        Me.OTMV = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.listShort = New System.Windows.Forms.Button()
        Me.listLong = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.OnOffBTN2 = New OnOFF.onOffBTN()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.WindLineLength = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.taWidth = New System.Windows.Forms.TrackBar()
        Me.fwLineC = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.OnOffBTN1 = New OnOFF.onOffBTN()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.WindsD_TF = New System.Windows.Forms.Label()
        Me.WindsD_MT = New System.Windows.Forms.Label()
        Me.WindsD_Mv = New System.Windows.Forms.Label()
        Me.WindsD_Elev = New System.Windows.Forms.Label()
        Me.WindsD_Agl = New System.Windows.Forms.Label()
        Me.WindsD_Alt = New System.Windows.Forms.Label()
        Me.WindsD_Spd = New System.Windows.Forms.Label()
        Me.winds_iD = New System.Windows.Forms.TextBox()
        Me.winds_elev = New System.Windows.Forms.TextBox()
        Me.winds_MV = New System.Windows.Forms.TextBox()
        Me.convertBtn = New System.Windows.Forms.Button()
        Me.ConvertSpd = New System.Windows.Forms.Button()
        Me.ConvertAltUnits = New System.Windows.Forms.Button()
        Me.ConvertAgl = New System.Windows.Forms.Button()
        Me.ConvetMT = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UnitsConv = New OnOFF.onOffBTN()
        Me.WindP_DrawCB = New System.Windows.Forms.ComboBox()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.windsContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IncreaseListSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DecreaseListSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearAllWindsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.loadRefresh = New System.Windows.Forms.Button()
        Me.loadBtn = New System.Windows.Forms.Button()
        Me.currentIcon = New System.Windows.Forms.Button()
        Me.wptIcon = New System.Windows.Forms.Button()
        Me.keypadBtn = New System.Windows.Forms.Button()
        Me.clearIcon = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.autoColourBtn = New System.Windows.Forms.Button()
        Me.rowClearAllBtn = New System.Windows.Forms.Button()
        Me.rowSelectAllBtn = New System.Windows.Forms.Button()
        Me.rowDeleteBtn = New System.Windows.Forms.Button()
        Me.rowAddBtn = New System.Windows.Forms.Button()
        Me.settingsBtn = New System.Windows.Forms.Button()
        Me.keyCLRform = New System.Windows.Forms.Label()
        Me.WindP_Locate = New System.Windows.Forms.Button()
        Me.WindP_Redraw = New System.Windows.Forms.Button()
        Me.WindP_Clear = New System.Windows.Forms.Button()
        Me.wp1_btn = New System.Windows.Forms.Button()
        Me.wp2_btn = New System.Windows.Forms.Button()
        Me.wp3_btn = New System.Windows.Forms.Button()
        Me.wp4_btn = New System.Windows.Forms.Button()
        Me.BTN_GetFW = New System.Windows.Forms.Button()
        Me.WindP_Add = New OnOFF.onOffBTN()
        Me.Load1 = New System.Windows.Forms.Button()
        Me.Load2 = New System.Windows.Forms.Button()
        Me.Load3 = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TLP1 = New System.Windows.Forms.TableLayoutPanel()
        Me.AddNewBtn = New OnOFF.onOffBTN()
        Me.Winds_id_Lbl = New System.Windows.Forms.Label()
        Me.WindPathTbl = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.WindPathLbl = New System.Windows.Forms.Label()
        Me.windsDGV = New System.Windows.Forms.DataGridView()
        Me.Colour = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Selected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Alt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dir = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.wRbs = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        CType(Me.dgv2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wRSbs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Windreader1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KeypadFLP.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.settingsP.SuspendLayout()
        CType(Me.WindP_TrkWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WindP_Vspd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.WindLineLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.taWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.windsContextMenu.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.TLP1.SuspendLayout()
        Me.WindPathTbl.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.windsDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wRbs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1, 322)
        Me.Label4.Margin = New System.Windows.Forms.Padding(1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 13)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "Scale (Km)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Button4
        '
        Me.Button4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(330, 2)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.MinimumSize = New System.Drawing.Size(10, 10)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(45, 594)
        Me.Button4.TabIndex = 254
        Me.Button4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button4, "Undo clear data")
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'dgv2
        '
        Me.dgv2.AllowUserToAddRows = False
        Me.dgv2.AllowUserToDeleteRows = False
        Me.dgv2.AutoGenerateColumns = False
        Me.dgv2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.AltUnitsDataGridViewTextBoxColumn, Me.SpdUnitsDataGridViewTextBoxColumn, Me.DirToFromDataGridViewTextBoxColumn, Me.DirMagTrueDataGridViewTextBoxColumn, Me.AglAmslDataGridViewTextBoxColumn, Me.ElevationDataGridViewTextBoxColumn})
        Me.dgv2.DataSource = Me.wRSbs
        Me.dgv2.Location = New System.Drawing.Point(379, 2)
        Me.dgv2.Margin = New System.Windows.Forms.Padding(2)
        Me.dgv2.Name = "dgv2"
        Me.dgv2.RowHeadersVisible = False
        Me.dgv2.RowHeadersWidth = 62
        Me.dgv2.RowTemplate.Height = 28
        Me.dgv2.Size = New System.Drawing.Size(558, 114)
        Me.dgv2.TabIndex = 143
        Me.dgv2.Visible = False
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.MinimumWidth = 60
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Width = 60
        '
        'AltUnitsDataGridViewTextBoxColumn
        '
        Me.AltUnitsDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AltUnitsDataGridViewTextBoxColumn.DataPropertyName = "AltUnits"
        Me.AltUnitsDataGridViewTextBoxColumn.HeaderText = "AltUnits"
        Me.AltUnitsDataGridViewTextBoxColumn.MinimumWidth = 60
        Me.AltUnitsDataGridViewTextBoxColumn.Name = "AltUnitsDataGridViewTextBoxColumn"
        Me.AltUnitsDataGridViewTextBoxColumn.Width = 68
        '
        'SpdUnitsDataGridViewTextBoxColumn
        '
        Me.SpdUnitsDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.SpdUnitsDataGridViewTextBoxColumn.DataPropertyName = "SpdUnits"
        Me.SpdUnitsDataGridViewTextBoxColumn.HeaderText = "SpdUnits"
        Me.SpdUnitsDataGridViewTextBoxColumn.MinimumWidth = 60
        Me.SpdUnitsDataGridViewTextBoxColumn.Name = "SpdUnitsDataGridViewTextBoxColumn"
        Me.SpdUnitsDataGridViewTextBoxColumn.Width = 75
        '
        'DirToFromDataGridViewTextBoxColumn
        '
        Me.DirToFromDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DirToFromDataGridViewTextBoxColumn.DataPropertyName = "DirToFrom"
        Me.DirToFromDataGridViewTextBoxColumn.HeaderText = "DirToFrom"
        Me.DirToFromDataGridViewTextBoxColumn.MinimumWidth = 60
        Me.DirToFromDataGridViewTextBoxColumn.Name = "DirToFromDataGridViewTextBoxColumn"
        Me.DirToFromDataGridViewTextBoxColumn.Width = 81
        '
        'DirMagTrueDataGridViewTextBoxColumn
        '
        Me.DirMagTrueDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DirMagTrueDataGridViewTextBoxColumn.DataPropertyName = "DirMagTrue"
        Me.DirMagTrueDataGridViewTextBoxColumn.HeaderText = "DirMagTrue"
        Me.DirMagTrueDataGridViewTextBoxColumn.MinimumWidth = 60
        Me.DirMagTrueDataGridViewTextBoxColumn.Name = "DirMagTrueDataGridViewTextBoxColumn"
        Me.DirMagTrueDataGridViewTextBoxColumn.Width = 88
        '
        'AglAmslDataGridViewTextBoxColumn
        '
        Me.AglAmslDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AglAmslDataGridViewTextBoxColumn.DataPropertyName = "AglAmsl"
        Me.AglAmslDataGridViewTextBoxColumn.HeaderText = "AglAmsl"
        Me.AglAmslDataGridViewTextBoxColumn.MinimumWidth = 60
        Me.AglAmslDataGridViewTextBoxColumn.Name = "AglAmslDataGridViewTextBoxColumn"
        Me.AglAmslDataGridViewTextBoxColumn.Width = 69
        '
        'ElevationDataGridViewTextBoxColumn
        '
        Me.ElevationDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ElevationDataGridViewTextBoxColumn.DataPropertyName = "Elevation"
        Me.ElevationDataGridViewTextBoxColumn.HeaderText = "Elevation"
        Me.ElevationDataGridViewTextBoxColumn.MinimumWidth = 60
        Me.ElevationDataGridViewTextBoxColumn.Name = "ElevationDataGridViewTextBoxColumn"
        Me.ElevationDataGridViewTextBoxColumn.Width = 76
        '
        'wRSbs
        '
        Me.wRSbs.DataMember = "wRs"
        Me.wRSbs.DataSource = Me.Windreader1
        '
        'Windreader1
        '
        Me.Windreader1.DataSetName = "windreader"
        Me.Windreader1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.KeypadFLP.Controls.Add(Me.Panel4)
        Me.KeypadFLP.Controls.Add(Me.keyTab)
        Me.KeypadFLP.Location = New System.Drawing.Point(3, 3)
        Me.KeypadFLP.MaximumSize = New System.Drawing.Size(110, 500)
        Me.KeypadFLP.MinimumSize = New System.Drawing.Size(100, 200)
        Me.KeypadFLP.Name = "KeypadFLP"
        Me.KeypadFLP.Padding = New System.Windows.Forms.Padding(2)
        Me.KeypadFLP.Size = New System.Drawing.Size(108, 254)
        Me.KeypadFLP.TabIndex = 137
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
        'Panel4
        '
        Me.Panel4.AutoSize = True
        Me.Panel4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel4.Controls.Add(Me.keyDel)
        Me.Panel4.Controls.Add(Me.keyAdd)
        Me.Panel4.Controls.Add(Me.key_Up)
        Me.Panel4.Controls.Add(Me.key_Left)
        Me.Panel4.Controls.Add(Me.key_Right)
        Me.Panel4.Controls.Add(Me.key_Down)
        Me.Panel4.Location = New System.Drawing.Point(4, 158)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(100, 66)
        Me.Panel4.TabIndex = 141
        '
        'keyDel
        '
        Me.keyDel.AutoSize = True
        Me.keyDel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.keyDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.keyDel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyDel.Location = New System.Drawing.Point(68, 34)
        Me.keyDel.Margin = New System.Windows.Forms.Padding(2)
        Me.keyDel.MinimumSize = New System.Drawing.Size(30, 30)
        Me.keyDel.Name = "keyDel"
        Me.keyDel.Size = New System.Drawing.Size(30, 30)
        Me.keyDel.TabIndex = 112
        Me.keyDel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keyAdd
        '
        Me.keyAdd.AutoSize = True
        Me.keyAdd.BackColor = System.Drawing.Color.LightSteelBlue
        Me.keyAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.keyAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyAdd.Location = New System.Drawing.Point(0, 34)
        Me.keyAdd.Margin = New System.Windows.Forms.Padding(2)
        Me.keyAdd.MinimumSize = New System.Drawing.Size(30, 30)
        Me.keyAdd.Name = "keyAdd"
        Me.keyAdd.Size = New System.Drawing.Size(30, 30)
        Me.keyAdd.TabIndex = 111
        Me.keyAdd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key_Up
        '
        Me.key_Up.AutoSize = True
        Me.key_Up.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key_Up.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key_Up.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key_Up.Location = New System.Drawing.Point(34, 1)
        Me.key_Up.Margin = New System.Windows.Forms.Padding(2)
        Me.key_Up.MinimumSize = New System.Drawing.Size(30, 30)
        Me.key_Up.Name = "key_Up"
        Me.key_Up.Size = New System.Drawing.Size(30, 30)
        Me.key_Up.TabIndex = 110
        Me.key_Up.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key_Left
        '
        Me.key_Left.AutoSize = True
        Me.key_Left.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key_Left.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key_Left.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key_Left.Location = New System.Drawing.Point(0, 1)
        Me.key_Left.Margin = New System.Windows.Forms.Padding(2)
        Me.key_Left.MinimumSize = New System.Drawing.Size(30, 30)
        Me.key_Left.Name = "key_Left"
        Me.key_Left.Size = New System.Drawing.Size(30, 30)
        Me.key_Left.TabIndex = 109
        Me.key_Left.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key_Right
        '
        Me.key_Right.AutoSize = True
        Me.key_Right.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key_Right.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key_Right.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key_Right.Location = New System.Drawing.Point(68, 1)
        Me.key_Right.Margin = New System.Windows.Forms.Padding(2)
        Me.key_Right.MinimumSize = New System.Drawing.Size(30, 30)
        Me.key_Right.Name = "key_Right"
        Me.key_Right.Size = New System.Drawing.Size(30, 30)
        Me.key_Right.TabIndex = 108
        Me.key_Right.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key_Down
        '
        Me.key_Down.AutoSize = True
        Me.key_Down.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key_Down.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key_Down.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key_Down.Location = New System.Drawing.Point(34, 34)
        Me.key_Down.Margin = New System.Windows.Forms.Padding(2)
        Me.key_Down.MinimumSize = New System.Drawing.Size(30, 30)
        Me.key_Down.Name = "key_Down"
        Me.key_Down.Size = New System.Drawing.Size(30, 30)
        Me.key_Down.TabIndex = 107
        Me.key_Down.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keyTab
        '
        Me.keyTab.AutoSize = True
        Me.keyTab.BackColor = System.Drawing.Color.LightSteelBlue
        Me.keyTab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.keyTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyTab.Location = New System.Drawing.Point(4, 228)
        Me.keyTab.Margin = New System.Windows.Forms.Padding(2)
        Me.keyTab.MinimumSize = New System.Drawing.Size(98, 22)
        Me.keyTab.Name = "keyTab"
        Me.keyTab.Size = New System.Drawing.Size(98, 22)
        Me.keyTab.TabIndex = 115
        Me.keyTab.Text = "Next"
        Me.keyTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.keyTab.Visible = False
        '
        'settingsP
        '
        Me.settingsP.AutoSize = True
        Me.settingsP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.settingsP.ColumnCount = 3
        Me.settingsP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.settingsP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.settingsP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.settingsP.Controls.Add(Me.Button1, 2, 10)
        Me.settingsP.Controls.Add(Me.WindP_TrkColour, 2, 21)
        Me.settingsP.Controls.Add(Me.WindP_TrkWidth, 1, 20)
        Me.settingsP.Controls.Add(Me.Label2, 0, 18)
        Me.settingsP.Controls.Add(Me.Label20, 0, 20)
        Me.settingsP.Controls.Add(Me.WindP_Vspd, 1, 19)
        Me.settingsP.Controls.Add(Me.OTMV, 1, 10)
        Me.settingsP.Controls.Add(Me.TableLayoutPanel1, 1, 17)
        Me.settingsP.Controls.Add(Me.Label14, 0, 11)
        Me.settingsP.Controls.Add(Me.OnOffBTN2, 1, 14)
        Me.settingsP.Controls.Add(Me.Label16, 0, 14)
        Me.settingsP.Controls.Add(Me.Label13, 0, 7)
        Me.settingsP.Controls.Add(Me.Label12, 0, 6)
        Me.settingsP.Controls.Add(Me.Label11, 0, 5)
        Me.settingsP.Controls.Add(Me.Label10, 0, 4)
        Me.settingsP.Controls.Add(Me.Label1, 0, 0)
        Me.settingsP.Controls.Add(Me.Label9, 0, 3)
        Me.settingsP.Controls.Add(Me.Label3, 0, 8)
        Me.settingsP.Controls.Add(Me.Label6, 0, 9)
        Me.settingsP.Controls.Add(Me.Label15, 0, 16)
        Me.settingsP.Controls.Add(Me.Label8, 0, 17)
        Me.settingsP.Controls.Add(Me.Label4, 0, 12)
        Me.settingsP.Controls.Add(Me.WindLineLength, 1, 12)
        Me.settingsP.Controls.Add(Me.Label7, 0, 13)
        Me.settingsP.Controls.Add(Me.taWidth, 1, 13)
        Me.settingsP.Controls.Add(Me.fwLineC, 2, 14)
        Me.settingsP.Controls.Add(Me.Label17, 0, 15)
        Me.settingsP.Controls.Add(Me.OnOffBTN1, 1, 15)
        Me.settingsP.Controls.Add(Me.Label18, 0, 2)
        Me.settingsP.Controls.Add(Me.WindsD_TF, 1, 3)
        Me.settingsP.Controls.Add(Me.WindsD_MT, 1, 4)
        Me.settingsP.Controls.Add(Me.WindsD_Mv, 1, 9)
        Me.settingsP.Controls.Add(Me.WindsD_Elev, 1, 8)
        Me.settingsP.Controls.Add(Me.WindsD_Agl, 1, 7)
        Me.settingsP.Controls.Add(Me.WindsD_Alt, 1, 6)
        Me.settingsP.Controls.Add(Me.WindsD_Spd, 1, 5)
        Me.settingsP.Controls.Add(Me.winds_iD, 1, 2)
        Me.settingsP.Controls.Add(Me.winds_elev, 2, 8)
        Me.settingsP.Controls.Add(Me.winds_MV, 2, 9)
        Me.settingsP.Controls.Add(Me.convertBtn, 2, 3)
        Me.settingsP.Controls.Add(Me.ConvertSpd, 2, 5)
        Me.settingsP.Controls.Add(Me.ConvertAltUnits, 2, 6)
        Me.settingsP.Controls.Add(Me.ConvertAgl, 2, 7)
        Me.settingsP.Controls.Add(Me.ConvetMT, 2, 4)
        Me.settingsP.Controls.Add(Me.Label21, 0, 21)
        Me.settingsP.Controls.Add(Me.Label19, 0, 19)
        Me.settingsP.Controls.Add(Me.Label5, 0, 10)
        Me.settingsP.Controls.Add(Me.UnitsConv, 0, 1)
        Me.settingsP.Controls.Add(Me.WindP_DrawCB, 1, 21)
        Me.settingsP.Location = New System.Drawing.Point(116, 2)
        Me.settingsP.Margin = New System.Windows.Forms.Padding(2)
        Me.settingsP.Name = "settingsP"
        Me.settingsP.RowCount = 22
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.settingsP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.settingsP.Size = New System.Drawing.Size(210, 594)
        Me.settingsP.TabIndex = 143
        Me.settingsP.Visible = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = My.Resources.Resources.add
        Me.Button1.Location = New System.Drawing.Point(172, 266)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.MinimumSize = New System.Drawing.Size(10, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(36, 22)
        Me.Button1.TabIndex = 267
        Me.Button1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = False
        '
        'WindP_TrkColour
        '
        Me.WindP_TrkColour.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindP_TrkColour.AutoSize = True
        Me.WindP_TrkColour.BackColor = My.MySettings.Default.WindP_TrkC
        Me.WindP_TrkColour.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "WindP_TrkC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindP_TrkColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WindP_TrkColour.ForeColor = System.Drawing.SystemColors.Control
        Me.WindP_TrkColour.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.WindP_TrkColour.Location = New System.Drawing.Point(173, 571)
        Me.WindP_TrkColour.Margin = New System.Windows.Forms.Padding(3)
        Me.WindP_TrkColour.MinimumSize = New System.Drawing.Size(10, 10)
        Me.WindP_TrkColour.Name = "WindP_TrkColour"
        Me.WindP_TrkColour.Size = New System.Drawing.Size(34, 20)
        Me.WindP_TrkColour.TabIndex = 258
        Me.WindP_TrkColour.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WindP_TrkWidth
        '
        Me.WindP_TrkWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.settingsP.SetColumnSpan(Me.WindP_TrkWidth, 2)
        Me.WindP_TrkWidth.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "WindP_TrkW", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindP_TrkWidth.LargeChange = 1
        Me.WindP_TrkWidth.Location = New System.Drawing.Point(83, 545)
        Me.WindP_TrkWidth.Maximum = 8
        Me.WindP_TrkWidth.Minimum = 1
        Me.WindP_TrkWidth.Name = "WindP_TrkWidth"
        Me.WindP_TrkWidth.Size = New System.Drawing.Size(124, 20)
        Me.WindP_TrkWidth.TabIndex = 259
        Me.WindP_TrkWidth.TabStop = False
        Me.WindP_TrkWidth.TickStyle = System.Windows.Forms.TickStyle.None
        Me.WindP_TrkWidth.Value = My.MySettings.Default.WindP_TrkW
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.settingsP.SetColumnSpan(Me.Label2, 3)
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 494)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(206, 20)
        Me.Label2.TabIndex = 256
        Me.Label2.Text = "Wind Path"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label20.Location = New System.Drawing.Point(2, 544)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 22)
        Me.Label20.TabIndex = 260
        Me.Label20.Text = "Trk Width"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WindP_Vspd
        '
        Me.WindP_Vspd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.settingsP.SetColumnSpan(Me.WindP_Vspd, 2)
        Me.WindP_Vspd.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "WindP_Vspd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindP_Vspd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WindP_Vspd.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.WindP_Vspd.Location = New System.Drawing.Point(82, 516)
        Me.WindP_Vspd.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.WindP_Vspd.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.WindP_Vspd.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.WindP_Vspd.Name = "WindP_Vspd"
        Me.WindP_Vspd.Size = New System.Drawing.Size(126, 26)
        Me.WindP_Vspd.TabIndex = 255
        Me.WindP_Vspd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WindP_Vspd.Value = My.MySettings.Default.WindP_Vspd
        '
        'OTMV
        '
        Me.OTMV.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OTMV.AutoSize = True
        Me.OTMV.Location = New System.Drawing.Point(81, 270)
        Me.OTMV.Margin = New System.Windows.Forms.Padding(1)
        Me.OTMV.Name = "OTMV"
        Me.OTMV.Size = New System.Drawing.Size(88, 13)
        Me.OTMV.TabIndex = 265
        Me.OTMV.Text = "0"
        Me.OTMV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.settingsP.SetColumnSpan(Me.TableLayoutPanel1, 2)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.listShort, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.listLong, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(83, 449)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(124, 38)
        Me.TableLayoutPanel1.TabIndex = 144
        '
        'listShort
        '
        Me.listShort.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listShort.BackColor = System.Drawing.Color.LightSteelBlue
        Me.listShort.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.listShort.FlatAppearance.BorderSize = 0
        Me.listShort.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.listShort.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.listShort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.listShort.Image = My.Resources.Resources.List_Short
        Me.listShort.Location = New System.Drawing.Point(2, 2)
        Me.listShort.Margin = New System.Windows.Forms.Padding(2)
        Me.listShort.MinimumSize = New System.Drawing.Size(10, 10)
        Me.listShort.Name = "listShort"
        Me.listShort.Size = New System.Drawing.Size(58, 34)
        Me.listShort.TabIndex = 146
        Me.listShort.TabStop = False
        Me.ToolTip1.SetToolTip(Me.listShort, "Decrease the list size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.listShort.UseVisualStyleBackColor = False
        '
        'listLong
        '
        Me.listLong.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listLong.BackColor = System.Drawing.Color.LightSteelBlue
        Me.listLong.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.listLong.FlatAppearance.BorderSize = 0
        Me.listLong.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.listLong.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.listLong.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.listLong.Image = My.Resources.Resources.List_Long
        Me.listLong.Location = New System.Drawing.Point(64, 2)
        Me.listLong.Margin = New System.Windows.Forms.Padding(2)
        Me.listLong.MinimumSize = New System.Drawing.Size(10, 10)
        Me.listLong.Name = "listLong"
        Me.listLong.Size = New System.Drawing.Size(58, 34)
        Me.listLong.TabIndex = 145
        Me.listLong.TabStop = False
        Me.ToolTip1.SetToolTip(Me.listLong, "Increase the list size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.listLong.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Silver
        Me.settingsP.SetColumnSpan(Me.Label14, 3)
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(2, 294)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 4, 2, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(206, 20)
        Me.Label14.TabIndex = 145
        Me.Label14.Text = "Line Settings"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OnOffBTN2
        '
        Me.OnOffBTN2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OnOffBTN2.Appearance = System.Windows.Forms.Appearance.Button
        Me.OnOffBTN2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OnOffBTN2.Checked = My.MySettings.Default.wrDrawColourChoice
        Me.OnOffBTN2.checkedOFFColor = System.Drawing.Color.Gray
        Me.OnOffBTN2.checkedONColor = System.Drawing.Color.Gray
        Me.OnOffBTN2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OnOffBTN2.CheckTextOFF = "Table"
        Me.OnOffBTN2.CheckTextON = "Same"
        Me.OnOffBTN2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "wrDrawColourChoice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OnOffBTN2.FlatAppearance.BorderSize = 0
        Me.OnOffBTN2.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightSteelBlue
        Me.OnOffBTN2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OnOffBTN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnOffBTN2.Indication = True
        Me.OnOffBTN2.Location = New System.Drawing.Point(82, 370)
        Me.OnOffBTN2.Margin = New System.Windows.Forms.Padding(2)
        Me.OnOffBTN2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.OnOffBTN2.Name = "OnOffBTN2"
        Me.OnOffBTN2.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.OnOffBTN2.Size = New System.Drawing.Size(86, 22)
        Me.OnOffBTN2.TabIndex = 254
        Me.OnOffBTN2.Text = "Same"
        Me.OnOffBTN2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OnOffBTN2.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(2, 371)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 2)
        Me.Label16.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 20)
        Me.Label16.TabIndex = 253
        Me.Label16.Text = "Colour"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(2, 188)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 22)
        Me.Label13.TabIndex = 155
        Me.Label13.Text = "AGL/AMSL"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(2, 162)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 22)
        Me.Label12.TabIndex = 155
        Me.Label12.Text = "Alt. Units"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(2, 136)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 22)
        Me.Label11.TabIndex = 155
        Me.Label11.Text = "Spd. Units"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(2, 110)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 22)
        Me.Label10.TabIndex = 155
        Me.Label10.Text = "Mag/True"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.settingsP.SetColumnSpan(Me.Label1, 3)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 4)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(206, 20)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "Reading Settings"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(2, 84)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 22)
        Me.Label9.TabIndex = 159
        Me.Label9.Text = "To / From"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1, 218)
        Me.Label3.Margin = New System.Windows.Forms.Padding(1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 13)
        Me.Label3.TabIndex = 152
        Me.Label3.Text = "Elev."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(1, 244)
        Me.Label6.Margin = New System.Windows.Forms.Padding(1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 13)
        Me.Label6.TabIndex = 155
        Me.Label6.Text = "Mag Variation"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Silver
        Me.settingsP.SetColumnSpan(Me.Label15, 3)
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(2, 424)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 4, 2, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(206, 20)
        Me.Label15.TabIndex = 146
        Me.Label15.Text = "Display Settings"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(2, 448)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 40)
        Me.Label8.TabIndex = 157
        Me.Label8.Text = "No. rows"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WindLineLength
        '
        Me.WindLineLength.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.settingsP.SetColumnSpan(Me.WindLineLength, 2)
        Me.WindLineLength.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "windScale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindLineLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WindLineLength.Location = New System.Drawing.Point(81, 317)
        Me.WindLineLength.Margin = New System.Windows.Forms.Padding(1)
        Me.WindLineLength.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.WindLineLength.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.WindLineLength.Name = "WindLineLength"
        Me.WindLineLength.Size = New System.Drawing.Size(128, 26)
        Me.WindLineLength.TabIndex = 141
        Me.WindLineLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WindLineLength.Value = My.MySettings.Default.windScale
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 348)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 13)
        Me.Label7.TabIndex = 142
        Me.Label7.Text = "Width"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'taWidth
        '
        Me.taWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.settingsP.SetColumnSpan(Me.taWidth, 2)
        Me.taWidth.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "windLW", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.taWidth.LargeChange = 1
        Me.taWidth.Location = New System.Drawing.Point(83, 345)
        Me.taWidth.Maximum = 6
        Me.taWidth.Minimum = 1
        Me.taWidth.Name = "taWidth"
        Me.taWidth.Size = New System.Drawing.Size(124, 20)
        Me.taWidth.TabIndex = 141
        Me.taWidth.TabStop = False
        Me.taWidth.TickStyle = System.Windows.Forms.TickStyle.None
        Me.taWidth.Value = My.MySettings.Default.windLW
        '
        'fwLineC
        '
        Me.fwLineC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fwLineC.AutoSize = True
        Me.fwLineC.BackColor = My.MySettings.Default.wrDrawColour
        Me.fwLineC.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "wrDrawColour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.fwLineC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fwLineC.ForeColor = System.Drawing.SystemColors.Control
        Me.fwLineC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fwLineC.Location = New System.Drawing.Point(173, 371)
        Me.fwLineC.Margin = New System.Windows.Forms.Padding(3)
        Me.fwLineC.MinimumSize = New System.Drawing.Size(10, 10)
        Me.fwLineC.Name = "fwLineC"
        Me.fwLineC.Size = New System.Drawing.Size(34, 20)
        Me.fwLineC.TabIndex = 251
        Me.fwLineC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(3, 400)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(74, 13)
        Me.Label17.TabIndex = 145
        Me.Label17.Text = "Lines are"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'OnOffBTN1
        '
        Me.OnOffBTN1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OnOffBTN1.Appearance = System.Windows.Forms.Appearance.Button
        Me.OnOffBTN1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OnOffBTN1.Checked = My.MySettings.Default.wToOnly
        Me.OnOffBTN1.checkedOFFColor = System.Drawing.Color.Gray
        Me.OnOffBTN1.checkedONColor = System.Drawing.Color.Gray
        Me.OnOffBTN1.CheckTextOFF = "Extended"
        Me.OnOffBTN1.CheckTextON = "To Only"
        Me.settingsP.SetColumnSpan(Me.OnOffBTN1, 2)
        Me.OnOffBTN1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "wToOnly", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OnOffBTN1.FlatAppearance.BorderSize = 0
        Me.OnOffBTN1.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightSteelBlue
        Me.OnOffBTN1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OnOffBTN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnOffBTN1.Indication = True
        Me.OnOffBTN1.Location = New System.Drawing.Point(82, 397)
        Me.OnOffBTN1.Margin = New System.Windows.Forms.Padding(2)
        Me.OnOffBTN1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.OnOffBTN1.Name = "OnOffBTN1"
        Me.OnOffBTN1.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.OnOffBTN1.Size = New System.Drawing.Size(126, 20)
        Me.OnOffBTN1.TabIndex = 253
        Me.OnOffBTN1.Text = "Extended"
        Me.OnOffBTN1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OnOffBTN1.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(3, 56)
        Me.Label18.Name = "Label18"
        Me.HelpProvider1.SetShowHelp(Me.Label18, False)
        Me.Label18.Size = New System.Drawing.Size(74, 26)
        Me.Label18.TabIndex = 255
        Me.Label18.Text = "Reading ID"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WindsD_TF
        '
        Me.WindsD_TF.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindsD_TF.AutoSize = True
        Me.WindsD_TF.Location = New System.Drawing.Point(81, 88)
        Me.WindsD_TF.Margin = New System.Windows.Forms.Padding(1)
        Me.WindsD_TF.Name = "WindsD_TF"
        Me.WindsD_TF.Size = New System.Drawing.Size(88, 13)
        Me.WindsD_TF.TabIndex = 258
        Me.WindsD_TF.Text = "To"
        Me.WindsD_TF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WindsD_MT
        '
        Me.WindsD_MT.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindsD_MT.AutoSize = True
        Me.WindsD_MT.Location = New System.Drawing.Point(81, 114)
        Me.WindsD_MT.Margin = New System.Windows.Forms.Padding(1)
        Me.WindsD_MT.Name = "WindsD_MT"
        Me.WindsD_MT.Size = New System.Drawing.Size(88, 13)
        Me.WindsD_MT.TabIndex = 259
        Me.WindsD_MT.Text = "Magnetic"
        Me.WindsD_MT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WindsD_Mv
        '
        Me.WindsD_Mv.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindsD_Mv.AutoSize = True
        Me.WindsD_Mv.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "WindsMV", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindsD_Mv.Location = New System.Drawing.Point(81, 244)
        Me.WindsD_Mv.Margin = New System.Windows.Forms.Padding(1)
        Me.WindsD_Mv.Name = "WindsD_Mv"
        Me.WindsD_Mv.Size = New System.Drawing.Size(88, 13)
        Me.WindsD_Mv.TabIndex = 264
        Me.WindsD_Mv.Text = My.MySettings.Default.WindsMV
        Me.WindsD_Mv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WindsD_Elev
        '
        Me.WindsD_Elev.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindsD_Elev.AutoSize = True
        Me.WindsD_Elev.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "WindsElev", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindsD_Elev.Location = New System.Drawing.Point(81, 218)
        Me.WindsD_Elev.Margin = New System.Windows.Forms.Padding(1)
        Me.WindsD_Elev.Name = "WindsD_Elev"
        Me.WindsD_Elev.Size = New System.Drawing.Size(88, 13)
        Me.WindsD_Elev.TabIndex = 263
        Me.WindsD_Elev.Text = My.MySettings.Default.WindsElev
        Me.WindsD_Elev.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WindsD_Agl
        '
        Me.WindsD_Agl.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindsD_Agl.AutoSize = True
        Me.WindsD_Agl.Location = New System.Drawing.Point(81, 192)
        Me.WindsD_Agl.Margin = New System.Windows.Forms.Padding(1)
        Me.WindsD_Agl.Name = "WindsD_Agl"
        Me.WindsD_Agl.Size = New System.Drawing.Size(88, 13)
        Me.WindsD_Agl.TabIndex = 262
        Me.WindsD_Agl.Text = "AMSL"
        Me.WindsD_Agl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WindsD_Alt
        '
        Me.WindsD_Alt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindsD_Alt.AutoSize = True
        Me.WindsD_Alt.Location = New System.Drawing.Point(81, 166)
        Me.WindsD_Alt.Margin = New System.Windows.Forms.Padding(1)
        Me.WindsD_Alt.Name = "WindsD_Alt"
        Me.WindsD_Alt.Size = New System.Drawing.Size(88, 13)
        Me.WindsD_Alt.TabIndex = 261
        Me.WindsD_Alt.Text = "Feet"
        Me.WindsD_Alt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WindsD_Spd
        '
        Me.WindsD_Spd.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindsD_Spd.AutoSize = True
        Me.WindsD_Spd.Location = New System.Drawing.Point(81, 140)
        Me.WindsD_Spd.Margin = New System.Windows.Forms.Padding(1)
        Me.WindsD_Spd.Name = "WindsD_Spd"
        Me.WindsD_Spd.Size = New System.Drawing.Size(88, 13)
        Me.WindsD_Spd.TabIndex = 260
        Me.WindsD_Spd.Text = "Km/H"
        Me.WindsD_Spd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'winds_iD
        '
        Me.winds_iD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.settingsP.SetColumnSpan(Me.winds_iD, 2)
        Me.winds_iD.Location = New System.Drawing.Point(82, 59)
        Me.winds_iD.Margin = New System.Windows.Forms.Padding(2)
        Me.winds_iD.Name = "winds_iD"
        Me.winds_iD.Size = New System.Drawing.Size(126, 20)
        Me.winds_iD.TabIndex = 153
        Me.winds_iD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.winds_iD, "Windreading ID." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can either set this yourself or it may be" & _
        " set when a reading is imported.")
        '
        'winds_elev
        '
        Me.winds_elev.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.winds_elev.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "WindsElev", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.winds_elev.Location = New System.Drawing.Point(172, 215)
        Me.winds_elev.Margin = New System.Windows.Forms.Padding(2)
        Me.winds_elev.Name = "winds_elev"
        Me.winds_elev.Size = New System.Drawing.Size(36, 20)
        Me.winds_elev.TabIndex = 151
        Me.winds_elev.Text = My.MySettings.Default.WindsElev
        Me.winds_elev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.winds_elev, resources.GetString("winds_elev.ToolTip"))
        '
        'winds_MV
        '
        Me.winds_MV.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.winds_MV.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "WindsMV", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.winds_MV.Location = New System.Drawing.Point(172, 241)
        Me.winds_MV.Margin = New System.Windows.Forms.Padding(2)
        Me.winds_MV.Name = "winds_MV"
        Me.winds_MV.Size = New System.Drawing.Size(36, 20)
        Me.winds_MV.TabIndex = 156
        Me.winds_MV.Text = My.MySettings.Default.WindsMV
        Me.winds_MV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.winds_MV, resources.GetString("winds_MV.ToolTip"))
        '
        'convertBtn
        '
        Me.convertBtn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.convertBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.convertBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.convertBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.convertBtn.FlatAppearance.BorderSize = 0
        Me.convertBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.convertBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.convertBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.convertBtn.Image = CType(resources.GetObject("convertBtn.Image"), System.Drawing.Image)
        Me.convertBtn.Location = New System.Drawing.Point(172, 84)
        Me.convertBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.convertBtn.MinimumSize = New System.Drawing.Size(10, 10)
        Me.convertBtn.Name = "convertBtn"
        Me.convertBtn.Size = New System.Drawing.Size(36, 22)
        Me.convertBtn.TabIndex = 240
        Me.convertBtn.TabStop = False
        Me.ToolTip1.SetToolTip(Me.convertBtn, resources.GetString("convertBtn.ToolTip"))
        Me.convertBtn.UseVisualStyleBackColor = False
        '
        'ConvertSpd
        '
        Me.ConvertSpd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConvertSpd.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ConvertSpd.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ConvertSpd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ConvertSpd.FlatAppearance.BorderSize = 0
        Me.ConvertSpd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.ConvertSpd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.ConvertSpd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConvertSpd.Image = CType(resources.GetObject("ConvertSpd.Image"), System.Drawing.Image)
        Me.ConvertSpd.Location = New System.Drawing.Point(172, 136)
        Me.ConvertSpd.Margin = New System.Windows.Forms.Padding(2)
        Me.ConvertSpd.MinimumSize = New System.Drawing.Size(10, 10)
        Me.ConvertSpd.Name = "ConvertSpd"
        Me.ConvertSpd.Size = New System.Drawing.Size(36, 22)
        Me.ConvertSpd.TabIndex = 268
        Me.ConvertSpd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ConvertSpd, resources.GetString("ConvertSpd.ToolTip"))
        Me.ConvertSpd.UseVisualStyleBackColor = False
        '
        'ConvertAltUnits
        '
        Me.ConvertAltUnits.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConvertAltUnits.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ConvertAltUnits.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ConvertAltUnits.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ConvertAltUnits.FlatAppearance.BorderSize = 0
        Me.ConvertAltUnits.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.ConvertAltUnits.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.ConvertAltUnits.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConvertAltUnits.Image = My.Resources.Resources.Cycle_5_22
        Me.ConvertAltUnits.Location = New System.Drawing.Point(172, 162)
        Me.ConvertAltUnits.Margin = New System.Windows.Forms.Padding(2)
        Me.ConvertAltUnits.MinimumSize = New System.Drawing.Size(10, 10)
        Me.ConvertAltUnits.Name = "ConvertAltUnits"
        Me.ConvertAltUnits.Size = New System.Drawing.Size(36, 22)
        Me.ConvertAltUnits.TabIndex = 265
        Me.ConvertAltUnits.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ConvertAltUnits, resources.GetString("ConvertAltUnits.ToolTip"))
        Me.ConvertAltUnits.UseVisualStyleBackColor = False
        '
        'ConvertAgl
        '
        Me.ConvertAgl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConvertAgl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ConvertAgl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ConvertAgl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ConvertAgl.FlatAppearance.BorderSize = 0
        Me.ConvertAgl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.ConvertAgl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.ConvertAgl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConvertAgl.Image = CType(resources.GetObject("ConvertAgl.Image"), System.Drawing.Image)
        Me.ConvertAgl.Location = New System.Drawing.Point(172, 188)
        Me.ConvertAgl.Margin = New System.Windows.Forms.Padding(2)
        Me.ConvertAgl.MinimumSize = New System.Drawing.Size(10, 10)
        Me.ConvertAgl.Name = "ConvertAgl"
        Me.ConvertAgl.Size = New System.Drawing.Size(36, 22)
        Me.ConvertAgl.TabIndex = 266
        Me.ConvertAgl.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ConvertAgl, resources.GetString("ConvertAgl.ToolTip"))
        Me.ConvertAgl.UseVisualStyleBackColor = False
        '
        'ConvetMT
        '
        Me.ConvetMT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConvetMT.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ConvetMT.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ConvetMT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ConvetMT.FlatAppearance.BorderSize = 0
        Me.ConvetMT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.ConvetMT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.ConvetMT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConvetMT.Image = CType(resources.GetObject("ConvetMT.Image"), System.Drawing.Image)
        Me.ConvetMT.Location = New System.Drawing.Point(172, 110)
        Me.ConvetMT.Margin = New System.Windows.Forms.Padding(2)
        Me.ConvetMT.MinimumSize = New System.Drawing.Size(10, 10)
        Me.ConvetMT.Name = "ConvetMT"
        Me.ConvetMT.Size = New System.Drawing.Size(36, 22)
        Me.ConvetMT.TabIndex = 267
        Me.ConvetMT.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ConvetMT, resources.GetString("ConvetMT.ToolTip"))
        Me.ConvetMT.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label21.Location = New System.Drawing.Point(2, 570)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(76, 22)
        Me.Label21.TabIndex = 261
        Me.Label21.Text = "Trk Colour"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label19.Location = New System.Drawing.Point(2, 518)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 22)
        Me.Label19.TabIndex = 257
        Me.Label19.Text = "Climb ft/min"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(1, 270)
        Me.Label5.Margin = New System.Windows.Forms.Padding(1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 269
        Me.Label5.Text = "OT MVar"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnitsConv
        '
        Me.UnitsConv.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UnitsConv.Appearance = System.Windows.Forms.Appearance.Button
        Me.UnitsConv.AutoSize = True
        Me.UnitsConv.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UnitsConv.Checked = My.MySettings.Default.UnitsConv
        Me.UnitsConv.checkedOFFColor = System.Drawing.Color.Gray
        Me.UnitsConv.checkedONColor = System.Drawing.Color.Red
        Me.UnitsConv.CheckTextOFF = "Rename"
        Me.UnitsConv.CheckTextON = "Recalculate"
        Me.settingsP.SetColumnSpan(Me.UnitsConv, 3)
        Me.UnitsConv.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UnitsConv", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UnitsConv.FlatAppearance.BorderSize = 0
        Me.UnitsConv.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightSteelBlue
        Me.UnitsConv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnitsConv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsConv.Indication = True
        Me.UnitsConv.Location = New System.Drawing.Point(2, 29)
        Me.UnitsConv.Margin = New System.Windows.Forms.Padding(2)
        Me.UnitsConv.MinimumSize = New System.Drawing.Size(60, 20)
        Me.UnitsConv.Name = "UnitsConv"
        Me.UnitsConv.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.UnitsConv.Size = New System.Drawing.Size(206, 23)
        Me.UnitsConv.TabIndex = 266
        Me.UnitsConv.Text = "Rename"
        Me.UnitsConv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitsConv.UseVisualStyleBackColor = False
        '
        'WindP_DrawCB
        '
        Me.WindP_DrawCB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindP_DrawCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "WP_DrawSel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindP_DrawCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WindP_DrawCB.FormattingEnabled = True
        Me.WindP_DrawCB.Items.AddRange(New Object() {"1 Colour", "10 Colour", "20 Colour"})
        Me.WindP_DrawCB.Location = New System.Drawing.Point(83, 571)
        Me.WindP_DrawCB.MaxDropDownItems = 3
        Me.WindP_DrawCB.Name = "WindP_DrawCB"
        Me.WindP_DrawCB.Size = New System.Drawing.Size(84, 21)
        Me.WindP_DrawCB.TabIndex = 262
        Me.WindP_DrawCB.Text = My.MySettings.Default.WP_DrawSel
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "oziTarget Help File.chm"
        '
        'windsContextMenu
        '
        Me.windsContextMenu.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.windsContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IncreaseListSizeToolStripMenuItem, Me.DecreaseListSizeToolStripMenuItem, Me.ToolStripSeparator1, Me.ClearAllWindsToolStripMenuItem})
        Me.windsContextMenu.Name = "windsContextMenu"
        Me.windsContextMenu.Size = New System.Drawing.Size(190, 76)
        '
        'IncreaseListSizeToolStripMenuItem
        '
        Me.IncreaseListSizeToolStripMenuItem.Name = "IncreaseListSizeToolStripMenuItem"
        Me.IncreaseListSizeToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.IncreaseListSizeToolStripMenuItem.Text = "Increase list size"
        '
        'DecreaseListSizeToolStripMenuItem
        '
        Me.DecreaseListSizeToolStripMenuItem.Name = "DecreaseListSizeToolStripMenuItem"
        Me.DecreaseListSizeToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.DecreaseListSizeToolStripMenuItem.Text = "Decrease list size"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(186, 6)
        '
        'ClearAllWindsToolStripMenuItem
        '
        Me.ClearAllWindsToolStripMenuItem.Name = "ClearAllWindsToolStripMenuItem"
        Me.ClearAllWindsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ClearAllWindsToolStripMenuItem.Text = "Clear windreader data"
        '
        'loadRefresh
        '
        Me.loadRefresh.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.loadRefresh.BackColor = System.Drawing.Color.MediumTurquoise
        Me.loadRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TLP1.SetColumnSpan(Me.loadRefresh, 2)
        Me.loadRefresh.FlatAppearance.BorderSize = 0
        Me.loadRefresh.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.loadRefresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.loadRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadRefresh.Image = My.Resources.Resources.refresh
        Me.loadRefresh.Location = New System.Drawing.Point(96, 159)
        Me.loadRefresh.Margin = New System.Windows.Forms.Padding(2)
        Me.loadRefresh.MinimumSize = New System.Drawing.Size(10, 10)
        Me.loadRefresh.Name = "loadRefresh"
        Me.loadRefresh.Size = New System.Drawing.Size(92, 32)
        Me.loadRefresh.TabIndex = 242
        Me.loadRefresh.TabStop = False
        Me.ToolTip1.SetToolTip(Me.loadRefresh, "Reload Windreading")
        Me.loadRefresh.UseVisualStyleBackColor = False
        '
        'loadBtn
        '
        Me.loadBtn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.loadBtn.BackColor = System.Drawing.Color.MediumTurquoise
        Me.TLP1.SetColumnSpan(Me.loadBtn, 2)
        Me.loadBtn.FlatAppearance.BorderSize = 0
        Me.loadBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.loadBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.loadBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadBtn.Location = New System.Drawing.Point(2, 159)
        Me.loadBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.loadBtn.MinimumSize = New System.Drawing.Size(10, 10)
        Me.loadBtn.Name = "loadBtn"
        Me.loadBtn.Size = New System.Drawing.Size(90, 32)
        Me.loadBtn.TabIndex = 101
        Me.loadBtn.TabStop = False
        Me.loadBtn.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.loadBtn, "Load XML windreading file")
        Me.loadBtn.UseVisualStyleBackColor = False
        '
        'currentIcon
        '
        Me.currentIcon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.currentIcon.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.currentIcon.BackColor = System.Drawing.Color.LightSteelBlue
        Me.currentIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.currentIcon.FlatAppearance.BorderSize = 0
        Me.currentIcon.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.currentIcon.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.currentIcon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.currentIcon.Image = My.Resources.Resources.DrawCurrent
        Me.currentIcon.Location = New System.Drawing.Point(49, 123)
        Me.currentIcon.Margin = New System.Windows.Forms.Padding(2)
        Me.currentIcon.MinimumSize = New System.Drawing.Size(10, 10)
        Me.currentIcon.Name = "currentIcon"
        Me.currentIcon.Size = New System.Drawing.Size(43, 32)
        Me.currentIcon.TabIndex = 241
        Me.currentIcon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.currentIcon, "Draw at current location" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Will only work if your GPS is giving the current location" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Will only draw winds TO")
        Me.currentIcon.UseVisualStyleBackColor = False
        '
        'wptIcon
        '
        Me.wptIcon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wptIcon.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.wptIcon.BackColor = System.Drawing.Color.LightSteelBlue
        Me.wptIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.wptIcon.FlatAppearance.BorderSize = 0
        Me.wptIcon.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.wptIcon.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.wptIcon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.wptIcon.Image = My.Resources.Resources._Select
        Me.wptIcon.Location = New System.Drawing.Point(2, 123)
        Me.wptIcon.Margin = New System.Windows.Forms.Padding(2)
        Me.wptIcon.MinimumSize = New System.Drawing.Size(10, 10)
        Me.wptIcon.Name = "wptIcon"
        Me.wptIcon.Size = New System.Drawing.Size(43, 32)
        Me.wptIcon.TabIndex = 240
        Me.wptIcon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.wptIcon, "Draw at any point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Select any point or wa" & _
        "ypoint from your map")
        Me.wptIcon.UseVisualStyleBackColor = False
        '
        'keypadBtn
        '
        Me.keypadBtn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.keypadBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.keypadBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.keypadBtn.FlatAppearance.BorderSize = 0
        Me.keypadBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.keypadBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.keypadBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.keypadBtn.Image = My.Resources.Resources.keypad
        Me.keypadBtn.Location = New System.Drawing.Point(143, 87)
        Me.keypadBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.keypadBtn.MinimumSize = New System.Drawing.Size(10, 10)
        Me.keypadBtn.Name = "keypadBtn"
        Me.keypadBtn.Size = New System.Drawing.Size(45, 32)
        Me.keypadBtn.TabIndex = 104
        Me.keypadBtn.TabStop = False
        Me.ToolTip1.SetToolTip(Me.keypadBtn, "Open keypad")
        Me.keypadBtn.UseVisualStyleBackColor = False
        '
        'clearIcon
        '
        Me.clearIcon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clearIcon.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.clearIcon.BackColor = System.Drawing.Color.LightSteelBlue
        Me.clearIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.clearIcon.FlatAppearance.BorderSize = 0
        Me.clearIcon.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.clearIcon.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.clearIcon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.clearIcon.Image = My.Resources.Resources.small_X
        Me.clearIcon.Location = New System.Drawing.Point(96, 87)
        Me.clearIcon.Margin = New System.Windows.Forms.Padding(2)
        Me.clearIcon.MinimumSize = New System.Drawing.Size(10, 10)
        Me.clearIcon.Name = "clearIcon"
        Me.clearIcon.Size = New System.Drawing.Size(43, 32)
        Me.clearIcon.TabIndex = 239
        Me.clearIcon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.clearIcon, "Clear the drawn Flight Winds lines" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Removes the lines drawn on the map")
        Me.clearIcon.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(49, 87)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.MinimumSize = New System.Drawing.Size(10, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(43, 32)
        Me.Button3.TabIndex = 253
        Me.Button3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button3, "Auto set colours")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'autoColourBtn
        '
        Me.autoColourBtn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.autoColourBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.autoColourBtn.BackgroundImage = CType(resources.GetObject("autoColourBtn.BackgroundImage"), System.Drawing.Image)
        Me.autoColourBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.autoColourBtn.FlatAppearance.BorderSize = 0
        Me.autoColourBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.autoColourBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.autoColourBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.autoColourBtn.Location = New System.Drawing.Point(2, 87)
        Me.autoColourBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.autoColourBtn.MinimumSize = New System.Drawing.Size(10, 10)
        Me.autoColourBtn.Name = "autoColourBtn"
        Me.autoColourBtn.Size = New System.Drawing.Size(43, 32)
        Me.autoColourBtn.TabIndex = 105
        Me.autoColourBtn.TabStop = False
        Me.ToolTip1.SetToolTip(Me.autoColourBtn, "Auto set colours")
        Me.autoColourBtn.UseVisualStyleBackColor = False
        '
        'rowClearAllBtn
        '
        Me.rowClearAllBtn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rowClearAllBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.rowClearAllBtn.FlatAppearance.BorderSize = 0
        Me.rowClearAllBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.rowClearAllBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.rowClearAllBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowClearAllBtn.Location = New System.Drawing.Point(143, 51)
        Me.rowClearAllBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.rowClearAllBtn.MinimumSize = New System.Drawing.Size(10, 10)
        Me.rowClearAllBtn.Name = "rowClearAllBtn"
        Me.rowClearAllBtn.Size = New System.Drawing.Size(45, 32)
        Me.rowClearAllBtn.TabIndex = 104
        Me.rowClearAllBtn.TabStop = False
        Me.rowClearAllBtn.Text = "None"
        Me.ToolTip1.SetToolTip(Me.rowClearAllBtn, "Clear all selected readings for drawing")
        Me.rowClearAllBtn.UseVisualStyleBackColor = False
        '
        'rowSelectAllBtn
        '
        Me.rowSelectAllBtn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rowSelectAllBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.rowSelectAllBtn.FlatAppearance.BorderSize = 0
        Me.rowSelectAllBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.rowSelectAllBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.rowSelectAllBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowSelectAllBtn.Location = New System.Drawing.Point(96, 51)
        Me.rowSelectAllBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.rowSelectAllBtn.MinimumSize = New System.Drawing.Size(10, 10)
        Me.rowSelectAllBtn.Name = "rowSelectAllBtn"
        Me.rowSelectAllBtn.Size = New System.Drawing.Size(43, 32)
        Me.rowSelectAllBtn.TabIndex = 103
        Me.rowSelectAllBtn.TabStop = False
        Me.rowSelectAllBtn.Text = "All"
        Me.ToolTip1.SetToolTip(Me.rowSelectAllBtn, "Select all readings for drawing")
        Me.rowSelectAllBtn.UseVisualStyleBackColor = False
        '
        'rowDeleteBtn
        '
        Me.rowDeleteBtn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rowDeleteBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.rowDeleteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.rowDeleteBtn.FlatAppearance.BorderSize = 0
        Me.rowDeleteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.rowDeleteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.rowDeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowDeleteBtn.Image = My.Resources.Resources.subtract
        Me.rowDeleteBtn.Location = New System.Drawing.Point(49, 51)
        Me.rowDeleteBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.rowDeleteBtn.MinimumSize = New System.Drawing.Size(10, 10)
        Me.rowDeleteBtn.Name = "rowDeleteBtn"
        Me.rowDeleteBtn.Size = New System.Drawing.Size(43, 32)
        Me.rowDeleteBtn.TabIndex = 103
        Me.rowDeleteBtn.TabStop = False
        Me.ToolTip1.SetToolTip(Me.rowDeleteBtn, "Delete selected Row")
        Me.rowDeleteBtn.UseVisualStyleBackColor = False
        '
        'rowAddBtn
        '
        Me.rowAddBtn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rowAddBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.rowAddBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.rowAddBtn.FlatAppearance.BorderSize = 0
        Me.rowAddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.rowAddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.rowAddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowAddBtn.Image = My.Resources.Resources.add
        Me.rowAddBtn.Location = New System.Drawing.Point(2, 51)
        Me.rowAddBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.rowAddBtn.MinimumSize = New System.Drawing.Size(10, 10)
        Me.rowAddBtn.Name = "rowAddBtn"
        Me.rowAddBtn.Size = New System.Drawing.Size(43, 32)
        Me.rowAddBtn.TabIndex = 103
        Me.rowAddBtn.TabStop = False
        Me.ToolTip1.SetToolTip(Me.rowAddBtn, "Add new row")
        Me.rowAddBtn.UseVisualStyleBackColor = False
        '
        'settingsBtn
        '
        Me.settingsBtn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.settingsBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.settingsBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.settingsBtn.FlatAppearance.BorderSize = 0
        Me.settingsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.settingsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.settingsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.settingsBtn.Image = My.Resources.Resources.Settings
        Me.settingsBtn.Location = New System.Drawing.Point(143, 23)
        Me.settingsBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.settingsBtn.MinimumSize = New System.Drawing.Size(10, 10)
        Me.settingsBtn.Name = "settingsBtn"
        Me.settingsBtn.Size = New System.Drawing.Size(45, 24)
        Me.settingsBtn.TabIndex = 106
        Me.settingsBtn.TabStop = False
        Me.ToolTip1.SetToolTip(Me.settingsBtn, "Open settings")
        Me.settingsBtn.UseVisualStyleBackColor = False
        '
        'keyCLRform
        '
        Me.keyCLRform.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.keyCLRform.AutoSize = True
        Me.keyCLRform.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TLP1.SetColumnSpan(Me.keyCLRform, 2)
        Me.keyCLRform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.keyCLRform.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyCLRform.Location = New System.Drawing.Point(96, 195)
        Me.keyCLRform.Margin = New System.Windows.Forms.Padding(2)
        Me.keyCLRform.MinimumSize = New System.Drawing.Size(10, 10)
        Me.keyCLRform.Name = "keyCLRform"
        Me.keyCLRform.Size = New System.Drawing.Size(92, 32)
        Me.keyCLRform.TabIndex = 139
        Me.keyCLRform.Text = "Clear Data"
        Me.keyCLRform.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.keyCLRform, "Delete all the readings on this page")
        '
        'WindP_Locate
        '
        Me.WindP_Locate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindP_Locate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.WindP_Locate.BackColor = System.Drawing.Color.LightSteelBlue
        Me.WindP_Locate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WindP_Locate.FlatAppearance.BorderSize = 0
        Me.WindP_Locate.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.WindP_Locate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.WindP_Locate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WindP_Locate.Image = My.Resources.Resources._Select
        Me.WindP_Locate.Location = New System.Drawing.Point(2, 26)
        Me.WindP_Locate.Margin = New System.Windows.Forms.Padding(2)
        Me.WindP_Locate.MinimumSize = New System.Drawing.Size(10, 10)
        Me.WindP_Locate.Name = "WindP_Locate"
        Me.WindP_Locate.Size = New System.Drawing.Size(91, 30)
        Me.WindP_Locate.TabIndex = 241
        Me.WindP_Locate.TabStop = False
        Me.ToolTip1.SetToolTip(Me.WindP_Locate, "Draw at any point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Select any point or waypoint from your map")
        Me.WindP_Locate.UseVisualStyleBackColor = False
        '
        'WindP_Redraw
        '
        Me.WindP_Redraw.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindP_Redraw.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.WindP_Redraw.BackColor = System.Drawing.Color.LightSteelBlue
        Me.WindP_Redraw.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WindP_Redraw.FlatAppearance.BorderSize = 0
        Me.WindP_Redraw.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.WindP_Redraw.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.WindP_Redraw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WindP_Redraw.Image = My.Resources.Resources.refresh
        Me.WindP_Redraw.Location = New System.Drawing.Point(97, 26)
        Me.WindP_Redraw.Margin = New System.Windows.Forms.Padding(2)
        Me.WindP_Redraw.MinimumSize = New System.Drawing.Size(10, 10)
        Me.WindP_Redraw.Name = "WindP_Redraw"
        Me.WindP_Redraw.Size = New System.Drawing.Size(91, 30)
        Me.WindP_Redraw.TabIndex = 242
        Me.WindP_Redraw.TabStop = False
        Me.ToolTip1.SetToolTip(Me.WindP_Redraw, "Redraw at last selected point")
        Me.WindP_Redraw.UseVisualStyleBackColor = False
        '
        'WindP_Clear
        '
        Me.WindP_Clear.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindP_Clear.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.WindP_Clear.BackColor = System.Drawing.Color.LightSteelBlue
        Me.WindP_Clear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WindP_Clear.FlatAppearance.BorderSize = 0
        Me.WindP_Clear.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.WindP_Clear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.WindP_Clear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WindP_Clear.Image = My.Resources.Resources.small_X
        Me.WindP_Clear.Location = New System.Drawing.Point(97, 60)
        Me.WindP_Clear.Margin = New System.Windows.Forms.Padding(2)
        Me.WindP_Clear.MinimumSize = New System.Drawing.Size(10, 10)
        Me.WindP_Clear.Name = "WindP_Clear"
        Me.WindP_Clear.Size = New System.Drawing.Size(91, 30)
        Me.WindP_Clear.TabIndex = 244
        Me.WindP_Clear.TabStop = False
        Me.ToolTip1.SetToolTip(Me.WindP_Clear, "Clear all Wind Path lines from the map")
        Me.WindP_Clear.UseVisualStyleBackColor = False
        '
        'wp1_btn
        '
        Me.wp1_btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wp1_btn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.wp1_btn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.wp1_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.wp1_btn.FlatAppearance.BorderSize = 0
        Me.wp1_btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.wp1_btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.wp1_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.wp1_btn.Location = New System.Drawing.Point(2, 2)
        Me.wp1_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.wp1_btn.MinimumSize = New System.Drawing.Size(10, 10)
        Me.wp1_btn.Name = "wp1_btn"
        Me.wp1_btn.Size = New System.Drawing.Size(43, 30)
        Me.wp1_btn.TabIndex = 255
        Me.wp1_btn.TabStop = False
        Me.wp1_btn.Text = "200"
        Me.ToolTip1.SetToolTip(Me.wp1_btn, "Clear all Wind Path lines from the map")
        Me.wp1_btn.UseVisualStyleBackColor = False
        '
        'wp2_btn
        '
        Me.wp2_btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wp2_btn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.wp2_btn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.wp2_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.wp2_btn.FlatAppearance.BorderSize = 0
        Me.wp2_btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.wp2_btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.wp2_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.wp2_btn.Location = New System.Drawing.Point(49, 2)
        Me.wp2_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.wp2_btn.MinimumSize = New System.Drawing.Size(10, 10)
        Me.wp2_btn.Name = "wp2_btn"
        Me.wp2_btn.Size = New System.Drawing.Size(43, 30)
        Me.wp2_btn.TabIndex = 256
        Me.wp2_btn.TabStop = False
        Me.wp2_btn.Text = "400"
        Me.ToolTip1.SetToolTip(Me.wp2_btn, "Clear all Wind Path lines from the map")
        Me.wp2_btn.UseVisualStyleBackColor = False
        '
        'wp3_btn
        '
        Me.wp3_btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wp3_btn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.wp3_btn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.wp3_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.wp3_btn.FlatAppearance.BorderSize = 0
        Me.wp3_btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.wp3_btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.wp3_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.wp3_btn.Location = New System.Drawing.Point(96, 2)
        Me.wp3_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.wp3_btn.MinimumSize = New System.Drawing.Size(10, 10)
        Me.wp3_btn.Name = "wp3_btn"
        Me.wp3_btn.Size = New System.Drawing.Size(43, 30)
        Me.wp3_btn.TabIndex = 257
        Me.wp3_btn.TabStop = False
        Me.wp3_btn.Text = "600"
        Me.ToolTip1.SetToolTip(Me.wp3_btn, "Clear all Wind Path lines from the map")
        Me.wp3_btn.UseVisualStyleBackColor = False
        '
        'wp4_btn
        '
        Me.wp4_btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wp4_btn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.wp4_btn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.wp4_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.wp4_btn.FlatAppearance.BorderSize = 0
        Me.wp4_btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.wp4_btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.wp4_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.wp4_btn.Location = New System.Drawing.Point(143, 2)
        Me.wp4_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.wp4_btn.MinimumSize = New System.Drawing.Size(10, 10)
        Me.wp4_btn.Name = "wp4_btn"
        Me.wp4_btn.Size = New System.Drawing.Size(45, 30)
        Me.wp4_btn.TabIndex = 258
        Me.wp4_btn.TabStop = False
        Me.wp4_btn.Text = "800"
        Me.ToolTip1.SetToolTip(Me.wp4_btn, "Clear all Wind Path lines from the map")
        Me.wp4_btn.UseVisualStyleBackColor = False
        '
        'BTN_GetFW
        '
        Me.BTN_GetFW.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_GetFW.BackColor = System.Drawing.Color.MediumTurquoise
        Me.TLP1.SetColumnSpan(Me.BTN_GetFW, 2)
        Me.BTN_GetFW.FlatAppearance.BorderSize = 0
        Me.BTN_GetFW.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.BTN_GetFW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.BTN_GetFW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_GetFW.Location = New System.Drawing.Point(2, 195)
        Me.BTN_GetFW.Margin = New System.Windows.Forms.Padding(2)
        Me.BTN_GetFW.MinimumSize = New System.Drawing.Size(10, 10)
        Me.BTN_GetFW.Name = "BTN_GetFW"
        Me.BTN_GetFW.Size = New System.Drawing.Size(90, 32)
        Me.BTN_GetFW.TabIndex = 255
        Me.BTN_GetFW.TabStop = False
        Me.BTN_GetFW.Text = "Get Flightwinds"
        Me.ToolTip1.SetToolTip(Me.BTN_GetFW, "Load XML windreading file")
        Me.BTN_GetFW.UseVisualStyleBackColor = False
        '
        'WindP_Add
        '
        Me.WindP_Add.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindP_Add.Appearance = System.Windows.Forms.Appearance.Button
        Me.WindP_Add.BackColor = System.Drawing.Color.LightSteelBlue
        Me.WindP_Add.Checked = My.MySettings.Default.WindPdraw
        Me.WindP_Add.checkedOFFColor = System.Drawing.Color.Gray
        Me.WindP_Add.checkedONColor = System.Drawing.Color.Gray
        Me.WindP_Add.CheckTextOFF = "New"
        Me.WindP_Add.CheckTextON = "Add"
        Me.WindP_Add.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "WindPdraw", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindP_Add.FlatAppearance.BorderSize = 0
        Me.WindP_Add.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightSteelBlue
        Me.WindP_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WindP_Add.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WindP_Add.Indication = True
        Me.WindP_Add.Location = New System.Drawing.Point(2, 60)
        Me.WindP_Add.Margin = New System.Windows.Forms.Padding(2)
        Me.WindP_Add.MinimumSize = New System.Drawing.Size(60, 20)
        Me.WindP_Add.Name = "WindP_Add"
        Me.WindP_Add.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.WindP_Add.Size = New System.Drawing.Size(91, 30)
        Me.WindP_Add.TabIndex = 254
        Me.WindP_Add.Text = "New"
        Me.WindP_Add.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.WindP_Add, "New will draw a new Wind Path" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Add will add to the existing Win" & _
        "d Path")
        Me.WindP_Add.UseVisualStyleBackColor = False
        '
        'Load1
        '
        Me.Load1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Load1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Load1.FlatAppearance.BorderSize = 0
        Me.Load1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.Load1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.Load1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Load1.Location = New System.Drawing.Point(2, 23)
        Me.Load1.Margin = New System.Windows.Forms.Padding(2)
        Me.Load1.MinimumSize = New System.Drawing.Size(10, 10)
        Me.Load1.Name = "Load1"
        Me.Load1.Size = New System.Drawing.Size(43, 24)
        Me.Load1.TabIndex = 106
        Me.Load1.TabStop = False
        Me.Load1.Text = "1"
        Me.Load1.UseVisualStyleBackColor = False
        '
        'Load2
        '
        Me.Load2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Load2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Load2.FlatAppearance.BorderSize = 0
        Me.Load2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.Load2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.Load2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Load2.Location = New System.Drawing.Point(49, 23)
        Me.Load2.Margin = New System.Windows.Forms.Padding(2)
        Me.Load2.MinimumSize = New System.Drawing.Size(10, 10)
        Me.Load2.Name = "Load2"
        Me.Load2.Size = New System.Drawing.Size(43, 24)
        Me.Load2.TabIndex = 107
        Me.Load2.TabStop = False
        Me.Load2.Text = "2"
        Me.Load2.UseVisualStyleBackColor = False
        '
        'Load3
        '
        Me.Load3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Load3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Load3.FlatAppearance.BorderSize = 0
        Me.Load3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.Load3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.Load3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Load3.Location = New System.Drawing.Point(96, 23)
        Me.Load3.Margin = New System.Windows.Forms.Padding(2)
        Me.Load3.MinimumSize = New System.Drawing.Size(10, 10)
        Me.Load3.Name = "Load3"
        Me.Load3.Size = New System.Drawing.Size(43, 24)
        Me.Load3.TabIndex = 108
        Me.Load3.TabStop = False
        Me.Load3.Text = "3"
        Me.Load3.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoSize = True
        Me.FlowLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel2.Controls.Add(Me.KeypadFLP)
        Me.FlowLayoutPanel2.Controls.Add(Me.settingsP)
        Me.FlowLayoutPanel2.Controls.Add(Me.Button4)
        Me.FlowLayoutPanel2.Controls.Add(Me.dgv2)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(207, 8)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(939, 598)
        Me.FlowLayoutPanel2.TabIndex = 144
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(839, 258)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 20)
        Me.Button2.TabIndex = 255
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'TLP1
        '
        Me.TLP1.AutoSize = True
        Me.TLP1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TLP1.ColumnCount = 4
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP1.Controls.Add(Me.Load3, 2, 1)
        Me.TLP1.Controls.Add(Me.Load2, 1, 1)
        Me.TLP1.Controls.Add(Me.Load1, 0, 1)
        Me.TLP1.Controls.Add(Me.settingsBtn, 3, 1)
        Me.TLP1.Controls.Add(Me.rowAddBtn, 0, 2)
        Me.TLP1.Controls.Add(Me.rowDeleteBtn, 1, 2)
        Me.TLP1.Controls.Add(Me.rowSelectAllBtn, 2, 2)
        Me.TLP1.Controls.Add(Me.rowClearAllBtn, 3, 2)
        Me.TLP1.Controls.Add(Me.autoColourBtn, 0, 3)
        Me.TLP1.Controls.Add(Me.Button3, 1, 3)
        Me.TLP1.Controls.Add(Me.clearIcon, 2, 3)
        Me.TLP1.Controls.Add(Me.keypadBtn, 3, 3)
        Me.TLP1.Controls.Add(Me.wptIcon, 0, 4)
        Me.TLP1.Controls.Add(Me.currentIcon, 1, 4)
        Me.TLP1.Controls.Add(Me.AddNewBtn, 2, 4)
        Me.TLP1.Controls.Add(Me.loadBtn, 0, 5)
        Me.TLP1.Controls.Add(Me.Winds_id_Lbl, 0, 0)
        Me.TLP1.Controls.Add(Me.BTN_GetFW, 0, 6)
        Me.TLP1.Controls.Add(Me.loadRefresh, 2, 5)
        Me.TLP1.Controls.Add(Me.keyCLRform, 2, 6)
        Me.TLP1.Location = New System.Drawing.Point(3, 105)
        Me.TLP1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.TLP1.MaximumSize = New System.Drawing.Size(190, 0)
        Me.TLP1.Name = "TLP1"
        Me.TLP1.RowCount = 7
        Me.TLP1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TLP1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TLP1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TLP1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TLP1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TLP1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TLP1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TLP1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLP1.Size = New System.Drawing.Size(190, 229)
        Me.TLP1.TabIndex = 141
        '
        'AddNewBtn
        '
        Me.AddNewBtn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddNewBtn.Appearance = System.Windows.Forms.Appearance.Button
        Me.AddNewBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.AddNewBtn.Checked = My.MySettings.Default.WRadd
        Me.AddNewBtn.checkedOFFColor = System.Drawing.Color.Crimson
        Me.AddNewBtn.checkedONColor = System.Drawing.Color.SeaGreen
        Me.AddNewBtn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AddNewBtn.CheckTextOFF = "New"
        Me.AddNewBtn.CheckTextON = "Add"
        Me.TLP1.SetColumnSpan(Me.AddNewBtn, 2)
        Me.AddNewBtn.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "WRadd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddNewBtn.FlatAppearance.BorderSize = 0
        Me.AddNewBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightSteelBlue
        Me.AddNewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddNewBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddNewBtn.Indication = True
        Me.AddNewBtn.Location = New System.Drawing.Point(96, 123)
        Me.AddNewBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.AddNewBtn.MinimumSize = New System.Drawing.Size(60, 20)
        Me.AddNewBtn.Name = "AddNewBtn"
        Me.AddNewBtn.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.AddNewBtn.Size = New System.Drawing.Size(92, 32)
        Me.AddNewBtn.TabIndex = 252
        Me.AddNewBtn.TabStop = False
        Me.AddNewBtn.Text = "Add"
        Me.AddNewBtn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AddNewBtn.UseVisualStyleBackColor = False
        '
        'Winds_id_Lbl
        '
        Me.Winds_id_Lbl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Winds_id_Lbl.AutoSize = True
        Me.Winds_id_Lbl.BackColor = System.Drawing.Color.Gainsboro
        Me.TLP1.SetColumnSpan(Me.Winds_id_Lbl, 4)
        Me.Winds_id_Lbl.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "WRid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Winds_id_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Winds_id_Lbl.Location = New System.Drawing.Point(1, 1)
        Me.Winds_id_Lbl.Margin = New System.Windows.Forms.Padding(1)
        Me.Winds_id_Lbl.Name = "Winds_id_Lbl"
        Me.Winds_id_Lbl.Size = New System.Drawing.Size(188, 19)
        Me.Winds_id_Lbl.TabIndex = 254
        Me.Winds_id_Lbl.Text = My.MySettings.Default.WRid
        Me.Winds_id_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WindPathTbl
        '
        Me.WindPathTbl.AutoSize = True
        Me.WindPathTbl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.WindPathTbl.ColumnCount = 2
        Me.WindPathTbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.WindPathTbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.WindPathTbl.Controls.Add(Me.TableLayoutPanel2, 0, 3)
        Me.WindPathTbl.Controls.Add(Me.WindP_Locate, 0, 1)
        Me.WindPathTbl.Controls.Add(Me.WindPathLbl, 0, 0)
        Me.WindPathTbl.Controls.Add(Me.WindP_Add, 0, 2)
        Me.WindPathTbl.Controls.Add(Me.WindP_Clear, 1, 2)
        Me.WindPathTbl.Controls.Add(Me.WindP_Redraw, 1, 1)
        Me.WindPathTbl.Enabled = False
        Me.WindPathTbl.Location = New System.Drawing.Point(3, 340)
        Me.WindPathTbl.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.WindPathTbl.MaximumSize = New System.Drawing.Size(190, 0)
        Me.WindPathTbl.MinimumSize = New System.Drawing.Size(190, 0)
        Me.WindPathTbl.Name = "WindPathTbl"
        Me.WindPathTbl.RowCount = 4
        Me.WindPathTbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.WindPathTbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.WindPathTbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.WindPathTbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.WindPathTbl.Size = New System.Drawing.Size(190, 126)
        Me.WindPathTbl.TabIndex = 256
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.WindPathTbl.SetColumnSpan(Me.TableLayoutPanel2, 2)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.wp4_btn, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.wp3_btn, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.wp2_btn, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.wp1_btn, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 92)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(190, 34)
        Me.TableLayoutPanel2.TabIndex = 256
        '
        'WindPathLbl
        '
        Me.WindPathLbl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindPathLbl.AutoSize = True
        Me.WindPathLbl.BackColor = System.Drawing.Color.Silver
        Me.WindPathTbl.SetColumnSpan(Me.WindPathLbl, 2)
        Me.WindPathLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WindPathLbl.Location = New System.Drawing.Point(2, 4)
        Me.WindPathLbl.Margin = New System.Windows.Forms.Padding(2, 4, 2, 2)
        Me.WindPathLbl.Name = "WindPathLbl"
        Me.WindPathLbl.Size = New System.Drawing.Size(186, 18)
        Me.WindPathLbl.TabIndex = 245
        Me.WindPathLbl.Text = "Wind Path"
        Me.WindPathLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'windsDGV
        '
        Me.windsDGV.AllowUserToAddRows = False
        Me.windsDGV.AllowUserToDeleteRows = False
        Me.windsDGV.AllowUserToResizeColumns = False
        Me.windsDGV.AllowUserToResizeRows = False
        Me.windsDGV.AutoGenerateColumns = False
        Me.windsDGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.windsDGV.BackgroundColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.windsDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.windsDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.windsDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Colour, Me.Selected, Me.Alt, Me.Spd, Me.Dir})
        Me.windsDGV.DataSource = Me.wRbs
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.windsDGV.DefaultCellStyle = DataGridViewCellStyle4
        Me.windsDGV.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.windsDGV.EnableHeadersVisualStyles = False
        Me.windsDGV.Location = New System.Drawing.Point(2, 2)
        Me.windsDGV.Margin = New System.Windows.Forms.Padding(2, 2, 2, 1)
        Me.windsDGV.MaximumSize = New System.Drawing.Size(190, 0)
        Me.windsDGV.MinimumSize = New System.Drawing.Size(190, 100)
        Me.windsDGV.MultiSelect = False
        Me.windsDGV.Name = "windsDGV"
        Me.windsDGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.windsDGV.RowHeadersVisible = False
        Me.windsDGV.RowHeadersWidth = 62
        Me.windsDGV.RowTemplate.Height = 26
        Me.windsDGV.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.windsDGV.Size = New System.Drawing.Size(190, 100)
        Me.windsDGV.TabIndex = 102
        Me.windsDGV.TabStop = False
        '
        'Colour
        '
        Me.Colour.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Colour.DataPropertyName = "Colour"
        Me.Colour.FillWeight = 56.30632!
        Me.Colour.HeaderText = ""
        Me.Colour.MinimumWidth = 26
        Me.Colour.Name = "Colour"
        Me.Colour.ReadOnly = True
        Me.Colour.Width = 26
        '
        'Selected
        '
        Me.Selected.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Selected.DataPropertyName = "Selected"
        Me.Selected.FillWeight = 56.82376!
        Me.Selected.HeaderText = ""
        Me.Selected.MinimumWidth = 26
        Me.Selected.Name = "Selected"
        Me.Selected.Width = 26
        '
        'Alt
        '
        Me.Alt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Alt.DataPropertyName = "Alt"
        Me.Alt.FillWeight = 35.0!
        Me.Alt.HeaderText = "Alt"
        Me.Alt.MinimumWidth = 38
        Me.Alt.Name = "Alt"
        '
        'Spd
        '
        Me.Spd.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Spd.DataPropertyName = "Spd"
        Me.Spd.FillWeight = 30.0!
        Me.Spd.HeaderText = "Spd"
        Me.Spd.MinimumWidth = 38
        Me.Spd.Name = "Spd"
        '
        'Dir
        '
        Me.Dir.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Dir.DataPropertyName = "Dir"
        Me.Dir.FillWeight = 35.0!
        Me.Dir.HeaderText = "Dir"
        Me.Dir.MinimumWidth = 38
        Me.Dir.Name = "Dir"
        '
        'wRbs
        '
        Me.wRbs.DataMember = "wR"
        Me.wRbs.DataSource = Me.Windreader1
        '
        'Panel3
        '
        Me.Panel3.AutoSize = True
        Me.Panel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(0, 0)
        Me.Panel3.TabIndex = 245
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel3)
        Me.FlowLayoutPanel1.Controls.Add(Me.windsDGV)
        Me.FlowLayoutPanel1.Controls.Add(Me.TLP1)
        Me.FlowLayoutPanel1.Controls.Add(Me.WindPathTbl)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(8, 8)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(196, 467)
        Me.FlowLayoutPanel1.TabIndex = 97
        '
        'Winds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1003, 638)
        Me.ContextMenuStrip = Me.windsContextMenu
        Me.Controls.Add(Me.FlowLayoutPanel2)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me, "Welcome")
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(119, 50)
        Me.Name = "Winds"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Windreader"
        Me.TopMost = True
        CType(Me.dgv2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wRSbs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Windreader1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KeypadFLP.ResumeLayout(False)
        Me.KeypadFLP.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.settingsP.ResumeLayout(False)
        Me.settingsP.PerformLayout()
        CType(Me.WindP_TrkWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WindP_Vspd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.WindLineLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.taWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.windsContextMenu.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.TLP1.ResumeLayout(False)
        Me.TLP1.PerformLayout()
        Me.WindPathTbl.ResumeLayout(False)
        Me.WindPathTbl.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.windsDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wRbs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
