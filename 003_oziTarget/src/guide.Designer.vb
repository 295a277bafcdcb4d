<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class guide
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
        Me.c1 = New System.Windows.Forms.Label()
        Me.c2 = New System.Windows.Forms.Label()
        Me.c3 = New System.Windows.Forms.Label()
        Me.c4 = New System.Windows.Forms.Label()
        Me.c5 = New System.Windows.Forms.Label()
        Me.c6 = New System.Windows.Forms.Label()
        Me.c7 = New System.Windows.Forms.Label()
        Me.c8 = New System.Windows.Forms.Label()
        Me.c9 = New System.Windows.Forms.Label()
        Me.c10 = New System.Windows.Forms.Label()
        Me.c11 = New System.Windows.Forms.Label()
        Me.c12 = New System.Windows.Forms.Label()
        Me.c13 = New System.Windows.Forms.Label()
        Me.c14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'c1
        '
        Me.c1.AutoEllipsis = True
        Me.c1.BackColor = System.Drawing.Color.Khaki
        Me.c1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c1.CausesValidation = False
        Me.c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c1.Location = New System.Drawing.Point(27, 15)
        Me.c1.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.c1.MaximumSize = New System.Drawing.Size(104, 24)
        Me.c1.MinimumSize = New System.Drawing.Size(149, 33)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(149, 33)
        Me.c1.TabIndex = 12
        Me.c1.Text = "Khaki"
        Me.c1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c2
        '
        Me.c2.AutoEllipsis = True
        Me.c2.BackColor = System.Drawing.Color.NavajoWhite
        Me.c2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c2.CausesValidation = False
        Me.c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c2.Location = New System.Drawing.Point(27, 62)
        Me.c2.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.c2.MaximumSize = New System.Drawing.Size(104, 24)
        Me.c2.MinimumSize = New System.Drawing.Size(149, 33)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(149, 33)
        Me.c2.TabIndex = 3
        Me.c2.Text = "NavajoWhite"
        Me.c2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c3
        '
        Me.c3.AutoEllipsis = True
        Me.c3.BackColor = System.Drawing.Color.SandyBrown
        Me.c3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c3.CausesValidation = False
        Me.c3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c3.Location = New System.Drawing.Point(27, 108)
        Me.c3.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.c3.MaximumSize = New System.Drawing.Size(104, 24)
        Me.c3.MinimumSize = New System.Drawing.Size(149, 33)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(149, 33)
        Me.c3.TabIndex = 13
        Me.c3.Text = "SandyBrown"
        Me.c3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c4
        '
        Me.c4.AutoEllipsis = True
        Me.c4.BackColor = System.Drawing.Color.PaleGreen
        Me.c4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c4.CausesValidation = False
        Me.c4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c4.Location = New System.Drawing.Point(27, 154)
        Me.c4.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.c4.MaximumSize = New System.Drawing.Size(104, 24)
        Me.c4.MinimumSize = New System.Drawing.Size(149, 33)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(149, 33)
        Me.c4.TabIndex = 4
        Me.c4.Text = "PaleGreen"
        Me.c4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c5
        '
        Me.c5.AutoEllipsis = True
        Me.c5.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.c5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c5.CausesValidation = False
        Me.c5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c5.Location = New System.Drawing.Point(27, 200)
        Me.c5.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.c5.MaximumSize = New System.Drawing.Size(104, 24)
        Me.c5.MinimumSize = New System.Drawing.Size(149, 33)
        Me.c5.Name = "c5"
        Me.c5.Size = New System.Drawing.Size(149, 33)
        Me.c5.TabIndex = 11
        Me.c5.Text = "MediumSeaGreen"
        Me.c5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c6
        '
        Me.c6.AutoEllipsis = True
        Me.c6.BackColor = System.Drawing.Color.PaleTurquoise
        Me.c6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c6.CausesValidation = False
        Me.c6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c6.Location = New System.Drawing.Point(27, 246)
        Me.c6.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.c6.MaximumSize = New System.Drawing.Size(104, 24)
        Me.c6.MinimumSize = New System.Drawing.Size(149, 33)
        Me.c6.Name = "c6"
        Me.c6.Size = New System.Drawing.Size(149, 33)
        Me.c6.TabIndex = 6
        Me.c6.Text = "PaleTurquoise"
        Me.c6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c7
        '
        Me.c7.AutoEllipsis = True
        Me.c7.BackColor = System.Drawing.Color.MediumTurquoise
        Me.c7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c7.CausesValidation = False
        Me.c7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c7.Location = New System.Drawing.Point(27, 292)
        Me.c7.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.c7.MaximumSize = New System.Drawing.Size(104, 24)
        Me.c7.MinimumSize = New System.Drawing.Size(149, 33)
        Me.c7.Name = "c7"
        Me.c7.Size = New System.Drawing.Size(149, 33)
        Me.c7.TabIndex = 5
        Me.c7.Text = "MediumTurquoise"
        Me.c7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c8
        '
        Me.c8.AutoEllipsis = True
        Me.c8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.c8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c8.CausesValidation = False
        Me.c8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c8.Location = New System.Drawing.Point(27, 338)
        Me.c8.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.c8.MaximumSize = New System.Drawing.Size(104, 24)
        Me.c8.MinimumSize = New System.Drawing.Size(149, 33)
        Me.c8.Name = "c8"
        Me.c8.Size = New System.Drawing.Size(149, 33)
        Me.c8.TabIndex = 7
        Me.c8.Text = "LightSteelBlue"
        Me.c8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c9
        '
        Me.c9.AutoEllipsis = True
        Me.c9.BackColor = System.Drawing.Color.Thistle
        Me.c9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c9.CausesValidation = False
        Me.c9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c9.Location = New System.Drawing.Point(27, 385)
        Me.c9.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.c9.MaximumSize = New System.Drawing.Size(104, 24)
        Me.c9.MinimumSize = New System.Drawing.Size(149, 33)
        Me.c9.Name = "c9"
        Me.c9.Size = New System.Drawing.Size(149, 33)
        Me.c9.TabIndex = 8
        Me.c9.Text = "Thistle"
        Me.c9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c10
        '
        Me.c10.AutoEllipsis = True
        Me.c10.BackColor = System.Drawing.Color.Plum
        Me.c10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c10.CausesValidation = False
        Me.c10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c10.Location = New System.Drawing.Point(27, 431)
        Me.c10.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.c10.MaximumSize = New System.Drawing.Size(104, 24)
        Me.c10.MinimumSize = New System.Drawing.Size(149, 33)
        Me.c10.Name = "c10"
        Me.c10.Size = New System.Drawing.Size(149, 33)
        Me.c10.TabIndex = 9
        Me.c10.Text = "Plum"
        Me.c10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c11
        '
        Me.c11.AutoEllipsis = True
        Me.c11.BackColor = System.Drawing.Color.Orchid
        Me.c11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c11.CausesValidation = False
        Me.c11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c11.Location = New System.Drawing.Point(27, 477)
        Me.c11.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.c11.MaximumSize = New System.Drawing.Size(104, 24)
        Me.c11.MinimumSize = New System.Drawing.Size(149, 33)
        Me.c11.Name = "c11"
        Me.c11.Size = New System.Drawing.Size(149, 33)
        Me.c11.TabIndex = 10
        Me.c11.Text = "Orchid"
        Me.c11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c12
        '
        Me.c12.AutoEllipsis = True
        Me.c12.BackColor = System.Drawing.Color.Silver
        Me.c12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c12.CausesValidation = False
        Me.c12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c12.Location = New System.Drawing.Point(27, 523)
        Me.c12.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.c12.MaximumSize = New System.Drawing.Size(104, 24)
        Me.c12.MinimumSize = New System.Drawing.Size(149, 33)
        Me.c12.Name = "c12"
        Me.c12.Size = New System.Drawing.Size(149, 33)
        Me.c12.TabIndex = 2
        Me.c12.Text = "Silver"
        Me.c12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c13
        '
        Me.c13.AutoEllipsis = True
        Me.c13.BackColor = System.Drawing.Color.DarkGray
        Me.c13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c13.CausesValidation = False
        Me.c13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c13.Location = New System.Drawing.Point(27, 569)
        Me.c13.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.c13.MaximumSize = New System.Drawing.Size(104, 24)
        Me.c13.MinimumSize = New System.Drawing.Size(149, 33)
        Me.c13.Name = "c13"
        Me.c13.Size = New System.Drawing.Size(149, 33)
        Me.c13.TabIndex = 14
        Me.c13.Text = "DarkGray"
        Me.c13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c14
        '
        Me.c14.AutoEllipsis = True
        Me.c14.BackColor = System.Drawing.Color.Gray
        Me.c14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c14.CausesValidation = False
        Me.c14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c14.Location = New System.Drawing.Point(27, 615)
        Me.c14.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.c14.MaximumSize = New System.Drawing.Size(104, 24)
        Me.c14.MinimumSize = New System.Drawing.Size(149, 33)
        Me.c14.Name = "c14"
        Me.c14.Size = New System.Drawing.Size(149, 33)
        Me.c14.TabIndex = 15
        Me.c14.Text = "Gray"
        Me.c14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.BackColor = System.Drawing.Color.LightBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.CausesValidation = False
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(192, 338)
        Me.Label1.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.Label1.MaximumSize = New System.Drawing.Size(104, 24)
        Me.Label1.MinimumSize = New System.Drawing.Size(149, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(149, 33)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "LightBlue"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.BackColor = System.Drawing.Color.LightGreen
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.CausesValidation = False
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(192, 154)
        Me.Label2.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.Label2.MaximumSize = New System.Drawing.Size(104, 24)
        Me.Label2.MinimumSize = New System.Drawing.Size(149, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(149, 33)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "LightGreen"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.BackColor = System.Drawing.Color.Honeydew
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.CausesValidation = False
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(192, 200)
        Me.Label3.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.Label3.MaximumSize = New System.Drawing.Size(104, 24)
        Me.Label3.MinimumSize = New System.Drawing.Size(149, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 33)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Honeydew"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.CausesValidation = False
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(192, 246)
        Me.Label4.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.Label4.MaximumSize = New System.Drawing.Size(104, 24)
        Me.Label4.MinimumSize = New System.Drawing.Size(149, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 33)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Control"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.BackColor = System.Drawing.Color.AliceBlue
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.CausesValidation = False
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(192, 292)
        Me.Label5.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.Label5.MaximumSize = New System.Drawing.Size(104, 24)
        Me.Label5.MinimumSize = New System.Drawing.Size(149, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(149, 33)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "AliceBlue"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.BackColor = System.Drawing.Color.AliceBlue
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.CausesValidation = False
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(453, 302)
        Me.Label6.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.Label6.MaximumSize = New System.Drawing.Size(104, 24)
        Me.Label6.MinimumSize = New System.Drawing.Size(149, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(149, 33)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "AliceBlue"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.CausesValidation = False
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(453, 256)
        Me.Label7.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.Label7.MaximumSize = New System.Drawing.Size(104, 24)
        Me.Label7.MinimumSize = New System.Drawing.Size(149, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(149, 33)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Control"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.BackColor = System.Drawing.Color.PapayaWhip
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.CausesValidation = False
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(453, 210)
        Me.Label8.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.Label8.MaximumSize = New System.Drawing.Size(104, 24)
        Me.Label8.MinimumSize = New System.Drawing.Size(149, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(149, 33)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "PapayaWhip"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.BackColor = System.Drawing.Color.Bisque
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.CausesValidation = False
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(453, 164)
        Me.Label9.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.Label9.MaximumSize = New System.Drawing.Size(104, 24)
        Me.Label9.MinimumSize = New System.Drawing.Size(149, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(149, 33)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Bisque"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.BackColor = System.Drawing.Color.LightBlue
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.CausesValidation = False
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(453, 348)
        Me.Label10.Margin = New System.Windows.Forms.Padding(14, 2, 2, 2)
        Me.Label10.MaximumSize = New System.Drawing.Size(104, 24)
        Me.Label10.MinimumSize = New System.Drawing.Size(149, 33)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(149, 33)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "LightBlue"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'guide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(914, 818)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.c1)
        Me.Controls.Add(Me.c2)
        Me.Controls.Add(Me.c3)
        Me.Controls.Add(Me.c14)
        Me.Controls.Add(Me.c4)
        Me.Controls.Add(Me.c13)
        Me.Controls.Add(Me.c5)
        Me.Controls.Add(Me.c12)
        Me.Controls.Add(Me.c6)
        Me.Controls.Add(Me.c11)
        Me.Controls.Add(Me.c7)
        Me.Controls.Add(Me.c10)
        Me.Controls.Add(Me.c8)
        Me.Controls.Add(Me.c9)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "guide"
        Me.Text = "guide"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents c1 As System.Windows.Forms.Label
    Friend WithEvents c2 As System.Windows.Forms.Label
    Friend WithEvents c3 As System.Windows.Forms.Label
    Friend WithEvents c4 As System.Windows.Forms.Label
    Friend WithEvents c5 As System.Windows.Forms.Label
    Friend WithEvents c6 As System.Windows.Forms.Label
    Friend WithEvents c7 As System.Windows.Forms.Label
    Friend WithEvents c8 As System.Windows.Forms.Label
    Friend WithEvents c9 As System.Windows.Forms.Label
    Friend WithEvents c10 As System.Windows.Forms.Label
    Friend WithEvents c11 As System.Windows.Forms.Label
    Friend WithEvents c12 As System.Windows.Forms.Label
    Friend WithEvents c13 As System.Windows.Forms.Label
    Friend WithEvents c14 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
