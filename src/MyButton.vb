''' <summary>
''' A button that paints itself as a rounded, colour-filled shape and raises ClickButtonArea only
''' for a left click released inside that shape while it is enabled.
''' </summary>
Public Class MyButton
    Inherits Button

    ''' <summary>
    ''' Solid fills with ColorFillSolid, and LinearVertical fills with the ColorFillBlend gradient
    ''' from top to bottom. OnPaint reads only FillType, so FillTypeChecked has no effect on the
    ''' painting.
    ''' </summary>
    Public Enum eFillType
        Solid
        LinearVertical
    End Enum

    ''' <summary>
    ''' Rectangle is rounded by the Corners radii, while Ellipse fills the whole client area and
    ''' ignores Corners.
    ''' </summary>
    Public Enum eShape
        Rectangle
        Ellipse
    End Enum

    ''' <summary>
    ''' Raised from OnMouseUp only when a left click is released inside the painted shape, while the
    ''' inherited Click still covers the whole rectangle, so an ellipse's outer corners raise Click
    ''' but not this event.
    ''' </summary>
    Public Event ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Set by MouseEnter, cleared by MouseLeave and EnabledChanged, and read by Shade to lighten
    ''' every painted colour.
    ''' </summary>
    Private isOver As Boolean

    Public Sub New()
        ' UserPaint makes OnPaint draw everything, and ResizeRedraw repaints on each resize
        ' because the shape path depends on Width and Height.
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                 ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property BorderColor As Color = Color.DimGray
    ''' <summary>
    ''' Used only when FillType is LinearVertical and iColor and iPoint are paired arrays of equal
    ''' length of at least 2. Otherwise the solid colour is painted. GDI+ rejects a colour blend
    ''' whose positions do not start at 0 and end at 1.
    ''' </summary>
    Public Property ColorFillBlend As cBlendItems = New cBlendItems
    Public Property ColorFillBlendChecked As cBlendItems = New cBlendItems
    Public Property ColorFillSolid As Color = SystemColors.Control
    Public Property ColorFillSolidChecked As Color = SystemColors.Control
    ''' <summary>
    ''' Radii in pixels. GetShapePath holds each one within 0 to half the shorter side, so negative
    ''' values draw a square corner.
    ''' </summary>
    Public ReadOnly Property Corners As New CornersProperty
    ''' <summary>Added to the gray level of every colour while the button is disabled.</summary>
    Public Property DimFactorGray As Integer = -10
    ''' <summary>Added to each RGB channel while the mouse is over the button.</summary>
    Public Property DimFactorOver As Integer = 30
    Public Property FillType As eFillType = eFillType.Solid
    Public Property FillTypeChecked As eFillType = eFillType.Solid
    Public ReadOnly Property FocalPoints As New cFocalPoints
    Public ReadOnly Property FocalPointsChecked As New cFocalPoints
    Public Property CenterPtTracker As DesignerRectTracker = New DesignerRectTracker
    Public Property FocusPtTracker As DesignerRectTracker = New DesignerRectTracker
    ''' <summary>
    ''' Size.Empty means the image is drawn at its own size. Otherwise the image is scaled to this
    ''' size.
    ''' </summary>
    Public Property ImageSize As Size = New Size(16, 16)
    Public Property Shape As eShape = eShape.Rectangle
    Public Property SideImage As Image
    Public Property SideImageAlign As ContentAlignment = ContentAlignment.MiddleCenter
    Public Property SideImageSize As Size = New Size(32, 32)
    Public Property TextMargin As Padding = New Padding(0)
    ''' <summary>
    ''' An alpha of 0, as in the default Transparent, turns the text shadow off.
    ''' </summary>
    Public Property TextShadow As Color = Color.Transparent

    ''' <summary>The outline of the button in client coordinates; the caller disposes it.</summary>
    Private Function GetShapePath() As Drawing2D.GraphicsPath
        ' One pixel is taken off each dimension so the border's right and bottom strokes fall
        ' inside the client area. A 100x30 button gives x from 0 to 99.
        Dim r As New RectangleF(0, 0, Width - 1, Height - 1)
        Dim p As New Drawing2D.GraphicsPath
        If Shape = eShape.Ellipse Then
            p.AddEllipse(r)
            Return p
        End If
        ' For example, a 100x30 button gives a 99x29 rectangle and a limit of 14.5, so a corner
        ' set to 20 is drawn with radius 14.5.
        Dim maxR As Single = Math.Min(r.Width, r.Height) / 2
        Dim ul As Single = Math.Min(maxR, Math.Max(0, CSng(Corners.UpperLeft)))
        Dim ur As Single = Math.Min(maxR, Math.Max(0, CSng(Corners.UpperRight)))
        Dim lr As Single = Math.Min(maxR, Math.Max(0, CSng(Corners.LowerRight)))
        Dim ll As Single = Math.Min(maxR, Math.Max(0, CSng(Corners.LowerLeft)))
        ' The corners go clockwise from the top left: 180 to 270, 270 to 360, 0 to 90 and 90 to
        ' 180 degrees. The path joins each arc's end to the next arc's start with a straight line,
        ' which draws the four edges.
        AddCorner(p, r.Left, r.Top, ul, 180)
        AddCorner(p, r.Right - 2 * ur, r.Top, ur, 270)
        AddCorner(p, r.Right - 2 * lr, r.Bottom - 2 * lr, lr, 0)
        AddCorner(p, r.Left, r.Bottom - 2 * ll, ll, 90)
        p.CloseFigure()
        Return p
    End Function

    ''' <summary>Adds a quarter arc whose bounding square starts at (x, y), or for radius 0 the corner point.</summary>
    Private Shared Sub AddCorner(ByVal p As Drawing2D.GraphicsPath, ByVal x As Single, ByVal y As Single,
                                 ByVal radius As Single, ByVal startAngle As Single)
        If radius > 0 Then
            p.AddArc(x, y, 2 * radius, 2 * radius, startAngle, 90)
        Else
            ' A zero-length line keeps the corner point in the figure, so the neighbouring edges
            ' meet at a square corner.
            p.AddLine(x, y, x, y)
        End If
    End Sub

    Private Shared Function Clamp(ByVal v As Integer) As Integer
        Return Math.Max(0, Math.Min(255, v))
    End Function

    ''' <summary>The colour as painted: gray (shifted by DimFactorGray) when disabled, lighter under the mouse.</summary>
    Private Function Shade(ByVal c As Color) As Color
        If Not Enabled Then
            ' Weighted gray level of the colour. For example, white (255,255,255) gives 255, which
            ' becomes 245 with the default DimFactorGray of -10. Alpha is kept.
            Dim g As Integer = Clamp(CInt(c.R * 0.3 + c.G * 0.59 + c.B * 0.11) + DimFactorGray)
            Return Color.FromArgb(c.A, g, g, g)
        ElseIf isOver Then
            ' With the default of 30, (240,240,240) becomes (255,255,255) because each channel is
            ' capped by Clamp.
            Return Color.FromArgb(c.A, Clamp(c.R + DimFactorOver), Clamp(c.G + DimFactorOver), Clamp(c.B + DimFactorOver))
        End If
        Return c
    End Function

    Private Shared Function VerticalOf(ByVal a As ContentAlignment) As StringAlignment
        ' ContentAlignment values are single bits rising row by row (TopLeft 1 to TopRight 4,
        ' MiddleLeft 16 to MiddleRight 64, BottomLeft 256 to BottomRight 1024), so comparing the
        ' value picks out the row.
        If a < ContentAlignment.MiddleLeft Then Return StringAlignment.Near
        If a >= ContentAlignment.BottomLeft Then Return StringAlignment.Far
        Return StringAlignment.Center
    End Function

    Private Shared Function HorizontalOf(ByVal a As ContentAlignment) As StringAlignment
        ' The masks pick out the column: any Left bit is Near, any Right bit is Far, and a Center
        ' bit falls through to Center.
        If (a And (ContentAlignment.TopLeft Or ContentAlignment.MiddleLeft Or ContentAlignment.BottomLeft)) <> 0 Then Return StringAlignment.Near
        If (a And (ContentAlignment.TopRight Or ContentAlignment.MiddleRight Or ContentAlignment.BottomRight)) <> 0 Then Return StringAlignment.Far
        Return StringAlignment.Center
    End Function

    ''' <summary>
    ''' This is the offset of content of the given size in a space of the given room. For example,
    ''' centring 16 in 100 gives 42. When the content is larger than the room, the result is
    ''' negative and the content spills over the edge.
    ''' </summary>
    Private Shared Function Place(ByVal align As StringAlignment, ByVal room As Integer, ByVal size As Integer) As Integer
        Select Case align
            Case StringAlignment.Near : Return 0
            Case StringAlignment.Far : Return room - size
            Case Else : Return (room - size) \ 2
        End Select
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        ' The area outside the rounded corners or the ellipse is cleared to the parent's
        ' BackColor, so that area does not show the button's own back colour.
        g.Clear(If(Parent Is Nothing, BackColor, Parent.BackColor))
        ' Below 2 pixels the path rectangle would have no width or height.
        If Width < 2 OrElse Height < 2 Then Return
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        Using path As Drawing2D.GraphicsPath = GetShapePath()
            Dim blend As cBlendItems = ColorFillBlend
            Dim useBlend As Boolean = FillType = eFillType.LinearVertical AndAlso blend IsNot Nothing AndAlso
                blend.iColor IsNot Nothing AndAlso blend.iPoint IsNot Nothing AndAlso
                blend.iColor.Length >= 2 AndAlso blend.iColor.Length = blend.iPoint.Length
            If useBlend Then
                ' One pixel beyond each edge, so GDI+ does not wrap the last colour onto the first row.
                Dim rect As New RectangleF(0, -1, Width, Height + 2)
                ' The two colours given to the constructor are overridden once InterpolationColors
                ' is set.
                Using br As New Drawing2D.LinearGradientBrush(rect, Color.White, Color.Black, Drawing2D.LinearGradientMode.Vertical)
                    Dim cb As New Drawing2D.ColorBlend(blend.iColor.Length)
                    For i As Integer = 0 To blend.iColor.Length - 1
                        ' Each gradient stop is shaded, so the disabled and hover looks also apply
                        ' to the gradient.
                        cb.Colors(i) = Shade(blend.iColor(i))
                        cb.Positions(i) = blend.iPoint(i)
                    Next
                    br.InterpolationColors = cb
                    g.FillPath(br, path)
                End Using
            Else
                Using br As New SolidBrush(Shade(ColorFillSolid))
                    g.FillPath(br, path)
                End Using
            End If
            ' The border is drawn after the fill so that the fill does not cover it.
            Using pen As New Pen(Shade(BorderColor))
                g.DrawPath(pen, path)
            End Using
        End Using

        If Image IsNot Nothing Then
            Dim sz As Size = If(ImageSize.IsEmpty, Image.Size, ImageSize)
            ' The image is placed by the inherited ImageAlign and drawn over the fill without
            ' being clipped to the shape.
            g.DrawImage(Image, Place(HorizontalOf(ImageAlign), Width, sz.Width),
                        Place(VerticalOf(ImageAlign), Height, sz.Height), sz.Width, sz.Height)
        End If

        If Text <> "" Then
            Dim textRect As New RectangleF(TextMargin.Left, TextMargin.Top,
                                           Width - TextMargin.Horizontal, Height - TextMargin.Vertical)
            Using sf As New StringFormat With {.Alignment = HorizontalOf(TextAlign), .LineAlignment = VerticalOf(TextAlign)}
                If TextShadow.A > 0 Then
                    Using br As New SolidBrush(Shade(TextShadow))
                        ' The shadow is drawn one pixel right and down, and the offset is then
                        ' undone so the main text uses the unshifted rectangle.
                        textRect.Offset(1, 1)
                        g.DrawString(Text, Font, br, textRect, sf)
                        textRect.Offset(-1, -1)
                    End Using
                End If
                ' The text colour is not shaded, so the hover highlight leaves it unchanged and a
                ' disabled button uses the system gray.
                Using br As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
                    g.DrawString(Text, Font, br, textRect, sf)
                End Using
            End Using
        End If
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        isOver = True
        ' The button repaints so that Shade picks up the new isOver.
        Invalidate()
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        isOver = False
        Invalidate()
        MyBase.OnMouseLeave(e)
    End Sub

    ''' <summary>
    ''' A button disabled under the mouse gets no MouseLeave, so the highlight is dropped here;
    ''' otherwise it would come back lit when re-enabled.
    ''' </summary>
    Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
        isOver = False
        MyBase.OnEnabledChanged(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        ' The base call comes first, so the inherited Click and the MouseUp handlers run before
        ' ClickButtonArea.
        MyBase.OnMouseUp(e)
        If Enabled AndAlso e.Button = MouseButtons.Left Then
            Using path As Drawing2D.GraphicsPath = GetShapePath()
                ' The point is in client coordinates, the same space as the path. For example, on
                ' a 100x30 ellipse a release at (2,2) falls outside and raises nothing.
                If path.IsVisible(e.Location) Then RaiseEvent ClickButtonArea(Me, EventArgs.Empty)
            End Using
        End If
    End Sub
End Class

''' <summary>The corner radii of a MyButton; setting All sets the four corners.</summary>
Public Class CornersProperty
    Public Property LowerLeft As Short
    Public Property LowerRight As Short
    Public Property UpperLeft As Short
    Public Property UpperRight As Short

    ''' <summary>The common radius, or -1 when the corners differ.</summary>
    Public Property All As Short
        Get
            ' For example, radii 5,5,5,5 read 5, and 5,5,5,6 read -1. Setting -1 stores -1 in all
            ' four corners, and painting clamps those to 0.
            If LowerLeft = UpperLeft AndAlso LowerRight = UpperLeft AndAlso UpperRight = UpperLeft Then Return UpperLeft
            Return -1
        End Get
        Set(ByVal value As Short)
            LowerLeft = value
            LowerRight = value
            UpperLeft = value
            UpperRight = value
        End Set
    End Property
End Class

Public Class cFocalPoints
    Public Property CenterPtX As Single = 0.5!
    Public Property CenterPtY As Single = 0.5!
    Public Property FocusPtX As Single
    Public Property FocusPtY As Single
End Class

Public Class cBlendItems
    ''' <summary>
    ''' The colours of the gradient stops, paired by index with iPoint, which gives each stop's
    ''' position from 0 at the top to 1 at the bottom.
    ''' </summary>
    Public Property iColor As Color()
    Public Property iPoint As Single()
End Class

Public Class DesignerRectTracker
    Public Property IsActive As Boolean
    Public Property TrackerRectangle As RectangleF
End Class
