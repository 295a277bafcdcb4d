''' <summary>
''' A CheckBox shown as a flat button that switches between an ON and an OFF caption, with an
''' optional 15-pixel colored stripe marking the state. The constructor sets the look and the
''' default captions. The CheckedChanged handler swaps the caption on each toggle, and OnPaint sets
''' the padding and caption again before painting and then draws the stripe. The setters only store
''' values and request no repaint, so new colors, captions or Indication show at the next paint.
''' </summary>
Public Class onOffBTN
    Inherits CheckBox

    ''' <summary>
    ''' Captions for the two states; the constructor sets them to "ON" and "OFF" through the
    ''' CheckTextON and CheckTextOFF properties.
    ''' </summary>
    Private _checkedONText As String
    Private _checkedOFFText As String
    Private _checkedONColor As Color = Color.DarkSeaGreen
    Private _checkedOFFColor As Color = Color.Crimson
    ''' <summary>
    ''' When True, OnPaint reserves a 15-pixel stripe at the right edge when checked and at the left
    ''' edge when unchecked.
    ''' </summary>
    Private _indication As Boolean = True

    Public Property checkedOFFColor As Color
        Get
            Return _checkedOFFColor
        End Get
        Set(value As Color)
            _checkedOFFColor = value
        End Set
    End Property

    Public Property checkedONColor As Color
        Get
            Return _checkedONColor
        End Get
        Set(value As Color)
            _checkedONColor = value
        End Set
    End Property

    Public Property Indication As Boolean
        Get
            Return _indication
        End Get
        Set(value As Boolean)
            _indication = value
        End Set
    End Property

    Public Property CheckTextON As String
        Get
            Return _checkedONText
        End Get
        Set(value As String)
            _checkedONText = value
        End Set
    End Property

    Public Property CheckTextOFF As String
        Get
            Return _checkedOFFText
        End Get
        Set(value As String)
            _checkedOFFText = value
        End Set
    End Property

    Public Sub New()
        ' Button appearance with Flat style and a zero border gives a borderless flat button.
        ' CheckedBackColor is set equal to BackColor, so checking does not change the background
        ' and only the stripe and caption show the state.
        Me.Appearance = Appearance.Button
        Me.AutoSize = False
        Me.BackColor = Color.LightSteelBlue
        Me.CheckTextOFF = "OFF"
        Me.CheckTextON = "ON"
        Me.FlatAppearance.BorderSize = 0
        Me.FlatAppearance.CheckedBackColor = Color.LightSteelBlue
        Me.FlatStyle = Windows.Forms.FlatStyle.Flat
        Me.UseVisualStyleBackColor = False
        Me.MinimumSize = New Size(60, 20)
        Me.TextAlign = ContentAlignment.MiddleCenter
        Me.Padding = New Padding(0, 0, 0, 0)
    End Sub

    Private Sub onOffBTN_CheckedChanged(sender As Object, e As System.EventArgs) Handles Me.CheckedChanged
        ' sender is typed Object, so checked and text are resolved at run time; the sender is this
        ' control raising its own event.
        If sender.checked Then
            sender.text = Me._checkedONText
        Else
            sender.text = Me._checkedOFFText
        End If

    End Sub

    ''' <summary>
    ''' The base control is painted first so the stripe is drawn on top of it; in the reverse order
    ''' the base paint would cover it. Padding and Text are set before it, so the text it draws fits
    ''' the state drawn; Text is reassigned so it matches Checked on every paint, including changes
    ''' to CheckTextON or CheckTextOFF made without a toggle.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal pEvent As PaintEventArgs)
        Dim Perimetro As Rectangle
        If Indication = True Then
            If Me.Checked Then
                ' With Width 60 the stripe covers x 45 to 59, and the right padding of 15 keeps
                ' the centered caption out of it.
                Perimetro = New Rectangle(Me.Width - 15, 0, 15, Me.Height)
                Me.Padding = New Padding(0, 0, 15, 0)
                Me.Text = _checkedONText
                MyBase.OnPaint(pEvent)
                Using brush As New SolidBrush(Me._checkedONColor)
                    pEvent.Graphics.FillRectangle(brush, Perimetro)
                End Using
            Else
                ' This mirrors the checked case: the stripe covers x 0 to 14, and the left padding
                ' of 15 shifts the caption clear of it.
                Perimetro = New Rectangle(0, 0, 15, Me.Height)
                Me.Padding = New Padding(15, 0, 0, 0)
                Me.Text = _checkedOFFText
                MyBase.OnPaint(pEvent)
                Using brush As New SolidBrush(Me._checkedOFFColor)
                    pEvent.Graphics.FillRectangle(brush, Perimetro)
                End Using
            End If
        Else
            If Me.Checked Then
                ' With Indication off the rectangle is zero wide, so FillRectangle paints nothing,
                ' and the zero padding lets the caption use the full width.
                Perimetro = New Rectangle(0, 0, 0, Me.Height)
                Me.Padding = New Padding(0, 0, 0, 0)
                Me.Text = _checkedONText
                MyBase.OnPaint(pEvent)
                Using brush As New SolidBrush(Me._checkedONColor)
                    pEvent.Graphics.FillRectangle(brush, Perimetro)
                End Using
            Else
                Perimetro = New Rectangle(0, 0, 0, Me.Height)
                Me.Padding = New Padding(0, 0, 0, 0)
                Me.Text = _checkedOFFText
                MyBase.OnPaint(pEvent)
                Using brush As New SolidBrush(Me._checkedOFFColor)
                    pEvent.Graphics.FillRectangle(brush, Perimetro)
                End Using
            End If
        End If
    End Sub
End Class
