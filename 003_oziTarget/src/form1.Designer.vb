<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form1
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.systime = New System.Windows.Forms.TextBox
        Me.adjMin = New System.Windows.Forms.NumericUpDown
        Me.adjSec = New System.Windows.Forms.NumericUpDown
        Me.Button1 = New System.Windows.Forms.Button
        Me.custTime = New System.Windows.Forms.TextBox
        Me.adjHrs = New System.Windows.Forms.NumericUpDown
        CType(Me.adjMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adjSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adjHrs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'systime
        '
        Me.systime.Location = New System.Drawing.Point(12, 12)
        Me.systime.Name = "systime"
        Me.systime.Size = New System.Drawing.Size(109, 20)
        Me.systime.TabIndex = 0
        '
        'adjMin
        '
        Me.adjMin.Location = New System.Drawing.Point(12, 126)
        Me.adjMin.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.adjMin.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.adjMin.Name = "adjMin"
        Me.adjMin.Size = New System.Drawing.Size(120, 20)
        Me.adjMin.TabIndex = 4
        '
        'adjSec
        '
        Me.adjSec.Location = New System.Drawing.Point(12, 152)
        Me.adjSec.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.adjSec.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.adjSec.Name = "adjSec"
        Me.adjSec.Size = New System.Drawing.Size(120, 20)
        Me.adjSec.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(157, 132)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 39)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'custTime
        '
        Me.custTime.Location = New System.Drawing.Point(12, 38)
        Me.custTime.Name = "custTime"
        Me.custTime.Size = New System.Drawing.Size(109, 20)
        Me.custTime.TabIndex = 8
        '
        'adjHrs
        '
        Me.adjHrs.Location = New System.Drawing.Point(12, 100)
        Me.adjHrs.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.adjHrs.Name = "adjHrs"
        Me.adjHrs.Size = New System.Drawing.Size(120, 20)
        Me.adjHrs.TabIndex = 9
        '
        'form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.adjHrs)
        Me.Controls.Add(Me.custTime)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.adjSec)
        Me.Controls.Add(Me.adjMin)
        Me.Controls.Add(Me.systime)
        Me.DoubleBuffered = True
        Me.Name = "form1"
        Me.Text = "Form1"
        CType(Me.adjMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adjSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adjHrs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents systime As System.Windows.Forms.TextBox
    Friend WithEvents adjMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents adjSec As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents custTime As System.Windows.Forms.TextBox
    Friend WithEvents adjHrs As System.Windows.Forms.NumericUpDown
End Class
