''' <summary>
''' A flat button in its parent's colours that draws its Text centred and shows when the
''' mouse is over it or pressing it.
''' </summary>
Public Class SkyDarkButton
    Inherits Control

    Public Enum MouseState
        None
        Over
        Down
    End Enum

    Private _State As MouseState

    Public Sub New()
        DoubleBuffered = True
    End Sub

    Public Property State As MouseState
        Get
            Return _State
        End Get
        Set(ByVal value As MouseState)
            _State = value
            Invalidate()
        End Set
    End Property

    ''' <summary>The ground for the current mouse state: lighter when over, darker when pressed.</summary>
    Protected ReadOnly Property StateColor As Color
        Get
            Select Case State
                Case MouseState.Over
                    Return ControlPaint.Light(BackColor)
                Case MouseState.Down
                    Return ControlPaint.Dark(BackColor)
                Case Else
                    Return BackColor
            End Select
        End Get
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.Clear(StateColor)
        Using border As New Pen(ForeColor)
            e.Graphics.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        MyBase.OnMouseEnter(e)
        State = MouseState.Over
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MyBase.OnMouseLeave(e)
        State = MouseState.None
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        State = MouseState.Down
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        State = MouseState.Over
    End Sub
End Class
