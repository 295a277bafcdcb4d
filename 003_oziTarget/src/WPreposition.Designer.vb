Partial Class WPreposition
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.N2_Btn = New System.Windows.Forms.Button()
		Me.N1_Btn = New System.Windows.Forms.Button()
		Me.E2_btn = New System.Windows.Forms.Button()
		Me.W1_Btn = New System.Windows.Forms.Button()
		Me.W2_Btn = New System.Windows.Forms.Button()
		Me.S1_Btn = New System.Windows.Forms.Button()
		Me.S2_Btn = New System.Windows.Forms.Button()
		Me.eastingNew = New System.Windows.Forms.TextBox()
		Me.northingNew = New System.Windows.Forms.TextBox()
		Me.wpName = New System.Windows.Forms.TextBox()
		Me.move10m_Btn = New System.Windows.Forms.Button()
		Me.mDataum = New System.Windows.Forms.TextBox()
		Me.wzone = New System.Windows.Forms.TextBox()
		Me.move100m_Btn = New System.Windows.Forms.Button()
		Me.move1km_Btn = New System.Windows.Forms.Button()
		Me.moveReset_Btn = New System.Windows.Forms.Button()
		Me.E1_Btn = New System.Windows.Forms.Button()
		Me.btnMove = New System.Windows.Forms.Button()
		Me.FLP = New System.Windows.Forms.FlowLayoutPanel()
		Me.btnSelect = New System.Windows.Forms.Button()
		Me.Box1 = New System.Windows.Forms.TableLayoutPanel()
		Me.northMeters = New System.Windows.Forms.Label()
		Me.wpName_main = New System.Windows.Forms.Label()
		Me.eastMeters = New System.Windows.Forms.Label()
		Me.wpNorth_Main = New System.Windows.Forms.Label()
		Me.wpEast_Main = New System.Windows.Forms.Label()
		Me.wpElev_Main = New System.Windows.Forms.Label()
		Me.Box2 = New System.Windows.Forms.TableLayoutPanel()
		Me.dEast = New System.Windows.Forms.TextBox()
		Me.dNorth = New System.Windows.Forms.TextBox()
		Me.wpElev = New System.Windows.Forms.TextBox()
		Me.Box2b = New System.Windows.Forms.TableLayoutPanel()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.fontSize = New System.Windows.Forms.NumericUpDown()
		Me.DisplayDefault = New System.Windows.Forms.CheckBox()
		Me.bColour = New System.Windows.Forms.Label()
		Me.Panel2 = New System.Windows.Forms.Panel()
		Me.gridDispNote = New System.Windows.Forms.TextBox()
		Me.wptElev3 = New System.Windows.Forms.TextBox()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.mma = New System.Windows.Forms.TextBox()
		Me.keypadBtn = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.btnPickonMap = New System.Windows.Forms.Button()
		Me.btnMakeWpt = New System.Windows.Forms.Button()
		Me.CtrOnNew = New System.Windows.Forms.CheckBox()
		Me.BtnEdit = New System.Windows.Forms.Button()
		Me.btnPaint = New System.Windows.Forms.Button()
		Me.BtnNew = New System.Windows.Forms.Button()
		Me.Box3A = New System.Windows.Forms.Panel()
		Me.Box3B = New System.Windows.Forms.TableLayoutPanel()
		Me.BtnRound_500m = New System.Windows.Forms.RadioButton()
		Me.BtnRound_100m = New System.Windows.Forms.RadioButton()
		Me.BtnRound_10m = New System.Windows.Forms.RadioButton()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.W_Btn = New System.Windows.Forms.Button()
		Me.E_Btn = New System.Windows.Forms.Button()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.N_Btn = New System.Windows.Forms.Button()
		Me.S_Btn = New System.Windows.Forms.Button()
		Me.BtnMoveReset = New System.Windows.Forms.Button()
		Me.BtnMove10m = New System.Windows.Forms.Button()
		Me.BtnMove100m = New System.Windows.Forms.Button()
		Me.BtnMove1km = New System.Windows.Forms.Button()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Box4 = New System.Windows.Forms.TableLayoutPanel()
		Me.bColour2 = New System.Windows.Forms.Label()
		Me.fontSize2 = New System.Windows.Forms.NumericUpDown()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.oeDefault = New System.Windows.Forms.CheckBox()
		Me.BtnPaintSelect = New System.Windows.Forms.Button()
		Me.clickwarning_lbl = New System.Windows.Forms.Label()
		Me.btnDone = New System.Windows.Forms.Button()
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
		Me.keyTab = New System.Windows.Forms.Label()
		Me.keyTab2 = New System.Windows.Forms.Label()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.FLP.SuspendLayout()
		Me.Box1.SuspendLayout()
		Me.Box2.SuspendLayout()
		Me.Box2b.SuspendLayout()
		CType(Me.fontSize, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel2.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.Box3A.SuspendLayout()
		Me.Box3B.SuspendLayout()
		Me.Box4.SuspendLayout()
		CType(Me.fontSize2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KeypadFLP.SuspendLayout()
		Me.SuspendLayout()
		'
		'N2_Btn
		'
		Me.N2_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.N2_Btn.BackColor = System.Drawing.Color.Transparent
		Me.N2_Btn.BackgroundImage = My.Resources.Resources.arrow_up_wpt1
		Me.N2_Btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.N2_Btn.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
		Me.N2_Btn.FlatAppearance.BorderSize = 0
		Me.N2_Btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.CornflowerBlue
		Me.N2_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGreen
		Me.N2_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
		Me.N2_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.N2_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.N2_Btn.Location = New System.Drawing.Point(63, 2)
		Me.N2_Btn.Margin = New System.Windows.Forms.Padding(0)
		Me.N2_Btn.Name = "N2_Btn"
		Me.N2_Btn.Size = New System.Drawing.Size(34, 30)
		Me.N2_Btn.TabIndex = 2
		Me.N2_Btn.TabStop = False
		Me.N2_Btn.UseVisualStyleBackColor = False
		'
		'N1_Btn
		'
		Me.N1_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.N1_Btn.BackColor = System.Drawing.Color.Transparent
		Me.N1_Btn.BackgroundImage = My.Resources.Resources.arrow_up_wpt2
		Me.N1_Btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.N1_Btn.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
		Me.N1_Btn.FlatAppearance.BorderSize = 0
		Me.N1_Btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.CornflowerBlue
		Me.N1_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGreen
		Me.N1_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
		Me.N1_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.N1_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.N1_Btn.Location = New System.Drawing.Point(63, 35)
		Me.N1_Btn.Name = "N1_Btn"
		Me.N1_Btn.Size = New System.Drawing.Size(34, 22)
		Me.N1_Btn.TabIndex = 3
		Me.N1_Btn.TabStop = False
		Me.N1_Btn.UseVisualStyleBackColor = False
		'
		'E2_btn
		'
		Me.E2_btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.E2_btn.BackColor = System.Drawing.Color.Transparent
		Me.E2_btn.BackgroundImage = My.Resources.Resources.arrow_right_wpt1
		Me.E2_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.E2_btn.FlatAppearance.BorderSize = 0
		Me.E2_btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGreen
		Me.E2_btn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
		Me.E2_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.E2_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.E2_btn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.E2_btn.Location = New System.Drawing.Point(120, 45)
		Me.E2_btn.Margin = New System.Windows.Forms.Padding(0)
		Me.E2_btn.Name = "E2_btn"
		Me.E2_btn.Size = New System.Drawing.Size(30, 34)
		Me.E2_btn.TabIndex = 5
		Me.E2_btn.TabStop = False
		Me.E2_btn.UseVisualStyleBackColor = False
		'
		'W1_Btn
		'
		Me.W1_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.W1_Btn.BackColor = System.Drawing.Color.Transparent
		Me.W1_Btn.BackgroundImage = My.Resources.Resources.arrow_left_wpt2
		Me.W1_Btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.W1_Btn.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
		Me.W1_Btn.FlatAppearance.BorderSize = 0
		Me.W1_Btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.CornflowerBlue
		Me.W1_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGreen
		Me.W1_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
		Me.W1_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.W1_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.W1_Btn.Location = New System.Drawing.Point(43, 45)
		Me.W1_Btn.Name = "W1_Btn"
		Me.W1_Btn.Size = New System.Drawing.Size(22, 34)
		Me.W1_Btn.TabIndex = 6
		Me.W1_Btn.TabStop = False
		Me.W1_Btn.UseVisualStyleBackColor = False
		'
		'W2_Btn
		'
		Me.W2_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.W2_Btn.BackColor = System.Drawing.Color.Transparent
		Me.W2_Btn.BackgroundImage = My.Resources.Resources.arrow_left_wpt1
		Me.W2_Btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.W2_Btn.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
		Me.W2_Btn.FlatAppearance.BorderSize = 0
		Me.W2_Btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.CornflowerBlue
		Me.W2_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGreen
		Me.W2_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
		Me.W2_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.W2_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.W2_Btn.Location = New System.Drawing.Point(10, 45)
		Me.W2_Btn.Margin = New System.Windows.Forms.Padding(0)
		Me.W2_Btn.Name = "W2_Btn"
		Me.W2_Btn.Size = New System.Drawing.Size(30, 34)
		Me.W2_Btn.TabIndex = 7
		Me.W2_Btn.TabStop = False
		Me.W2_Btn.UseVisualStyleBackColor = False
		'
		'S1_Btn
		'
		Me.S1_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.S1_Btn.BackColor = System.Drawing.Color.Transparent
		Me.S1_Btn.BackgroundImage = My.Resources.Resources.arrow_down_wpt2
		Me.S1_Btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.S1_Btn.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
		Me.S1_Btn.FlatAppearance.BorderSize = 0
		Me.S1_Btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.CornflowerBlue
		Me.S1_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGreen
		Me.S1_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
		Me.S1_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.S1_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.S1_Btn.Location = New System.Drawing.Point(63, 67)
		Me.S1_Btn.Name = "S1_Btn"
		Me.S1_Btn.Size = New System.Drawing.Size(34, 22)
		Me.S1_Btn.TabIndex = 8
		Me.S1_Btn.TabStop = False
		Me.S1_Btn.UseVisualStyleBackColor = False
		'
		'S2_Btn
		'
		Me.S2_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.S2_Btn.BackColor = System.Drawing.Color.Transparent
		Me.S2_Btn.BackgroundImage = My.Resources.Resources.arrow_down_wpt1
		Me.S2_Btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.S2_Btn.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
		Me.S2_Btn.FlatAppearance.BorderSize = 0
		Me.S2_Btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.CornflowerBlue
		Me.S2_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGreen
		Me.S2_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
		Me.S2_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.S2_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.S2_Btn.Location = New System.Drawing.Point(63, 92)
		Me.S2_Btn.Margin = New System.Windows.Forms.Padding(0)
		Me.S2_Btn.Name = "S2_Btn"
		Me.S2_Btn.Size = New System.Drawing.Size(34, 30)
		Me.S2_Btn.TabIndex = 9
		Me.S2_Btn.TabStop = False
		Me.S2_Btn.UseVisualStyleBackColor = False
		'
		'eastingNew
		'
		Me.eastingNew.BackColor = System.Drawing.SystemColors.ControlLight
		Me.eastingNew.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.eastingNew.Enabled = False
		Me.eastingNew.Location = New System.Drawing.Point(31, 17)
		Me.eastingNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
		Me.eastingNew.MaximumSize = New System.Drawing.Size(57, 13)
		Me.eastingNew.MinimumSize = New System.Drawing.Size(57, 13)
		Me.eastingNew.Name = "eastingNew"
		Me.eastingNew.Size = New System.Drawing.Size(57, 13)
		Me.eastingNew.TabIndex = 12
		Me.eastingNew.TabStop = False
		Me.eastingNew.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'northingNew
		'
		Me.northingNew.BackColor = System.Drawing.SystemColors.ControlLight
		Me.northingNew.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.northingNew.Enabled = False
		Me.northingNew.Location = New System.Drawing.Point(90, 17)
		Me.northingNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
		Me.northingNew.MaximumSize = New System.Drawing.Size(59, 13)
		Me.northingNew.MinimumSize = New System.Drawing.Size(59, 13)
		Me.northingNew.Name = "northingNew"
		Me.northingNew.Size = New System.Drawing.Size(59, 13)
		Me.northingNew.TabIndex = 14
		Me.northingNew.TabStop = False
		Me.northingNew.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'wpName
		'
		Me.wpName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Box2.SetColumnSpan(Me.wpName, 2)
		Me.wpName.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "WPTtoolsNewName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.wpName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.wpName.Location = New System.Drawing.Point(0, 1)
		Me.wpName.Margin = New System.Windows.Forms.Padding(0, 1, 0, 2)
		Me.wpName.Name = "wpName"
		Me.wpName.Size = New System.Drawing.Size(160, 23)
		Me.wpName.TabIndex = 1
		Me.wpName.Text = My.MySettings.Default.WPTtoolsNewName
		Me.wpName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'move10m_Btn
		'
		Me.move10m_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.move10m_Btn.BackColor = System.Drawing.Color.LightSteelBlue
		Me.move10m_Btn.FlatAppearance.BorderSize = 0
		Me.move10m_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.move10m_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.move10m_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.move10m_Btn.Location = New System.Drawing.Point(0, 1)
		Me.move10m_Btn.Margin = New System.Windows.Forms.Padding(3, 3, 6, 6)
		Me.move10m_Btn.Name = "move10m_Btn"
		Me.move10m_Btn.Size = New System.Drawing.Size(50, 30)
		Me.move10m_Btn.TabIndex = 16
		Me.move10m_Btn.TabStop = False
		Me.move10m_Btn.Text = "10m"
		Me.move10m_Btn.UseVisualStyleBackColor = False
		'
		'mDataum
		'
		Me.mDataum.BackColor = System.Drawing.SystemColors.ControlLight
		Me.mDataum.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.mDataum.Enabled = False
		Me.mDataum.Location = New System.Drawing.Point(1, 32)
		Me.mDataum.Margin = New System.Windows.Forms.Padding(1)
		Me.mDataum.MaximumSize = New System.Drawing.Size(148, 13)
		Me.mDataum.MinimumSize = New System.Drawing.Size(148, 13)
		Me.mDataum.Name = "mDataum"
		Me.mDataum.Size = New System.Drawing.Size(148, 13)
		Me.mDataum.TabIndex = 17
		Me.mDataum.TabStop = False
		Me.mDataum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'wzone
		'
		Me.wzone.BackColor = System.Drawing.SystemColors.ControlLight
		Me.wzone.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.wzone.Enabled = False
		Me.wzone.Location = New System.Drawing.Point(1, 17)
		Me.wzone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
		Me.wzone.MaximumSize = New System.Drawing.Size(28, 13)
		Me.wzone.MinimumSize = New System.Drawing.Size(28, 13)
		Me.wzone.Name = "wzone"
		Me.wzone.Size = New System.Drawing.Size(28, 13)
		Me.wzone.TabIndex = 18
		Me.wzone.TabStop = False
		Me.wzone.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'move100m_Btn
		'
		Me.move100m_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.move100m_Btn.BackColor = System.Drawing.Color.LightSteelBlue
		Me.move100m_Btn.FlatAppearance.BorderSize = 0
		Me.move100m_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.move100m_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.move100m_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.move100m_Btn.Location = New System.Drawing.Point(109, 1)
		Me.move100m_Btn.Margin = New System.Windows.Forms.Padding(6, 3, 3, 6)
		Me.move100m_Btn.Name = "move100m_Btn"
		Me.move100m_Btn.Size = New System.Drawing.Size(50, 30)
		Me.move100m_Btn.TabIndex = 26
		Me.move100m_Btn.TabStop = False
		Me.move100m_Btn.Text = "100m"
		Me.move100m_Btn.UseVisualStyleBackColor = False
		'
		'move1km_Btn
		'
		Me.move1km_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.move1km_Btn.BackColor = System.Drawing.Color.LightSteelBlue
		Me.move1km_Btn.FlatAppearance.BorderSize = 0
		Me.move1km_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.move1km_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.move1km_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.move1km_Btn.Location = New System.Drawing.Point(0, 92)
		Me.move1km_Btn.Margin = New System.Windows.Forms.Padding(3, 6, 6, 3)
		Me.move1km_Btn.Name = "move1km_Btn"
		Me.move1km_Btn.Size = New System.Drawing.Size(50, 30)
		Me.move1km_Btn.TabIndex = 27
		Me.move1km_Btn.TabStop = False
		Me.move1km_Btn.Text = "1Km"
		Me.move1km_Btn.UseVisualStyleBackColor = False
		'
		'moveReset_Btn
		'
		Me.moveReset_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.moveReset_Btn.BackColor = System.Drawing.Color.LightSteelBlue
		Me.moveReset_Btn.FlatAppearance.BorderSize = 0
		Me.moveReset_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.moveReset_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.moveReset_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.moveReset_Btn.Location = New System.Drawing.Point(110, 93)
		Me.moveReset_Btn.Margin = New System.Windows.Forms.Padding(6, 6, 3, 3)
		Me.moveReset_Btn.Name = "moveReset_Btn"
		Me.moveReset_Btn.Size = New System.Drawing.Size(50, 30)
		Me.moveReset_Btn.TabIndex = 28
		Me.moveReset_Btn.TabStop = False
		Me.moveReset_Btn.Text = "Reset"
		Me.moveReset_Btn.UseVisualStyleBackColor = False
		'
		'E1_Btn
		'
		Me.E1_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.E1_Btn.BackColor = System.Drawing.Color.Transparent
		Me.E1_Btn.BackgroundImage = My.Resources.Resources.arrow_right_wpt2
		Me.E1_Btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.E1_Btn.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
		Me.E1_Btn.FlatAppearance.BorderSize = 0
		Me.E1_Btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.CornflowerBlue
		Me.E1_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGreen
		Me.E1_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
		Me.E1_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.E1_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.E1_Btn.Location = New System.Drawing.Point(94, 45)
		Me.E1_Btn.Name = "E1_Btn"
		Me.E1_Btn.Size = New System.Drawing.Size(22, 34)
		Me.E1_Btn.TabIndex = 4
		Me.E1_Btn.TabStop = False
		Me.E1_Btn.UseVisualStyleBackColor = False
		'
		'btnMove
		'
		Me.btnMove.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnMove.BackColor = System.Drawing.Color.LightSteelBlue
		Me.btnMove.FlatAppearance.BorderSize = 0
		Me.btnMove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.btnMove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.btnMove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnMove.Location = New System.Drawing.Point(6, 544)
		Me.btnMove.Margin = New System.Windows.Forms.Padding(6, 2, 6, 2)
		Me.btnMove.MinimumSize = New System.Drawing.Size(160, 24)
		Me.btnMove.Name = "btnMove"
		Me.btnMove.Size = New System.Drawing.Size(160, 24)
		Me.btnMove.TabIndex = 32
		Me.btnMove.TabStop = False
		Me.btnMove.Text = "Move"
		Me.ToolTip1.SetToolTip(Me.btnMove, "Move or reposition waypoint")
		Me.btnMove.UseVisualStyleBackColor = False
		'
		'FLP
		'
		Me.FLP.AutoSize = True
		Me.FLP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.FLP.Controls.Add(Me.btnSelect)
		Me.FLP.Controls.Add(Me.Box1)
		Me.FLP.Controls.Add(Me.Box2)
		Me.FLP.Controls.Add(Me.Box2b)
		Me.FLP.Controls.Add(Me.BtnEdit)
		Me.FLP.Controls.Add(Me.btnPaint)
		Me.FLP.Controls.Add(Me.BtnNew)
		Me.FLP.Controls.Add(Me.btnMove)
		Me.FLP.Controls.Add(Me.Box3A)
		Me.FLP.Controls.Add(Me.Box3B)
		Me.FLP.Controls.Add(Me.Box4)
		Me.FLP.Controls.Add(Me.clickwarning_lbl)
		Me.FLP.Controls.Add(Me.btnDone)
		Me.FLP.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
		Me.FLP.Location = New System.Drawing.Point(0, 0)
		Me.FLP.MinimumSize = New System.Drawing.Size(160, 0)
		Me.FLP.Name = "FLP"
		Me.FLP.Size = New System.Drawing.Size(172, 1149)
		Me.FLP.TabIndex = 36
		'
		'btnSelect
		'
		Me.btnSelect.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnSelect.BackColor = System.Drawing.Color.LightSteelBlue
		Me.btnSelect.FlatAppearance.BorderSize = 0
		Me.btnSelect.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.btnSelect.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.btnSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnSelect.Location = New System.Drawing.Point(6, 3)
		Me.btnSelect.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
		Me.btnSelect.MaximumSize = New System.Drawing.Size(160, 24)
		Me.btnSelect.MinimumSize = New System.Drawing.Size(160, 24)
		Me.btnSelect.Name = "btnSelect"
		Me.btnSelect.Size = New System.Drawing.Size(160, 24)
		Me.btnSelect.TabIndex = 29
		Me.btnSelect.TabStop = False
		Me.btnSelect.Text = "Select"
		Me.ToolTip1.SetToolTip(Me.btnSelect, "Select a waypoint to work with")
		Me.btnSelect.UseVisualStyleBackColor = False
		'
		'Box1
		'
		Me.Box1.AutoSize = True
		Me.Box1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.Box1.BackColor = System.Drawing.SystemColors.Control
		Me.Box1.ColumnCount = 4
		Me.Box1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
		Me.Box1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
		Me.Box1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
		Me.Box1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
		Me.Box1.Controls.Add(Me.northMeters, 3, 1)
		Me.Box1.Controls.Add(Me.wpName_main, 0, 0)
		Me.Box1.Controls.Add(Me.eastMeters, 1, 1)
		Me.Box1.Controls.Add(Me.wpNorth_Main, 2, 1)
		Me.Box1.Controls.Add(Me.wpEast_Main, 0, 1)
		Me.Box1.Controls.Add(Me.wpElev_Main, 0, 2)
		Me.Box1.Location = New System.Drawing.Point(6, 33)
		Me.Box1.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
		Me.Box1.Name = "Box1"
		Me.Box1.RowCount = 3
		Me.Box1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
		Me.Box1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
		Me.Box1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
		Me.Box1.Size = New System.Drawing.Size(160, 84)
		Me.Box1.TabIndex = 140
		'
		'northMeters
		'
		Me.northMeters.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.northMeters.AutoSize = True
		Me.northMeters.BackColor = System.Drawing.SystemColors.ControlLight
		Me.northMeters.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.northMeters.Location = New System.Drawing.Point(145, 30)
		Me.northMeters.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
		Me.northMeters.Name = "northMeters"
		Me.northMeters.Size = New System.Drawing.Size(15, 24)
		Me.northMeters.TabIndex = 140
		Me.northMeters.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'wpName_main
		'
		Me.wpName_main.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.wpName_main.AutoSize = True
		Me.wpName_main.BackColor = System.Drawing.SystemColors.ControlLight
		Me.Box1.SetColumnSpan(Me.wpName_main, 4)
		Me.wpName_main.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.wpName_main.Location = New System.Drawing.Point(0, 2)
		Me.wpName_main.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
		Me.wpName_main.Name = "wpName_main"
		Me.wpName_main.Size = New System.Drawing.Size(160, 24)
		Me.wpName_main.TabIndex = 31
		Me.wpName_main.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'eastMeters
		'
		Me.eastMeters.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.eastMeters.AutoSize = True
		Me.eastMeters.BackColor = System.Drawing.SystemColors.ControlLight
		Me.eastMeters.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.eastMeters.Location = New System.Drawing.Point(65, 30)
		Me.eastMeters.Margin = New System.Windows.Forms.Padding(0, 2, 2, 2)
		Me.eastMeters.Name = "eastMeters"
		Me.eastMeters.Size = New System.Drawing.Size(13, 24)
		Me.eastMeters.TabIndex = 139
		Me.eastMeters.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'wpNorth_Main
		'
		Me.wpNorth_Main.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.wpNorth_Main.AutoSize = True
		Me.wpNorth_Main.BackColor = System.Drawing.SystemColors.ControlLight
		Me.wpNorth_Main.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.wpNorth_Main.Location = New System.Drawing.Point(82, 30)
		Me.wpNorth_Main.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
		Me.wpNorth_Main.Name = "wpNorth_Main"
		Me.wpNorth_Main.Size = New System.Drawing.Size(63, 24)
		Me.wpNorth_Main.TabIndex = 33
		Me.wpNorth_Main.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'wpEast_Main
		'
		Me.wpEast_Main.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.wpEast_Main.AutoSize = True
		Me.wpEast_Main.BackColor = System.Drawing.SystemColors.ControlLight
		Me.wpEast_Main.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.wpEast_Main.Location = New System.Drawing.Point(0, 30)
		Me.wpEast_Main.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
		Me.wpEast_Main.Name = "wpEast_Main"
		Me.wpEast_Main.Size = New System.Drawing.Size(65, 24)
		Me.wpEast_Main.TabIndex = 32
		Me.wpEast_Main.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'wpElev_Main
		'
		Me.wpElev_Main.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.wpElev_Main.AutoSize = True
		Me.wpElev_Main.BackColor = System.Drawing.SystemColors.ControlLight
		Me.Box1.SetColumnSpan(Me.wpElev_Main, 4)
		Me.wpElev_Main.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.wpElev_Main.Location = New System.Drawing.Point(0, 58)
		Me.wpElev_Main.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
		Me.wpElev_Main.Name = "wpElev_Main"
		Me.wpElev_Main.Size = New System.Drawing.Size(160, 24)
		Me.wpElev_Main.TabIndex = 40
		Me.wpElev_Main.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Box2
		'
		Me.Box2.AutoSize = True
		Me.Box2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.Box2.ColumnCount = 2
		Me.Box2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
		Me.Box2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
		Me.Box2.Controls.Add(Me.wpName, 0, 0)
		Me.Box2.Controls.Add(Me.dEast, 0, 1)
		Me.Box2.Controls.Add(Me.dNorth, 1, 1)
		Me.Box2.Controls.Add(Me.wpElev, 0, 2)
		Me.Box2.Location = New System.Drawing.Point(6, 123)
		Me.Box2.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
		Me.Box2.Name = "Box2"
		Me.Box2.RowCount = 3
		Me.Box2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
		Me.Box2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
		Me.Box2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
		Me.Box2.Size = New System.Drawing.Size(160, 90)
		Me.Box2.TabIndex = 144
		'
		'dEast
		'
		Me.dEast.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.dEast.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "newWPeast", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.dEast.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dEast.Location = New System.Drawing.Point(0, 30)
		Me.dEast.Margin = New System.Windows.Forms.Padding(0, 2, 2, 1)
		Me.dEast.MaxLength = 3
		Me.dEast.Name = "dEast"
		Me.dEast.Size = New System.Drawing.Size(78, 31)
		Me.dEast.TabIndex = 2
		Me.dEast.Text = My.MySettings.Default.newWPeast
		Me.dEast.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.dEast, "Set the Easting")
		'
		'dNorth
		'
		Me.dNorth.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.dNorth.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "newWPnorth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.dNorth.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dNorth.Location = New System.Drawing.Point(82, 30)
		Me.dNorth.Margin = New System.Windows.Forms.Padding(2, 2, 0, 1)
		Me.dNorth.MaxLength = 5
		Me.dNorth.Name = "dNorth"
		Me.dNorth.Size = New System.Drawing.Size(78, 31)
		Me.dNorth.TabIndex = 3
		Me.dNorth.Text = My.MySettings.Default.newWPnorth
		Me.dNorth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.dNorth, "Set the Northing")
		'
		'wpElev
		'
		Me.wpElev.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Box2.SetColumnSpan(Me.wpElev, 2)
		Me.wpElev.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.wpElev.Location = New System.Drawing.Point(0, 64)
		Me.wpElev.Margin = New System.Windows.Forms.Padding(0, 2, 0, 1)
		Me.wpElev.Name = "wpElev"
		Me.wpElev.Size = New System.Drawing.Size(160, 22)
		Me.wpElev.TabIndex = 4
		Me.wpElev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Box2b
		'
		Me.Box2b.AutoSize = True
		Me.Box2b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.Box2b.ColumnCount = 2
		Me.Box2b.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
		Me.Box2b.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
		Me.Box2b.Controls.Add(Me.Label8, 0, 2)
		Me.Box2b.Controls.Add(Me.fontSize, 1, 4)
		Me.Box2b.Controls.Add(Me.DisplayDefault, 1, 3)
		Me.Box2b.Controls.Add(Me.bColour, 0, 4)
		Me.Box2b.Controls.Add(Me.Panel2, 0, 0)
		Me.Box2b.Controls.Add(Me.Label7, 0, 3)
		Me.Box2b.Controls.Add(Me.Panel1, 0, 1)
		Me.Box2b.Controls.Add(Me.btnPickonMap, 0, 6)
		Me.Box2b.Controls.Add(Me.btnMakeWpt, 0, 5)
		Me.Box2b.Controls.Add(Me.CtrOnNew, 1, 2)
		Me.Box2b.Location = New System.Drawing.Point(6, 216)
		Me.Box2b.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
		Me.Box2b.Name = "Box2b"
		Me.Box2b.RowCount = 7
		Me.Box2b.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
		Me.Box2b.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
		Me.Box2b.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
		Me.Box2b.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
		Me.Box2b.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
		Me.Box2b.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
		Me.Box2b.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
		Me.Box2b.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.Box2b.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.Box2b.Size = New System.Drawing.Size(160, 242)
		Me.Box2b.TabIndex = 139
		'
		'Label8
		'
		Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Label8.AutoSize = True
		Me.Label8.BackColor = System.Drawing.Color.LightGray
		Me.Label8.Location = New System.Drawing.Point(0, 104)
		Me.Label8.Margin = New System.Windows.Forms.Padding(0, 0, 0, 2)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(80, 22)
		Me.Label8.TabIndex = 140
		Me.Label8.Text = "Center on New"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'fontSize
		'
		Me.fontSize.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "WpTool_Fsize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.fontSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fontSize.Location = New System.Drawing.Point(83, 155)
		Me.fontSize.Maximum = New Decimal(New Integer() {36, 0, 0, 0})
		Me.fontSize.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
		Me.fontSize.Name = "fontSize"
		Me.fontSize.Size = New System.Drawing.Size(74, 26)
		Me.fontSize.TabIndex = 146
		Me.fontSize.TabStop = False
		Me.fontSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.fontSize, "Set the new waypoint text size")
		Me.fontSize.Value = My.MySettings.Default.WpTool_Fsize
		'
		'DisplayDefault
		'
		Me.DisplayDefault.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.DisplayDefault.AutoSize = True
		Me.DisplayDefault.BackColor = System.Drawing.Color.LightGray
		Me.DisplayDefault.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.DisplayDefault.Checked = My.MySettings.Default.WPtools_DispDefault
		Me.DisplayDefault.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "WPtools_DispDefault", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.DisplayDefault.Location = New System.Drawing.Point(80, 130)
		Me.DisplayDefault.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
		Me.DisplayDefault.Name = "DisplayDefault"
		Me.DisplayDefault.Size = New System.Drawing.Size(80, 22)
		Me.DisplayDefault.TabIndex = 147
		Me.DisplayDefault.TabStop = False
		Me.ToolTip1.SetToolTip(Me.DisplayDefault, "Use the Oziexplorer default waypoint display settings")
		Me.DisplayDefault.UseVisualStyleBackColor = False
		'
		'bColour
		'
		Me.bColour.AutoSize = True
		Me.bColour.BackColor = My.MySettings.Default.WpTools_Bc
		Me.bColour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.bColour.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "WpTools_Bc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.bColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bColour.ForeColor = System.Drawing.SystemColors.Control
		Me.bColour.Location = New System.Drawing.Point(30, 156)
		Me.bColour.Margin = New System.Windows.Forms.Padding(30, 4, 0, 0)
		Me.bColour.MinimumSize = New System.Drawing.Size(22, 22)
		Me.bColour.Name = "bColour"
		Me.bColour.Size = New System.Drawing.Size(22, 22)
		Me.bColour.TabIndex = 142
		Me.bColour.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.bColour, "Set the new waypoint colour")
		'
		'Panel2
		'
		Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Box2b.SetColumnSpan(Me.Panel2, 2)
		Me.Panel2.Controls.Add(Me.gridDispNote)
		Me.Panel2.Controls.Add(Me.mDataum)
		Me.Panel2.Controls.Add(Me.wzone)
		Me.Panel2.Controls.Add(Me.northingNew)
		Me.Panel2.Controls.Add(Me.eastingNew)
		Me.Panel2.Controls.Add(Me.wptElev3)
		Me.Panel2.Location = New System.Drawing.Point(3, 3)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(154, 64)
		Me.Panel2.TabIndex = 140
		'
		'gridDispNote
		'
		Me.gridDispNote.BackColor = System.Drawing.SystemColors.ControlLight
		Me.gridDispNote.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.gridDispNote.Enabled = False
		Me.gridDispNote.Location = New System.Drawing.Point(1, 1)
		Me.gridDispNote.Margin = New System.Windows.Forms.Padding(1)
		Me.gridDispNote.MaximumSize = New System.Drawing.Size(148, 13)
		Me.gridDispNote.MinimumSize = New System.Drawing.Size(148, 13)
		Me.gridDispNote.Name = "gridDispNote"
		Me.gridDispNote.Size = New System.Drawing.Size(148, 13)
		Me.gridDispNote.TabIndex = 148
		Me.gridDispNote.TabStop = False
		Me.gridDispNote.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'wptElev3
		'
		Me.wptElev3.BackColor = System.Drawing.SystemColors.ControlLight
		Me.wptElev3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.wptElev3.Enabled = False
		Me.wptElev3.Location = New System.Drawing.Point(1, 47)
		Me.wptElev3.Margin = New System.Windows.Forms.Padding(1)
		Me.wptElev3.MaximumSize = New System.Drawing.Size(148, 13)
		Me.wptElev3.MinimumSize = New System.Drawing.Size(148, 13)
		Me.wptElev3.Name = "wptElev3"
		Me.wptElev3.Size = New System.Drawing.Size(148, 13)
		Me.wptElev3.TabIndex = 102
		Me.wptElev3.TabStop = False
		Me.wptElev3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label7
		'
		Me.Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Label7.AutoSize = True
		Me.Label7.BackColor = System.Drawing.Color.LightGray
		Me.Label7.Location = New System.Drawing.Point(0, 130)
		Me.Label7.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(80, 22)
		Me.Label7.TabIndex = 139
		Me.Label7.Text = "Default Format"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Panel1
		'
		Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Panel1.AutoSize = True
		Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.Box2b.SetColumnSpan(Me.Panel1, 2)
		Me.Panel1.Controls.Add(Me.Label6)
		Me.Panel1.Controls.Add(Me.mma)
		Me.Panel1.Controls.Add(Me.keypadBtn)
		Me.Panel1.Controls.Add(Me.Label5)
		Me.Panel1.Location = New System.Drawing.Point(2, 72)
		Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
		Me.Panel1.MaximumSize = New System.Drawing.Size(156, 28)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(156, 28)
		Me.Panel1.TabIndex = 140
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.Location = New System.Drawing.Point(3, 9)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(58, 13)
		Me.Label6.TabIndex = 101
		Me.Label6.Text = "MMA Rad."
		'
		'mma
		'
		Me.mma.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "WPTtoolsMMA", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.mma.Location = New System.Drawing.Point(63, 4)
		Me.mma.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
		Me.mma.Name = "mma"
		Me.mma.Size = New System.Drawing.Size(44, 20)
		Me.mma.TabIndex = 39
		Me.mma.Text = My.MySettings.Default.WPTtoolsMMA
		Me.mma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.mma, "Set the MMA radius in meters")
		'
		'keypadBtn
		'
		Me.keypadBtn.AutoSize = True
		Me.keypadBtn.BackColor = System.Drawing.Color.Transparent
		Me.keypadBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.keypadBtn.Image = My.Resources.Resources.keypad
		Me.keypadBtn.Location = New System.Drawing.Point(126, 3)
		Me.keypadBtn.MaximumSize = New System.Drawing.Size(22, 22)
		Me.keypadBtn.MinimumSize = New System.Drawing.Size(22, 22)
		Me.keypadBtn.Name = "keypadBtn"
		Me.keypadBtn.Size = New System.Drawing.Size(22, 22)
		Me.keypadBtn.TabIndex = 99
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.Location = New System.Drawing.Point(107, 8)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(15, 13)
		Me.Label5.TabIndex = 139
		Me.Label5.Text = "m"
		'
		'btnPickonMap
		'
		Me.btnPickonMap.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnPickonMap.BackColor = System.Drawing.Color.LightSteelBlue
		Me.Box2b.SetColumnSpan(Me.btnPickonMap, 2)
		Me.btnPickonMap.FlatAppearance.BorderSize = 0
		Me.btnPickonMap.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.btnPickonMap.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.btnPickonMap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnPickonMap.Location = New System.Drawing.Point(0, 214)
		Me.btnPickonMap.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
		Me.btnPickonMap.Name = "btnPickonMap"
		Me.btnPickonMap.Size = New System.Drawing.Size(160, 26)
		Me.btnPickonMap.TabIndex = 140
		Me.btnPickonMap.TabStop = False
		Me.btnPickonMap.Text = "Pick on map"
		Me.btnPickonMap.UseVisualStyleBackColor = False
		'
		'btnMakeWpt
		'
		Me.btnMakeWpt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnMakeWpt.BackColor = System.Drawing.Color.LightSteelBlue
		Me.Box2b.SetColumnSpan(Me.btnMakeWpt, 2)
		Me.btnMakeWpt.FlatAppearance.BorderSize = 0
		Me.btnMakeWpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.btnMakeWpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.btnMakeWpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnMakeWpt.Location = New System.Drawing.Point(0, 184)
		Me.btnMakeWpt.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
		Me.btnMakeWpt.MaximumSize = New System.Drawing.Size(160, 0)
		Me.btnMakeWpt.Name = "btnMakeWpt"
		Me.btnMakeWpt.Size = New System.Drawing.Size(160, 26)
		Me.btnMakeWpt.TabIndex = 141
		Me.btnMakeWpt.TabStop = False
		Me.btnMakeWpt.Text = "Make WPT"
		Me.btnMakeWpt.UseVisualStyleBackColor = False
		'
		'CtrOnNew
		'
		Me.CtrOnNew.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.CtrOnNew.AutoSize = True
		Me.CtrOnNew.BackColor = System.Drawing.Color.LightGray
		Me.CtrOnNew.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CtrOnNew.Checked = My.MySettings.Default.WPTtoolsCTR
		Me.CtrOnNew.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "WPTtoolsCTR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.CtrOnNew.Location = New System.Drawing.Point(80, 104)
		Me.CtrOnNew.Margin = New System.Windows.Forms.Padding(0, 0, 0, 2)
		Me.CtrOnNew.Name = "CtrOnNew"
		Me.CtrOnNew.Size = New System.Drawing.Size(80, 22)
		Me.CtrOnNew.TabIndex = 141
		Me.CtrOnNew.TabStop = False
		Me.CtrOnNew.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.CtrOnNew, "Recenter the map on the new waypoint")
		Me.CtrOnNew.UseVisualStyleBackColor = False
		'
		'BtnEdit
		'
		Me.BtnEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnEdit.BackColor = System.Drawing.Color.LightSteelBlue
		Me.BtnEdit.FlatAppearance.BorderSize = 0
		Me.BtnEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.BtnEdit.Location = New System.Drawing.Point(6, 460)
		Me.BtnEdit.Margin = New System.Windows.Forms.Padding(6, 2, 6, 2)
		Me.BtnEdit.MinimumSize = New System.Drawing.Size(160, 24)
		Me.BtnEdit.Name = "BtnEdit"
		Me.BtnEdit.Size = New System.Drawing.Size(160, 24)
		Me.BtnEdit.TabIndex = 143
		Me.BtnEdit.Text = "Apply Change"
		Me.BtnEdit.UseVisualStyleBackColor = False
		Me.BtnEdit.Visible = False
		'
		'btnPaint
		'
		Me.btnPaint.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnPaint.BackColor = System.Drawing.Color.LightSteelBlue
		Me.btnPaint.FlatAppearance.BorderSize = 0
		Me.btnPaint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnPaint.Location = New System.Drawing.Point(6, 488)
		Me.btnPaint.Margin = New System.Windows.Forms.Padding(6, 2, 6, 2)
		Me.btnPaint.MinimumSize = New System.Drawing.Size(160, 24)
		Me.btnPaint.Name = "btnPaint"
		Me.btnPaint.Size = New System.Drawing.Size(160, 24)
		Me.btnPaint.TabIndex = 41
		Me.btnPaint.Text = "Paint"
		Me.btnPaint.UseVisualStyleBackColor = False
		'
		'BtnNew
		'
		Me.BtnNew.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnNew.BackColor = System.Drawing.Color.LightSteelBlue
		Me.BtnNew.FlatAppearance.BorderSize = 0
		Me.BtnNew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.BtnNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.BtnNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.BtnNew.Location = New System.Drawing.Point(6, 516)
		Me.BtnNew.Margin = New System.Windows.Forms.Padding(6, 2, 6, 2)
		Me.BtnNew.MinimumSize = New System.Drawing.Size(160, 24)
		Me.BtnNew.Name = "BtnNew"
		Me.BtnNew.Size = New System.Drawing.Size(160, 24)
		Me.BtnNew.TabIndex = 38
		Me.BtnNew.TabStop = False
		Me.BtnNew.Text = "New"
		Me.ToolTip1.SetToolTip(Me.BtnNew, "Make a new waypoint")
		Me.BtnNew.UseVisualStyleBackColor = False
		'
		'Box3A
		'
		Me.Box3A.BackColor = System.Drawing.SystemColors.Control
		Me.Box3A.Controls.Add(Me.S1_Btn)
		Me.Box3A.Controls.Add(Me.move10m_Btn)
		Me.Box3A.Controls.Add(Me.moveReset_Btn)
		Me.Box3A.Controls.Add(Me.E2_btn)
		Me.Box3A.Controls.Add(Me.move1km_Btn)
		Me.Box3A.Controls.Add(Me.N2_Btn)
		Me.Box3A.Controls.Add(Me.N1_Btn)
		Me.Box3A.Controls.Add(Me.S2_Btn)
		Me.Box3A.Controls.Add(Me.W2_Btn)
		Me.Box3A.Controls.Add(Me.E1_Btn)
		Me.Box3A.Controls.Add(Me.move100m_Btn)
		Me.Box3A.Controls.Add(Me.W1_Btn)
		Me.Box3A.Location = New System.Drawing.Point(6, 573)
		Me.Box3A.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
		Me.Box3A.Name = "Box3A"
		Me.Box3A.Size = New System.Drawing.Size(160, 123)
		Me.Box3A.TabIndex = 139
		Me.Box3A.Visible = False
		'
		'Box3B
		'
		Me.Box3B.AutoSize = True
		Me.Box3B.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.Box3B.ColumnCount = 3
		Me.Box3B.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
		Me.Box3B.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
		Me.Box3B.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
		Me.Box3B.Controls.Add(Me.BtnRound_500m, 2, 7)
		Me.Box3B.Controls.Add(Me.BtnRound_100m, 1, 7)
		Me.Box3B.Controls.Add(Me.BtnRound_10m, 0, 7)
		Me.Box3B.Controls.Add(Me.Label2, 0, 6)
		Me.Box3B.Controls.Add(Me.W_Btn, 0, 4)
		Me.Box3B.Controls.Add(Me.E_Btn, 2, 4)
		Me.Box3B.Controls.Add(Me.Label1, 0, 0)
		Me.Box3B.Controls.Add(Me.N_Btn, 1, 3)
		Me.Box3B.Controls.Add(Me.S_Btn, 1, 5)
		Me.Box3B.Controls.Add(Me.BtnMoveReset, 1, 4)
		Me.Box3B.Controls.Add(Me.BtnMove10m, 0, 1)
		Me.Box3B.Controls.Add(Me.BtnMove100m, 1, 1)
		Me.Box3B.Controls.Add(Me.BtnMove1km, 2, 1)
		Me.Box3B.Controls.Add(Me.Label3, 0, 2)
		Me.Box3B.Location = New System.Drawing.Point(6, 702)
		Me.Box3B.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
		Me.Box3B.Name = "Box3B"
		Me.Box3B.RowCount = 8
		Me.Box3B.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
		Me.Box3B.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
		Me.Box3B.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
		Me.Box3B.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
		Me.Box3B.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
		Me.Box3B.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
		Me.Box3B.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
		Me.Box3B.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
		Me.Box3B.Size = New System.Drawing.Size(160, 244)
		Me.Box3B.TabIndex = 139
		'
		'BtnRound_500m
		'
		Me.BtnRound_500m.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnRound_500m.Appearance = System.Windows.Forms.Appearance.Button
		Me.BtnRound_500m.AutoSize = True
		Me.BtnRound_500m.BackColor = System.Drawing.Color.LightSteelBlue
		Me.BtnRound_500m.Checked = My.MySettings.Default.wptMove500m
		Me.BtnRound_500m.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "wptMove500m", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.BtnRound_500m.FlatAppearance.BorderSize = 0
		Me.BtnRound_500m.FlatAppearance.CheckedBackColor = System.Drawing.Color.SteelBlue
		Me.BtnRound_500m.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.BtnRound_500m.Location = New System.Drawing.Point(109, 216)
		Me.BtnRound_500m.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
		Me.BtnRound_500m.Name = "BtnRound_500m"
		Me.BtnRound_500m.Size = New System.Drawing.Size(51, 26)
		Me.BtnRound_500m.TabIndex = 144
		Me.BtnRound_500m.Text = "500m"
		Me.BtnRound_500m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.BtnRound_500m, "Set move setp to 500m")
		Me.BtnRound_500m.UseVisualStyleBackColor = False
		'
		'BtnRound_100m
		'
		Me.BtnRound_100m.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnRound_100m.Appearance = System.Windows.Forms.Appearance.Button
		Me.BtnRound_100m.AutoSize = True
		Me.BtnRound_100m.BackColor = System.Drawing.Color.LightSteelBlue
		Me.BtnRound_100m.Checked = My.MySettings.Default.wptMove100m
		Me.BtnRound_100m.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "wptMove100m", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.BtnRound_100m.FlatAppearance.BorderSize = 0
		Me.BtnRound_100m.FlatAppearance.CheckedBackColor = System.Drawing.Color.SteelBlue
		Me.BtnRound_100m.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.BtnRound_100m.Location = New System.Drawing.Point(55, 216)
		Me.BtnRound_100m.Margin = New System.Windows.Forms.Padding(2)
		Me.BtnRound_100m.Name = "BtnRound_100m"
		Me.BtnRound_100m.Size = New System.Drawing.Size(50, 26)
		Me.BtnRound_100m.TabIndex = 143
		Me.BtnRound_100m.TabStop = True
		Me.BtnRound_100m.Text = "100m"
		Me.BtnRound_100m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.BtnRound_100m, "Set move setp to 100m")
		Me.BtnRound_100m.UseVisualStyleBackColor = False
		'
		'BtnRound_10m
		'
		Me.BtnRound_10m.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnRound_10m.Appearance = System.Windows.Forms.Appearance.Button
		Me.BtnRound_10m.AutoSize = True
		Me.BtnRound_10m.BackColor = System.Drawing.Color.LightSteelBlue
		Me.BtnRound_10m.Checked = My.MySettings.Default.wptMove10m
		Me.BtnRound_10m.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "wptMove10m", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.BtnRound_10m.FlatAppearance.BorderSize = 0
		Me.BtnRound_10m.FlatAppearance.CheckedBackColor = System.Drawing.Color.SteelBlue
		Me.BtnRound_10m.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.BtnRound_10m.Location = New System.Drawing.Point(0, 216)
		Me.BtnRound_10m.Margin = New System.Windows.Forms.Padding(0, 2, 2, 2)
		Me.BtnRound_10m.Name = "BtnRound_10m"
		Me.BtnRound_10m.Size = New System.Drawing.Size(51, 26)
		Me.BtnRound_10m.TabIndex = 142
		Me.BtnRound_10m.Text = "10m"
		Me.BtnRound_10m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.BtnRound_10m, "Set move setp to 10m")
		Me.BtnRound_10m.UseVisualStyleBackColor = False
		'
		'Label2
		'
		Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.Color.LightGray
		Me.Box3B.SetColumnSpan(Me.Label2, 3)
		Me.Label2.Location = New System.Drawing.Point(0, 192)
		Me.Label2.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(160, 20)
		Me.Label2.TabIndex = 141
		Me.Label2.Text = "Move location steps"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'W_Btn
		'
		Me.W_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.W_Btn.BackColor = System.Drawing.Color.Transparent
		Me.W_Btn.BackgroundImage = My.Resources.Resources.arrow_left_wpt1
		Me.W_Btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.W_Btn.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
		Me.W_Btn.FlatAppearance.BorderSize = 0
		Me.W_Btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.CornflowerBlue
		Me.W_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGreen
		Me.W_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
		Me.W_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.W_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.W_Btn.Location = New System.Drawing.Point(7, 105)
		Me.W_Btn.Margin = New System.Windows.Forms.Padding(7, 3, 8, 3)
		Me.W_Btn.Name = "W_Btn"
		Me.W_Btn.Size = New System.Drawing.Size(38, 38)
		Me.W_Btn.TabIndex = 8
		Me.W_Btn.TabStop = False
		Me.W_Btn.UseVisualStyleBackColor = False
		'
		'E_Btn
		'
		Me.E_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.E_Btn.BackColor = System.Drawing.Color.Transparent
		Me.E_Btn.BackgroundImage = My.Resources.Resources.arrow_right_wpt1
		Me.E_Btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.E_Btn.FlatAppearance.BorderSize = 0
		Me.E_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGreen
		Me.E_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
		Me.E_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.E_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.E_Btn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.E_Btn.Location = New System.Drawing.Point(115, 105)
		Me.E_Btn.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
		Me.E_Btn.Name = "E_Btn"
		Me.E_Btn.Size = New System.Drawing.Size(38, 38)
		Me.E_Btn.TabIndex = 9
		Me.E_Btn.TabStop = False
		Me.E_Btn.UseVisualStyleBackColor = False
		'
		'Label1
		'
		Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.LightGray
		Me.Box3B.SetColumnSpan(Me.Label1, 3)
		Me.Label1.Location = New System.Drawing.Point(0, 0)
		Me.Label1.Margin = New System.Windows.Forms.Padding(0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(160, 24)
		Me.Label1.TabIndex = 140
		Me.Label1.Text = "Round location"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'N_Btn
		'
		Me.N_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.N_Btn.BackColor = System.Drawing.Color.Transparent
		Me.N_Btn.BackgroundImage = My.Resources.Resources.arrow_up_wpt1
		Me.N_Btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.N_Btn.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
		Me.N_Btn.FlatAppearance.BorderSize = 0
		Me.N_Btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.CornflowerBlue
		Me.N_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGreen
		Me.N_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
		Me.N_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.N_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.N_Btn.Location = New System.Drawing.Point(61, 61)
		Me.N_Btn.Margin = New System.Windows.Forms.Padding(8, 3, 8, 3)
		Me.N_Btn.Name = "N_Btn"
		Me.N_Btn.Size = New System.Drawing.Size(38, 38)
		Me.N_Btn.TabIndex = 10
		Me.N_Btn.TabStop = False
		Me.N_Btn.UseVisualStyleBackColor = False
		'
		'S_Btn
		'
		Me.S_Btn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.S_Btn.BackColor = System.Drawing.Color.Transparent
		Me.S_Btn.BackgroundImage = My.Resources.Resources.arrow_down_wpt1
		Me.S_Btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.S_Btn.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
		Me.S_Btn.FlatAppearance.BorderSize = 0
		Me.S_Btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.CornflowerBlue
		Me.S_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGreen
		Me.S_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
		Me.S_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.S_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.S_Btn.Location = New System.Drawing.Point(61, 149)
		Me.S_Btn.Margin = New System.Windows.Forms.Padding(8, 3, 8, 3)
		Me.S_Btn.Name = "S_Btn"
		Me.S_Btn.Size = New System.Drawing.Size(38, 38)
		Me.S_Btn.TabIndex = 11
		Me.S_Btn.TabStop = False
		Me.S_Btn.UseVisualStyleBackColor = False
		'
		'BtnMoveReset
		'
		Me.BtnMoveReset.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnMoveReset.BackColor = System.Drawing.Color.LightSteelBlue
		Me.BtnMoveReset.FlatAppearance.BorderSize = 0
		Me.BtnMoveReset.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.BtnMoveReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.BtnMoveReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.BtnMoveReset.Location = New System.Drawing.Point(58, 107)
		Me.BtnMoveReset.Margin = New System.Windows.Forms.Padding(5)
		Me.BtnMoveReset.Name = "BtnMoveReset"
		Me.BtnMoveReset.Size = New System.Drawing.Size(44, 34)
		Me.BtnMoveReset.TabIndex = 29
		Me.BtnMoveReset.TabStop = False
		Me.BtnMoveReset.Text = "Reset"
		Me.ToolTip1.SetToolTip(Me.BtnMoveReset, "Reset Waypoint to original location")
		Me.BtnMoveReset.UseVisualStyleBackColor = False
		'
		'BtnMove10m
		'
		Me.BtnMove10m.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnMove10m.BackColor = System.Drawing.Color.LightSteelBlue
		Me.BtnMove10m.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
		Me.BtnMove10m.FlatAppearance.BorderSize = 0
		Me.BtnMove10m.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.BtnMove10m.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.BtnMove10m.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.BtnMove10m.Location = New System.Drawing.Point(0, 26)
		Me.BtnMove10m.Margin = New System.Windows.Forms.Padding(0, 2, 2, 2)
		Me.BtnMove10m.Name = "BtnMove10m"
		Me.BtnMove10m.Size = New System.Drawing.Size(51, 26)
		Me.BtnMove10m.TabIndex = 30
		Me.BtnMove10m.TabStop = False
		Me.BtnMove10m.Text = "10m"
		Me.ToolTip1.SetToolTip(Me.BtnMove10m, "Round the waypoint location to nearest 10m")
		Me.BtnMove10m.UseVisualStyleBackColor = False
		'
		'BtnMove100m
		'
		Me.BtnMove100m.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnMove100m.BackColor = System.Drawing.Color.LightSteelBlue
		Me.BtnMove100m.FlatAppearance.BorderSize = 0
		Me.BtnMove100m.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.BtnMove100m.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.BtnMove100m.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.BtnMove100m.Location = New System.Drawing.Point(55, 26)
		Me.BtnMove100m.Margin = New System.Windows.Forms.Padding(2)
		Me.BtnMove100m.Name = "BtnMove100m"
		Me.BtnMove100m.Size = New System.Drawing.Size(50, 26)
		Me.BtnMove100m.TabIndex = 31
		Me.BtnMove100m.TabStop = False
		Me.BtnMove100m.Text = "100m"
		Me.ToolTip1.SetToolTip(Me.BtnMove100m, "Round the waypoint location to nearest 100m")
		Me.BtnMove100m.UseVisualStyleBackColor = False
		'
		'BtnMove1km
		'
		Me.BtnMove1km.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnMove1km.BackColor = System.Drawing.Color.LightSteelBlue
		Me.BtnMove1km.FlatAppearance.BorderSize = 0
		Me.BtnMove1km.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.BtnMove1km.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.BtnMove1km.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.BtnMove1km.Location = New System.Drawing.Point(109, 26)
		Me.BtnMove1km.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
		Me.BtnMove1km.Name = "BtnMove1km"
		Me.BtnMove1km.Size = New System.Drawing.Size(51, 26)
		Me.BtnMove1km.TabIndex = 32
		Me.BtnMove1km.TabStop = False
		Me.BtnMove1km.Text = "1Km"
		Me.ToolTip1.SetToolTip(Me.BtnMove1km, "Round the waypoint location to nearest 1Km")
		Me.BtnMove1km.UseVisualStyleBackColor = False
		'
		'Label3
		'
		Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.Color.LightGray
		Me.Box3B.SetColumnSpan(Me.Label3, 3)
		Me.Label3.Location = New System.Drawing.Point(0, 54)
		Me.Label3.Margin = New System.Windows.Forms.Padding(0)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(160, 4)
		Me.Label3.TabIndex = 145
		'
		'Box4
		'
		Me.Box4.AutoSize = True
		Me.Box4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.Box4.ColumnCount = 3
		Me.Box4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
		Me.Box4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
		Me.Box4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
		Me.Box4.Controls.Add(Me.bColour2, 0, 1)
		Me.Box4.Controls.Add(Me.fontSize2, 1, 1)
		Me.Box4.Controls.Add(Me.Label4, 0, 0)
		Me.Box4.Controls.Add(Me.oeDefault, 0, 2)
		Me.Box4.Controls.Add(Me.BtnPaintSelect, 0, 3)
		Me.Box4.Location = New System.Drawing.Point(6, 952)
		Me.Box4.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
		Me.Box4.Name = "Box4"
		Me.Box4.RowCount = 4
		Me.Box4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
		Me.Box4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
		Me.Box4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
		Me.Box4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
		Me.Box4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.Box4.Size = New System.Drawing.Size(160, 114)
		Me.Box4.TabIndex = 139
		'
		'bColour2
		'
		Me.bColour2.AutoSize = True
		Me.bColour2.BackColor = My.MySettings.Default.WpTools_Bc
		Me.bColour2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.bColour2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "WpTools_Bc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.bColour2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bColour2.ForeColor = System.Drawing.SystemColors.Control
		Me.bColour2.Location = New System.Drawing.Point(15, 29)
		Me.bColour2.Margin = New System.Windows.Forms.Padding(15, 5, 3, 3)
		Me.bColour2.MinimumSize = New System.Drawing.Size(22, 22)
		Me.bColour2.Name = "bColour2"
		Me.bColour2.Size = New System.Drawing.Size(22, 22)
		Me.bColour2.TabIndex = 149
		Me.bColour2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ToolTip1.SetToolTip(Me.bColour2, "Set the new waypoint colour")
		'
		'fontSize2
		'
		Me.fontSize2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Box4.SetColumnSpan(Me.fontSize2, 2)
		Me.fontSize2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "WpTool_Fsize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.fontSize2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fontSize2.Location = New System.Drawing.Point(56, 27)
		Me.fontSize2.Maximum = New Decimal(New Integer() {36, 0, 0, 0})
		Me.fontSize2.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
		Me.fontSize2.Name = "fontSize2"
		Me.fontSize2.Size = New System.Drawing.Size(101, 26)
		Me.fontSize2.TabIndex = 150
		Me.fontSize2.TabStop = False
		Me.fontSize2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.fontSize2, "Set the new waypoint text size")
		Me.fontSize2.Value = My.MySettings.Default.WpTool_Fsize
		'
		'Label4
		'
		Me.Label4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.Color.LightGray
		Me.Box4.SetColumnSpan(Me.Label4, 3)
		Me.Label4.Location = New System.Drawing.Point(2, 2)
		Me.Label4.Margin = New System.Windows.Forms.Padding(2)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(156, 20)
		Me.Label4.TabIndex = 0
		Me.Label4.Text = "Paint Waypoints"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'oeDefault
		'
		Me.oeDefault.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.oeDefault.AutoSize = True
		Me.oeDefault.Checked = My.MySettings.Default.WPtools_DispDefault
		Me.Box4.SetColumnSpan(Me.oeDefault, 3)
		Me.oeDefault.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "WPtools_DispDefault", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.oeDefault.Location = New System.Drawing.Point(20, 62)
		Me.oeDefault.Margin = New System.Windows.Forms.Padding(20, 8, 3, 3)
		Me.oeDefault.Name = "oeDefault"
		Me.oeDefault.Size = New System.Drawing.Size(137, 19)
		Me.oeDefault.TabIndex = 152
		Me.oeDefault.Text = "Oziexplorer Default"
		Me.oeDefault.UseVisualStyleBackColor = True
		'
		'BtnPaintSelect
		'
		Me.BtnPaintSelect.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnPaintSelect.BackColor = System.Drawing.Color.LightSteelBlue
		Me.Box4.SetColumnSpan(Me.BtnPaintSelect, 3)
		Me.BtnPaintSelect.FlatAppearance.BorderSize = 0
		Me.BtnPaintSelect.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.BtnPaintSelect.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.BtnPaintSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.BtnPaintSelect.Location = New System.Drawing.Point(0, 86)
		Me.BtnPaintSelect.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
		Me.BtnPaintSelect.Name = "BtnPaintSelect"
		Me.BtnPaintSelect.Size = New System.Drawing.Size(160, 26)
		Me.BtnPaintSelect.TabIndex = 151
		Me.BtnPaintSelect.TabStop = False
		Me.BtnPaintSelect.Text = "Select / Update"
		Me.ToolTip1.SetToolTip(Me.BtnPaintSelect, "Select a waypoint to work with")
		Me.BtnPaintSelect.UseVisualStyleBackColor = False
		'
		'clickwarning_lbl
		'
		Me.clickwarning_lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.clickwarning_lbl.AutoSize = True
		Me.clickwarning_lbl.BackColor = System.Drawing.Color.PeachPuff
		Me.clickwarning_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.clickwarning_lbl.Location = New System.Drawing.Point(6, 1072)
		Me.clickwarning_lbl.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
		Me.clickwarning_lbl.MaximumSize = New System.Drawing.Size(160, 0)
		Me.clickwarning_lbl.MinimumSize = New System.Drawing.Size(0, 24)
		Me.clickwarning_lbl.Name = "clickwarning_lbl"
		Me.clickwarning_lbl.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
		Me.clickwarning_lbl.Size = New System.Drawing.Size(160, 44)
		Me.clickwarning_lbl.TabIndex = 142
		Me.clickwarning_lbl.Text = "Click the map after clicking ""Make  WPT"""
		Me.clickwarning_lbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.clickwarning_lbl.Visible = False
		'
		'btnDone
		'
		Me.btnDone.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnDone.BackColor = System.Drawing.Color.LightSteelBlue
		Me.btnDone.FlatAppearance.BorderSize = 0
		Me.btnDone.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
		Me.btnDone.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
		Me.btnDone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnDone.Location = New System.Drawing.Point(6, 1122)
		Me.btnDone.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
		Me.btnDone.MaximumSize = New System.Drawing.Size(160, 0)
		Me.btnDone.MinimumSize = New System.Drawing.Size(160, 24)
		Me.btnDone.Name = "btnDone"
		Me.btnDone.Size = New System.Drawing.Size(160, 24)
		Me.btnDone.TabIndex = 21
		Me.btnDone.TabStop = False
		Me.btnDone.Text = "Done"
		Me.btnDone.UseVisualStyleBackColor = False
		Me.btnDone.Visible = False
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
		Me.KeypadFLP.Controls.Add(Me.keyTab)
		Me.KeypadFLP.Controls.Add(Me.keyTab2)
		Me.KeypadFLP.Location = New System.Drawing.Point(170, 0)
		Me.KeypadFLP.MaximumSize = New System.Drawing.Size(110, 500)
		Me.KeypadFLP.MinimumSize = New System.Drawing.Size(100, 150)
		Me.KeypadFLP.Name = "KeypadFLP"
		Me.KeypadFLP.Padding = New System.Windows.Forms.Padding(2)
		Me.KeypadFLP.Size = New System.Drawing.Size(106, 182)
		Me.KeypadFLP.TabIndex = 138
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
		'keyTab
		'
		Me.keyTab.AutoSize = True
		Me.keyTab.BackColor = System.Drawing.Color.LightSteelBlue
		Me.keyTab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.keyTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.keyTab.Image = My.Resources.Resources.arrow_Right
		Me.keyTab.Location = New System.Drawing.Point(72, 118)
		Me.keyTab.Margin = New System.Windows.Forms.Padding(2)
		Me.keyTab.MinimumSize = New System.Drawing.Size(30, 34)
		Me.keyTab.Name = "keyTab"
		Me.keyTab.Size = New System.Drawing.Size(30, 34)
		Me.keyTab.TabIndex = 110
		Me.keyTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'keyTab2
		'
		Me.keyTab2.AutoSize = True
		Me.keyTab2.BackColor = System.Drawing.Color.LightSteelBlue
		Me.keyTab2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.keyTab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.keyTab2.Location = New System.Drawing.Point(4, 156)
		Me.keyTab2.Margin = New System.Windows.Forms.Padding(2)
		Me.keyTab2.MinimumSize = New System.Drawing.Size(98, 22)
		Me.keyTab2.Name = "keyTab2"
		Me.keyTab2.Size = New System.Drawing.Size(98, 22)
		Me.keyTab2.TabIndex = 115
		Me.keyTab2.Text = "Next"
		Me.keyTab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.keyTab2.Visible = False
		'
		'WPreposition
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.AutoSize = True
		Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.ClientSize = New System.Drawing.Size(595, 1233)
		Me.Controls.Add(Me.FLP)
		Me.Controls.Add(Me.KeypadFLP)
		Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "LP_wpttools", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
		Me.HelpButton = True
		Me.Location = My.MySettings.Default.LP_wpttools
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "WPreposition"
		Me.Text = "WPT Tools"
		Me.FLP.ResumeLayout(False)
		Me.FLP.PerformLayout()
		Me.Box1.ResumeLayout(False)
		Me.Box1.PerformLayout()
		Me.Box2.ResumeLayout(False)
		Me.Box2.PerformLayout()
		Me.Box2b.ResumeLayout(False)
		Me.Box2b.PerformLayout()
		CType(Me.fontSize, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel2.ResumeLayout(False)
		Me.Panel2.PerformLayout()
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		Me.Box3A.ResumeLayout(False)
		Me.Box3B.ResumeLayout(False)
		Me.Box3B.PerformLayout()
		Me.Box4.ResumeLayout(False)
		Me.Box4.PerformLayout()
		CType(Me.fontSize2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KeypadFLP.ResumeLayout(False)
		Me.KeypadFLP.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

End Class
