''' <summary>
''' The dark container that stands in for the border of a borderless form: it paints its
''' ground, shows its Text as a title strip along the top edge, moves the form when the strip
''' is dragged and closes the form from the close mark at the strip's right end.
''' </summary>
Public Class SkyDarkForm
    Inherits ContainerControl

    Private Const StripHeight As Integer = 20
    Private dragStart As Point
    Private dragging As Boolean

    Public Sub New()
        DoubleBuffered = True
    End Sub

    Private ReadOnly Property CloseMark As Rectangle
        Get
            Return New Rectangle(Width - StripHeight, 0, StripHeight, StripHeight)
        End Get
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        Dim strip As New Rectangle(0, 0, Width, StripHeight)
        Using ground As New SolidBrush(ControlPaint.Dark(BackColor)), ink As New SolidBrush(ForeColor)
            e.Graphics.FillRectangle(ground, strip)
            e.Graphics.DrawString(Text, Font, ink, 6, 3)
            e.Graphics.DrawString("x", Font, ink, CloseMark.X + 6, 3)
        End Using
        Using border As New Pen(ForeColor)
            e.Graphics.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
        End Using
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        dragging = e.Button = MouseButtons.Left AndAlso e.Y < StripHeight AndAlso Not CloseMark.Contains(e.Location)
        dragStart = e.Location
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If dragging Then
            FindForm().Location += New Size(e.X - dragStart.X, e.Y - dragStart.Y)
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        dragging = False
        If e.Button = MouseButtons.Left AndAlso CloseMark.Contains(e.Location) Then
            FindForm().Close()
        End If
    End Sub
End Class
