''' <summary>
''' A check box in its parent's colours: a small box, ticked when Checked, with its Text
''' beside it. Each click toggles Checked after the Click event has been raised, so a Click
''' handler still reads the state from before the click.
''' </summary>
Public Class SkyDarkCheck
    Inherits SkyDarkButton

    Private _Checked As Boolean

    Public Property Checked As Boolean
        Get
            Return _Checked
        End Get
        Set(ByVal value As Boolean)
            _Checked = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        Checked = Not Checked
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        Dim box As New Rectangle(1, (Height - 12) \ 2, 12, 12)
        Using ground As New SolidBrush(StateColor), border As New Pen(ForeColor)
            e.Graphics.FillRectangle(ground, box)
            e.Graphics.DrawRectangle(border, box)
        End Using
        If Checked Then
            Using tick As New Pen(ForeColor, 2)
                e.Graphics.DrawLines(tick, {New Point(box.X + 2, box.Y + 6), New Point(box.X + 5, box.Y + 9), New Point(box.X + 10, box.Y + 2)})
            End Using
        End If
        Dim caption As New Rectangle(box.Right + 4, 0, Width - box.Right - 4, Height)
        TextRenderer.DrawText(e.Graphics, Text, Font, caption, ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
End Class
