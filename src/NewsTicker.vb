''' <summary>
''' A strip that scrolls its Text from right to left across itself (the message preview).
''' </summary>
Public Class NewsTicker
    Inherits Control

    ''' <summary>
    ''' Ticks every 30 ms, and each tick moves the text 2 pixels left, so the text scrolls at
    ''' roughly 67 pixels a second.
    ''' </summary>
    Private WithEvents tmr As New Timer With {.Interval = 30}
    Private pos As Single

    Public Sub New()
        Me.DoubleBuffered = True
        tmr.Start()
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        ' New text starts at the right edge, so it scrolls in from outside instead of jumping in
        ' mid-strip.
        pos = Me.Width
        MyBase.OnTextChanged(e)
    End Sub

    Private Sub tmr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmr.Tick
        Dim w As Single = TextRenderer.MeasureText(Me.Text, Me.Font).Width
        pos -= 2
        ' Once the text's right end has passed the left edge (pos below minus its width), it wraps
        ' back to the right edge.
        If pos < -w Then pos = Me.Width
        Me.Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.DrawString(Me.Text, Me.Font, New SolidBrush(Me.ForeColor), pos, 0)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then tmr.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
