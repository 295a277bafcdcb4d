<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AltSimFrm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AltSimFrm))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.HighLow = New System.Windows.Forms.CheckBox
        Me.startStop = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ROC = New System.Windows.Forms.NumericUpDown
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.alt1x = New System.Windows.Forms.NumericUpDown
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VersionTSM = New System.Windows.Forms.ToolStripMenuItem
        Me.Slow = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Label4 = New System.Windows.Forms.Label
        CType(Me.ROC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.alt1x, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Location = New System.Drawing.Point(3, 11)
        Me.Label3.MinimumSize = New System.Drawing.Size(54, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 18)
        Me.Label3.TabIndex = 260
        Me.Label3.Text = "Start Alt."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HighLow
        '
        Me.HighLow.Appearance = System.Windows.Forms.Appearance.Button
        Me.HighLow.AutoSize = True
        Me.HighLow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.HighLow.FlatAppearance.BorderSize = 0
        Me.HighLow.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightSteelBlue
        Me.HighLow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HighLow.Location = New System.Drawing.Point(5, 235)
        Me.HighLow.MaximumSize = New System.Drawing.Size(130, 22)
        Me.HighLow.MinimumSize = New System.Drawing.Size(130, 22)
        Me.HighLow.Name = "HighLow"
        Me.HighLow.Size = New System.Drawing.Size(130, 22)
        Me.HighLow.TabIndex = 252
        Me.HighLow.Text = "Simulated Climb"
        Me.HighLow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HighLow.UseVisualStyleBackColor = False
        Me.HighLow.Visible = False
        '
        'startStop
        '
        Me.startStop.Appearance = System.Windows.Forms.Appearance.Button
        Me.startStop.AutoSize = True
        Me.startStop.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.startStop.FlatAppearance.BorderSize = 0
        Me.startStop.FlatAppearance.CheckedBackColor = System.Drawing.Color.PaleVioletRed
        Me.startStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.startStop.Location = New System.Drawing.Point(6, 87)
        Me.startStop.Margin = New System.Windows.Forms.Padding(3, 3, 3, 4)
        Me.startStop.MaximumSize = New System.Drawing.Size(130, 22)
        Me.startStop.MinimumSize = New System.Drawing.Size(130, 22)
        Me.startStop.Name = "startStop"
        Me.startStop.Size = New System.Drawing.Size(130, 22)
        Me.startStop.TabIndex = 261
        Me.startStop.Text = "Start"
        Me.startStop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.startStop.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(3, 37)
        Me.Label1.MinimumSize = New System.Drawing.Size(54, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 18)
        Me.Label1.TabIndex = 262
        Me.Label1.Text = "ft/min"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.Location = New System.Drawing.Point(6, 61)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 4)
        Me.Label2.MinimumSize = New System.Drawing.Size(130, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 22)
        Me.Label2.TabIndex = 263
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ROC
        '
        Me.ROC.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "roc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ROC.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ROC.Location = New System.Drawing.Point(66, 36)
        Me.ROC.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.ROC.Minimum = New Decimal(New Integer() {3000, 0, 0, -2147483648})
        Me.ROC.Name = "ROC"
        Me.ROC.Size = New System.Drawing.Size(70, 20)
        Me.ROC.TabIndex = 264
        Me.ROC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ROC.Value = My.MySettings.Default.roc
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(7, 145)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(128, 84)
        Me.TextBox1.TabIndex = 265
        Me.TextBox1.Visible = False
        '
        'alt1x
        '
        Me.alt1x.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "start", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.alt1x.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.alt1x.Location = New System.Drawing.Point(65, 11)
        Me.alt1x.Maximum = New Decimal(New Integer() {40000, 0, 0, 0})
        Me.alt1x.Name = "alt1x"
        Me.alt1x.Size = New System.Drawing.Size(70, 20)
        Me.alt1x.TabIndex = 266
        Me.alt1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.alt1x.Value = My.MySettings.Default.start
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VersionTSM, Me.Slow, Me.CloseToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(120, 70)
        '
        'VersionTSM
        '
        Me.VersionTSM.Enabled = False
        Me.VersionTSM.Name = "VersionTSM"
        Me.VersionTSM.Size = New System.Drawing.Size(119, 22)
        Me.VersionTSM.Text = "Version"
        '
        'Slow
        '
        Me.Slow.Checked = My.MySettings.Default.SlowMo
        Me.Slow.CheckOnClick = True
        Me.Slow.Name = "Slow"
        Me.Slow.Size = New System.Drawing.Size(119, 22)
        Me.Slow.Text = "Slow Mode"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'TrackBar1
        '
        Me.TrackBar1.LargeChange = 200
        Me.TrackBar1.Location = New System.Drawing.Point(142, 1)
        Me.TrackBar1.Maximum = 1800
        Me.TrackBar1.Minimum = -1800
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.Size = New System.Drawing.Size(45, 118)
        Me.TrackBar1.SmallChange = 100
        Me.TrackBar1.TabIndex = 267
        Me.TrackBar1.TickFrequency = 200
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(170, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 268
        Me.Label4.Text = "0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AltSimFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(431, 557)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.alt1x)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ROC)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.startStop)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.HighLow)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "LP_Altsim", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = My.MySettings.Default.LP_Altsim
        Me.Name = "AltSimFrm"
        Me.Text = "Altitude Simulator"
        CType(Me.ROC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.alt1x, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HighLow As System.Windows.Forms.CheckBox
    Friend WithEvents LRWinds As oziTarget.fWinds
    Friend WithEvents startStop As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ROC As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents alt1x As System.Windows.Forms.NumericUpDown
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents VersionTSM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Slow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
