<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StopwatchFrm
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
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.SW = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CB1 = New System.Windows.Forms.CheckBox()
        Me.countDisplay = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.timeP = New System.Windows.Forms.Panel()
        Me.h = New System.Windows.Forms.TextBox()
        Me.s = New System.Windows.Forms.TextBox()
        Me.m = New System.Windows.Forms.TextBox()
        Me.sep2 = New System.Windows.Forms.Label()
        Me.sep1 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.StartBtn = New System.Windows.Forms.Button()
        Me.StopBtn = New System.Windows.Forms.Button()
        Me.ResetBtn = New System.Windows.Forms.Button()
        Me.Alarm = New System.Windows.Forms.Timer(Me.components)
        Me.CD = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.timeP.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowSettings})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(117, 26)
        '
        'ShowSettings
        '
        Me.ShowSettings.CheckOnClick = True
        Me.ShowSettings.Name = "ShowSettings"
        Me.ShowSettings.Size = New System.Drawing.Size(116, 22)
        Me.ShowSettings.Text = "Settings"
        '
        'SW
        '
        '
        'Panel2
        '
        Me.Panel2.AutoSize = True
        Me.Panel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel2.Controls.Add(Me.CB1)
        Me.Panel2.Controls.Add(Me.countDisplay)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.StopBtn)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1209, 557)
        Me.Panel2.TabIndex = 279
        '
        'CB1
        '
        Me.CB1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CB1.AutoSize = True
        Me.CB1.BackColor = System.Drawing.SystemColors.Control
        Me.CB1.BackgroundImage = My.Resources.Resources.stopwatch_icon
        Me.CB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CB1.Checked = My.MySettings.Default.SWorCD
        Me.CB1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SWorCD", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CB1.FlatAppearance.BorderSize = 0
        Me.CB1.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.CB1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.CB1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.CB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB1.Location = New System.Drawing.Point(1, 15)
        Me.CB1.MaximumSize = New System.Drawing.Size(40, 40)
        Me.CB1.MinimumSize = New System.Drawing.Size(40, 40)
        Me.CB1.Name = "CB1"
        Me.CB1.Size = New System.Drawing.Size(40, 40)
        Me.CB1.TabIndex = 282
        Me.CB1.UseVisualStyleBackColor = False
        '
        'countDisplay
        '
        Me.countDisplay.AutoSize = True
        Me.countDisplay.BackColor = System.Drawing.SystemColors.Control
        Me.countDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.countDisplay.Location = New System.Drawing.Point(41, -1)
        Me.countDisplay.Margin = New System.Windows.Forms.Padding(0)
        Me.countDisplay.Name = "countDisplay"
        Me.countDisplay.Size = New System.Drawing.Size(292, 73)
        Me.countDisplay.TabIndex = 1
        Me.countDisplay.Text = "00:00:00"
        Me.countDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.timeP)
        Me.Panel1.Controls.Add(Me.TrackBar1)
        Me.Panel1.Controls.Add(Me.StartBtn)
        Me.Panel1.Controls.Add(Me.ResetBtn)
        Me.Panel1.Location = New System.Drawing.Point(0, 72)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(310, 114)
        Me.Panel1.TabIndex = 278
        Me.Panel1.Visible = False
        '
        'timeP
        '
        Me.timeP.Controls.Add(Me.h)
        Me.timeP.Controls.Add(Me.s)
        Me.timeP.Controls.Add(Me.m)
        Me.timeP.Controls.Add(Me.sep2)
        Me.timeP.Controls.Add(Me.sep1)
        Me.timeP.Location = New System.Drawing.Point(95, 46)
        Me.timeP.Name = "timeP"
        Me.timeP.Size = New System.Drawing.Size(150, 28)
        Me.timeP.TabIndex = 279
        Me.timeP.Visible = False
        '
        'h
        '
        Me.h.BackColor = System.Drawing.Color.Gainsboro
        Me.h.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.h.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Hrs", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.h.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h.Location = New System.Drawing.Point(3, 4)
        Me.h.Margin = New System.Windows.Forms.Padding(0)
        Me.h.MaximumSize = New System.Drawing.Size(40, 24)
        Me.h.MinimumSize = New System.Drawing.Size(40, 24)
        Me.h.Name = "h"
        Me.h.ReadOnly = True
        Me.h.Size = New System.Drawing.Size(40, 19)
        Me.h.TabIndex = 275
        Me.h.Text = My.MySettings.Default.Hrs
        Me.h.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        's
        '
        Me.s.BackColor = System.Drawing.Color.Gainsboro
        Me.s.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.s.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Secs", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.s.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s.Location = New System.Drawing.Point(105, 4)
        Me.s.MaximumSize = New System.Drawing.Size(40, 24)
        Me.s.MinimumSize = New System.Drawing.Size(40, 24)
        Me.s.Name = "s"
        Me.s.ReadOnly = True
        Me.s.Size = New System.Drawing.Size(40, 19)
        Me.s.TabIndex = 277
        Me.s.Text = My.MySettings.Default.Secs
        Me.s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'm
        '
        Me.m.BackColor = System.Drawing.Color.Gainsboro
        Me.m.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.m.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mins", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.m.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m.Location = New System.Drawing.Point(54, 4)
        Me.m.MaximumSize = New System.Drawing.Size(40, 24)
        Me.m.MinimumSize = New System.Drawing.Size(40, 24)
        Me.m.Name = "m"
        Me.m.ReadOnly = True
        Me.m.Size = New System.Drawing.Size(40, 19)
        Me.m.TabIndex = 276
        Me.m.Text = My.MySettings.Default.Mins
        Me.m.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sep2
        '
        Me.sep2.AutoSize = True
        Me.sep2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sep2.Location = New System.Drawing.Point(92, 3)
        Me.sep2.MaximumSize = New System.Drawing.Size(11, 0)
        Me.sep2.MinimumSize = New System.Drawing.Size(11, 0)
        Me.sep2.Name = "sep2"
        Me.sep2.Size = New System.Drawing.Size(11, 24)
        Me.sep2.TabIndex = 280
        Me.sep2.Text = ":"
        '
        'sep1
        '
        Me.sep1.AutoSize = True
        Me.sep1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sep1.Location = New System.Drawing.Point(41, 3)
        Me.sep1.MaximumSize = New System.Drawing.Size(11, 0)
        Me.sep1.MinimumSize = New System.Drawing.Size(11, 0)
        Me.sep1.Name = "sep1"
        Me.sep1.Size = New System.Drawing.Size(11, 24)
        Me.sep1.TabIndex = 279
        Me.sep1.Text = ":"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(32, 69)
        Me.TrackBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar1.Maximum = 59
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(278, 45)
        Me.TrackBar1.TabIndex = 279
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar1.Visible = False
        '
        'StartBtn
        '
        Me.StartBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.StartBtn.FlatAppearance.BorderSize = 0
        Me.StartBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.StartBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StartBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartBtn.Location = New System.Drawing.Point(41, 6)
        Me.StartBtn.Name = "StartBtn"
        Me.StartBtn.Size = New System.Drawing.Size(178, 34)
        Me.StartBtn.TabIndex = 2
        Me.StartBtn.Text = "Start"
        Me.StartBtn.UseVisualStyleBackColor = False
        '
        'StopBtn
        '
        Me.StopBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.StopBtn.FlatAppearance.BorderSize = 0
        Me.StopBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.StopBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StopBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopBtn.Location = New System.Drawing.Point(456, 78)
        Me.StopBtn.Name = "StopBtn"
        Me.StopBtn.Size = New System.Drawing.Size(80, 34)
        Me.StopBtn.TabIndex = 3
        Me.StopBtn.Text = "Stop"
        Me.StopBtn.UseVisualStyleBackColor = False
        Me.StopBtn.Visible = False
        '
        'ResetBtn
        '
        Me.ResetBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ResetBtn.FlatAppearance.BorderSize = 0
        Me.ResetBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.ResetBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetBtn.Location = New System.Drawing.Point(225, 6)
        Me.ResetBtn.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.ResetBtn.Name = "ResetBtn"
        Me.ResetBtn.Size = New System.Drawing.Size(78, 34)
        Me.ResetBtn.TabIndex = 4
        Me.ResetBtn.Text = "Reset"
        Me.ResetBtn.UseVisualStyleBackColor = False
        '
        'Alarm
        '
        Me.Alarm.Interval = 1000
        '
        'CD
        '
        '
        'StopwatchFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1209, 557)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.Panel2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "StopwatchFrm"
        Me.Text = "Timer 1.0"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.timeP.ResumeLayout(False)
        Me.timeP.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShowSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SW As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents countDisplay As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents StartBtn As System.Windows.Forms.Button
    Friend WithEvents StopBtn As System.Windows.Forms.Button
    Friend WithEvents s As System.Windows.Forms.TextBox
    Friend WithEvents ResetBtn As System.Windows.Forms.Button
    Friend WithEvents m As System.Windows.Forms.TextBox
    Friend WithEvents h As System.Windows.Forms.TextBox
    Friend WithEvents sep1 As System.Windows.Forms.Label
    Friend WithEvents sep2 As System.Windows.Forms.Label
    Friend WithEvents timeP As System.Windows.Forms.Panel
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Alarm As System.Windows.Forms.Timer
    Friend WithEvents CD As System.Windows.Forms.Timer
    Friend WithEvents CB1 As System.Windows.Forms.CheckBox

End Class
