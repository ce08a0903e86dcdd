''' <summary>
''' A TextBox that holds a number within MinValue..MaxValue. Where it is not ReadOnly, the Up and
''' Down keys and dragging the mouse up or down with the left button change the value. The frame
''' is drawn on the parent, around the box's bounds.
''' </summary>
Public Class MyTextBox
    Inherits TextBox

    Public Property ArrowsIncrement As Double = 0
    Public Property Increment As Double = 0
    Public Property MaxValue As Double = 1.0E+300
    Public Property MinValue As Double = -1.0E+300
    Public Property RoundingStep As Double = 0
    Public Property Decimals As Integer = 0
    Public Property SuppressZeros As Boolean = False
    Public Property BackColor_Over As Color = Color.Empty

    Private _RectangleColor As Color = Color.Empty
    Private _RectangleStyle As ButtonBorderStyle = ButtonBorderStyle.None
    Private _ShadowColor As Color = Color.Empty
    Private _BackColorSaved As Color = Color.Empty
    Private _DragValue As Double
    Private _DragY As Integer
    Private _Parent As Control

    ''' <summary>
    ''' Text that is no number (or that Val cannot convert) reads 0; the value read is then held
    ''' within MinValue..MaxValue. Setting rounds to RoundingStep (where above 0) before holding
    ''' the value within the limits, so a value at a limit is shown even if it is off the step.
    ''' </summary>
    Public Property NumericValue As Double
        Get
            Dim v As Double
            Try
                v = Val_Double(Text)
            Catch ex As Exception ' Val throws on text such as "1e999", "5&,5" or "&"
            End Try
            Return Math.Max(MinValue, Math.Min(MaxValue, v))
        End Get
        Set(ByVal value As Double)
            If RoundingStep > 0 Then value = Math.Round(value / RoundingStep, MidpointRounding.AwayFromZero) * RoundingStep
            value = Math.Max(MinValue, Math.Min(MaxValue, value))
            Dim s As String = value.ToString("F" & Decimals)
            If SuppressZeros AndAlso Decimals > 0 Then s = s.TrimEnd("0"c).TrimEnd("."c, ","c)
            Text = s
        End Set
    End Property

    Public Property NumericValueInteger As Integer
        Get
            Return CInt(NumericValue)
        End Get
        Set(ByVal value As Integer)
            NumericValue = value
        End Set
    End Property

    Public Property RectangleColor As Color
        Get
            Return _RectangleColor
        End Get
        Set(ByVal value As Color)
            _RectangleColor = value
            InvalidateFrame()
        End Set
    End Property

    Public Property RectangleStyle As ButtonBorderStyle
        Get
            Return _RectangleStyle
        End Get
        Set(ByVal value As ButtonBorderStyle)
            _RectangleStyle = value
            InvalidateFrame()
        End Set
    End Property

    Public Property ShadowColor As Color
        Get
            Return _ShadowColor
        End Get
        Set(ByVal value As Color)
            _ShadowColor = value
            InvalidateFrame()
        End Set
    End Property

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        If Me.ReadOnly OrElse e.Handled Then Return
        If e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
            NumericValue += If(e.KeyCode = Keys.Up, ArrowsIncrement, -ArrowsIncrement)
            e.Handled = True
        End If
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        _DragValue = NumericValue
        _DragY = e.Y
    End Sub

    ''' <summary>
    ''' The value follows the distance from the mouse-down point, so fractions of Increment
    ''' accumulate over several pixels.
    ''' </summary>
    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If Me.ReadOnly OrElse e.Button <> MouseButtons.Left OrElse e.Y = _DragY Then Return
        NumericValue = _DragValue + (_DragY - e.Y) * Increment
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        MyBase.OnMouseEnter(e)
        If BackColor_Over.IsEmpty OrElse BackColor = BackColor_Over Then Return
        _BackColorSaved = BackColor
        BackColor = BackColor_Over
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MyBase.OnMouseLeave(e)
        If _BackColorSaved.IsEmpty Then Return
        BackColor = _BackColorSaved
        _BackColorSaved = Color.Empty
    End Sub

    ''' <summary>
    ''' Rewrites the text from the held value, so that a number typed out of range shows the limit.
    ''' </summary>
    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        MyBase.OnLeave(e)
        If Not Me.ReadOnly Then NumericValue = NumericValue
    End Sub

    ''' <summary>
    ''' A TextBox does not paint itself reliably, so the frame is drawn by the parent's Paint.
    ''' </summary>
    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        MyBase.OnParentChanged(e)
        If _Parent IsNot Nothing Then
            RemoveHandler _Parent.Paint, AddressOf Parent_Paint
            _Parent.Invalidate()
        End If
        _Parent = Parent
        If _Parent IsNot Nothing Then AddHandler _Parent.Paint, AddressOf Parent_Paint
        InvalidateFrame()
    End Sub

    Protected Overrides Sub OnLocationChanged(ByVal e As EventArgs)
        MyBase.OnLocationChanged(e)
        If _Parent IsNot Nothing Then _Parent.Invalidate()
    End Sub

    Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
        MyBase.OnSizeChanged(e)
        If _Parent IsNot Nothing Then _Parent.Invalidate()
    End Sub

    Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
        MyBase.OnVisibleChanged(e)
        InvalidateFrame()
    End Sub

    ''' <summary>
    ''' The frame runs 2 px outside the box (leaving a 1 px gap); the shadow is a line 1 px
    ''' right of and below the frame.
    ''' </summary>
    Private Sub Parent_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        If Not Visible OrElse _RectangleStyle = ButtonBorderStyle.None Then Return
        Dim r As Rectangle = Rectangle.Inflate(Bounds, 2, 2)
        If Not _ShadowColor.IsEmpty Then
            Using p As New Pen(_ShadowColor)
                e.Graphics.DrawLine(p, r.Left + 1, r.Bottom, r.Right, r.Bottom)
                e.Graphics.DrawLine(p, r.Right, r.Top + 1, r.Right, r.Bottom)
            End Using
        End If
        ControlPaint.DrawBorder(e.Graphics, r, _RectangleColor, _RectangleStyle)
    End Sub

    Private Sub InvalidateFrame()
        If _Parent IsNot Nothing Then _Parent.Invalidate(Rectangle.Inflate(Bounds, 3, 3))
    End Sub

End Class
