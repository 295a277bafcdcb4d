<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
    Friend WithEvents Logo As System.Windows.Forms.PictureBox
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.Logo = New System.Windows.Forms.PictureBox
        Me.LabelVersion = New System.Windows.Forms.Label
        Me.LabelCopyright = New System.Windows.Forms.Label
        Me.Load_Btn = New System.Windows.Forms.Button
        Me.Registration_note = New System.Windows.Forms.Label
        Me.Link1 = New System.Windows.Forms.LinkLabel
        Me.Link3 = New System.Windows.Forms.LinkLabel
        Me.Link2 = New System.Windows.Forms.LinkLabel
        Me.TLP_ManualDetails = New System.Windows.Forms.TableLayoutPanel
        Me.uName_box = New System.Windows.Forms.TextBox
        Me.uCode_Box = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Clear_Btn = New System.Windows.Forms.Button
        Me.ManualDone_Btn = New System.Windows.Forms.Button
        Me.UpdateReg_Btn = New System.Windows.Forms.Button
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.TLP_Version = New System.Windows.Forms.TableLayoutPanel
        Me.TLP_LoadButtons = New System.Windows.Forms.TableLayoutPanel
        Me.Note = New System.Windows.Forms.Label
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TLP_ManualDetails.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TLP_Version.SuspendLayout()
        Me.TLP_LoadButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'Logo
        '
        Me.Logo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Logo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Logo.Image = My.Resources.Resources.oziTarget_Logo_2015
        Me.Logo.Location = New System.Drawing.Point(10, 4)
        Me.Logo.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Logo.MinimumSize = New System.Drawing.Size(300, 100)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(306, 100)
        Me.Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Logo.TabIndex = 0
        Me.Logo.TabStop = False
        '
        'LabelVersion
        '
        Me.LabelVersion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.LabelVersion.BackColor = System.Drawing.SystemColors.Control
        Me.LabelVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVersion.Location = New System.Drawing.Point(6, 0)
        Me.LabelVersion.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelVersion.MinimumSize = New System.Drawing.Size(20, 20)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(91, 24)
        Me.LabelVersion.TabIndex = 0
        Me.LabelVersion.Text = "Version"
        Me.LabelVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCopyright
        '
        Me.LabelCopyright.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.LabelCopyright.BackColor = System.Drawing.SystemColors.Control
        Me.LabelCopyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCopyright.Location = New System.Drawing.Point(106, 0)
        Me.LabelCopyright.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelCopyright.MinimumSize = New System.Drawing.Size(20, 20)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(191, 24)
        Me.LabelCopyright.TabIndex = 0
        Me.LabelCopyright.Text = "Copyright"
        Me.LabelCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Load_Btn
        '
        Me.Load_Btn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Load_Btn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Load_Btn.FlatAppearance.BorderSize = 0
        Me.Load_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.Load_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.Load_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Load_Btn.Location = New System.Drawing.Point(2, 2)
        Me.Load_Btn.Margin = New System.Windows.Forms.Padding(2)
        Me.Load_Btn.Name = "Load_Btn"
        Me.Load_Btn.Size = New System.Drawing.Size(146, 28)
        Me.Load_Btn.TabIndex = 4
        Me.Load_Btn.Text = "Load"
        Me.Load_Btn.UseVisualStyleBackColor = False
        '
        'Registration_note
        '
        Me.Registration_note.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Registration_note.AutoSize = True
        Me.Registration_note.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Registration_note.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Registration_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Registration_note.Location = New System.Drawing.Point(10, 143)
        Me.Registration_note.Margin = New System.Windows.Forms.Padding(0, 6, 0, 3)
        Me.Registration_note.MaximumSize = New System.Drawing.Size(300, 160)
        Me.Registration_note.MinimumSize = New System.Drawing.Size(300, 24)
        Me.Registration_note.Name = "Registration_note"
        Me.Registration_note.Padding = New System.Windows.Forms.Padding(4, 10, 4, 10)
        Me.Registration_note.Size = New System.Drawing.Size(300, 38)
        Me.Registration_note.TabIndex = 6
        Me.Registration_note.Text = "Not registered"
        Me.Registration_note.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Link1
        '
        Me.Link1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Link1.AutoSize = True
        Me.Link1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link1.Location = New System.Drawing.Point(10, 426)
        Me.Link1.Margin = New System.Windows.Forms.Padding(0)
        Me.Link1.MaximumSize = New System.Drawing.Size(300, 24)
        Me.Link1.MinimumSize = New System.Drawing.Size(300, 24)
        Me.Link1.Name = "Link1"
        Me.Link1.Size = New System.Drawing.Size(300, 24)
        Me.Link1.TabIndex = 14
        Me.Link1.TabStop = True
        Me.Link1.Text = "sales@product.example "
        '
        'Link3
        '
        Me.Link3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Link3.AutoSize = True
        Me.Link3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link3.Location = New System.Drawing.Point(10, 474)
        Me.Link3.Margin = New System.Windows.Forms.Padding(0)
        Me.Link3.Name = "Link3"
        Me.Link3.Size = New System.Drawing.Size(306, 17)
        Me.Link3.TabIndex = 15
        Me.Link3.TabStop = True
        Me.Link3.Text = "www.partner.example"
        '
        'Link2
        '
        Me.Link2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Link2.AutoSize = True
        Me.Link2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link2.Location = New System.Drawing.Point(10, 450)
        Me.Link2.Margin = New System.Windows.Forms.Padding(0)
        Me.Link2.MaximumSize = New System.Drawing.Size(300, 24)
        Me.Link2.MinimumSize = New System.Drawing.Size(300, 24)
        Me.Link2.Name = "Link2"
        Me.Link2.Size = New System.Drawing.Size(300, 24)
        Me.Link2.TabIndex = 16
        Me.Link2.TabStop = True
        Me.Link2.Text = "www.product.example "
        '
        'TLP_ManualDetails
        '
        Me.TLP_ManualDetails.AutoSize = True
        Me.TLP_ManualDetails.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TLP_ManualDetails.ColumnCount = 2
        Me.TLP_ManualDetails.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TLP_ManualDetails.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TLP_ManualDetails.Controls.Add(Me.uName_box, 1, 0)
        Me.TLP_ManualDetails.Controls.Add(Me.uCode_Box, 1, 1)
        Me.TLP_ManualDetails.Controls.Add(Me.Label1, 0, 0)
        Me.TLP_ManualDetails.Controls.Add(Me.Label3, 0, 1)
        Me.TLP_ManualDetails.Location = New System.Drawing.Point(10, 265)
        Me.TLP_ManualDetails.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.TLP_ManualDetails.Name = "TLP_ManualDetails"
        Me.TLP_ManualDetails.RowCount = 2
        Me.TLP_ManualDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TLP_ManualDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TLP_ManualDetails.Size = New System.Drawing.Size(300, 64)
        Me.TLP_ManualDetails.TabIndex = 17
        '
        'uName_box
        '
        Me.uName_box.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uName_box.Location = New System.Drawing.Point(73, 6)
        Me.uName_box.Name = "uName_box"
        Me.uName_box.Size = New System.Drawing.Size(224, 20)
        Me.uName_box.TabIndex = 20
        '
        'uCode_Box
        '
        Me.uCode_Box.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uCode_Box.Location = New System.Drawing.Point(73, 38)
        Me.uCode_Box.Name = "uCode_Box"
        Me.uCode_Box.Size = New System.Drawing.Size(224, 20)
        Me.uCode_Box.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 32)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Username"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 32)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Code"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Clear_Btn
        '
        Me.Clear_Btn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Clear_Btn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Clear_Btn.FlatAppearance.BorderSize = 0
        Me.Clear_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.Clear_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.Clear_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Clear_Btn.Location = New System.Drawing.Point(152, 2)
        Me.Clear_Btn.Margin = New System.Windows.Forms.Padding(2)
        Me.Clear_Btn.Name = "Clear_Btn"
        Me.Clear_Btn.Size = New System.Drawing.Size(146, 28)
        Me.Clear_Btn.TabIndex = 17
        Me.Clear_Btn.Text = "Clear"
        Me.Clear_Btn.UseVisualStyleBackColor = False
        '
        'ManualDone_Btn
        '
        Me.ManualDone_Btn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.ManualDone_Btn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ManualDone_Btn.FlatAppearance.BorderSize = 0
        Me.ManualDone_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.ManualDone_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.ManualDone_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ManualDone_Btn.Location = New System.Drawing.Point(10, 388)
        Me.ManualDone_Btn.Margin = New System.Windows.Forms.Padding(0, 2, 0, 6)
        Me.ManualDone_Btn.MaximumSize = New System.Drawing.Size(300, 32)
        Me.ManualDone_Btn.MinimumSize = New System.Drawing.Size(300, 32)
        Me.ManualDone_Btn.Name = "ManualDone_Btn"
        Me.ManualDone_Btn.Size = New System.Drawing.Size(300, 32)
        Me.ManualDone_Btn.TabIndex = 22
        Me.ManualDone_Btn.Text = "Enter"
        Me.ManualDone_Btn.UseVisualStyleBackColor = False
        '
        'UpdateReg_Btn
        '
        Me.UpdateReg_Btn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.UpdateReg_Btn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UpdateReg_Btn.FlatAppearance.BorderSize = 0
        Me.UpdateReg_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.UpdateReg_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.UpdateReg_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdateReg_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateReg_Btn.Location = New System.Drawing.Point(10, 186)
        Me.UpdateReg_Btn.Margin = New System.Windows.Forms.Padding(0, 2, 0, 6)
        Me.UpdateReg_Btn.MaximumSize = New System.Drawing.Size(300, 32)
        Me.UpdateReg_Btn.MinimumSize = New System.Drawing.Size(300, 32)
        Me.UpdateReg_Btn.Name = "UpdateReg_Btn"
        Me.UpdateReg_Btn.Size = New System.Drawing.Size(300, 32)
        Me.UpdateReg_Btn.TabIndex = 23
        Me.UpdateReg_Btn.Text = "Update Registration"
        Me.UpdateReg_Btn.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel1.Controls.Add(Me.Logo)
        Me.FlowLayoutPanel1.Controls.Add(Me.TLP_Version)
        Me.FlowLayoutPanel1.Controls.Add(Me.Registration_note)
        Me.FlowLayoutPanel1.Controls.Add(Me.UpdateReg_Btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.TLP_LoadButtons)
        Me.FlowLayoutPanel1.Controls.Add(Me.TLP_ManualDetails)
        Me.FlowLayoutPanel1.Controls.Add(Me.Note)
        Me.FlowLayoutPanel1.Controls.Add(Me.ManualDone_Btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.Link1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Link2)
        Me.FlowLayoutPanel1.Controls.Add(Me.Link3)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(9, 9)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(10, 4, 10, 4)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(468, 562)
        Me.FlowLayoutPanel1.TabIndex = 18
        '
        'TLP_Version
        '
        Me.TLP_Version.AutoSize = True
        Me.TLP_Version.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TLP_Version.ColumnCount = 2
        Me.TLP_Version.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TLP_Version.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TLP_Version.Controls.Add(Me.LabelVersion, 0, 0)
        Me.TLP_Version.Controls.Add(Me.LabelCopyright, 1, 0)
        Me.TLP_Version.Location = New System.Drawing.Point(10, 110)
        Me.TLP_Version.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.TLP_Version.Name = "TLP_Version"
        Me.TLP_Version.RowCount = 1
        Me.TLP_Version.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TLP_Version.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TLP_Version.Size = New System.Drawing.Size(300, 24)
        Me.TLP_Version.TabIndex = 1
        '
        'TLP_LoadButtons
        '
        Me.TLP_LoadButtons.AutoSize = True
        Me.TLP_LoadButtons.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TLP_LoadButtons.ColumnCount = 2
        Me.TLP_LoadButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TLP_LoadButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TLP_LoadButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLP_LoadButtons.Controls.Add(Me.Load_Btn, 0, 0)
        Me.TLP_LoadButtons.Controls.Add(Me.Clear_Btn, 1, 0)
        Me.TLP_LoadButtons.Location = New System.Drawing.Point(13, 227)
        Me.TLP_LoadButtons.Name = "TLP_LoadButtons"
        Me.TLP_LoadButtons.RowCount = 1
        Me.TLP_LoadButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TLP_LoadButtons.Size = New System.Drawing.Size(300, 32)
        Me.TLP_LoadButtons.TabIndex = 7
        '
        'Note
        '
        Me.Note.AutoSize = True
        Me.Note.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Note.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Note.Location = New System.Drawing.Point(10, 338)
        Me.Note.Margin = New System.Windows.Forms.Padding(0, 6, 0, 6)
        Me.Note.MaximumSize = New System.Drawing.Size(300, 80)
        Me.Note.MinimumSize = New System.Drawing.Size(300, 40)
        Me.Note.Name = "Note"
        Me.Note.Padding = New System.Windows.Forms.Padding(5)
        Me.Note.Size = New System.Drawing.Size(300, 42)
        Me.Note.TabIndex = 24
        Me.Note.Text = "Your Live Tracking subscription must be loaded from a ozitarget.lic file"
        Me.Note.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(486, 580)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TLP_ManualDetails.ResumeLayout(False)
        Me.TLP_ManualDetails.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.TLP_Version.ResumeLayout(False)
        Me.TLP_LoadButtons.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Load_Btn As System.Windows.Forms.Button
    Friend WithEvents Registration_note As System.Windows.Forms.Label
    Friend WithEvents Link1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Link3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Link2 As System.Windows.Forms.LinkLabel
    Friend WithEvents TLP_ManualDetails As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Clear_Btn As System.Windows.Forms.Button
    Friend WithEvents uName_box As System.Windows.Forms.TextBox
    Friend WithEvents uCode_Box As System.Windows.Forms.TextBox
    Friend WithEvents ManualDone_Btn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UpdateReg_Btn As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TLP_Version As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TLP_LoadButtons As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Note As System.Windows.Forms.Label

End Class
