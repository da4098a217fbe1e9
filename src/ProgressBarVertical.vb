' Draws a vertical bar that fills the control from the bottom, with height in proportion to the
' value's place between minimum and maximum. SetValue stores a changed value and invalidates
' Panel1, whose Paint handler redraws the bar, while the Resize handler keeps Panel1 covering the
' whole control. SetLimitBar only stores the limits, so the bar shows them at the next repaint.
Partial Public Class ProgressBarVertical

    Protected value As Integer
    Protected minimum As Integer = 0
    Protected maximum As Integer = 100

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public Sub SetValue(ByVal v As Integer)
        Dim i As Integer
        Dim j As Integer

        If value <> v Then
            If v > value Then
                i = v - 1
                j = value + 1
            Else
                i = value - 1
                j = v + 1
            End If

            value = v
            Panel1.Invalidate()
        End If


    End Sub

    Public Sub SetLimitBar(ByVal Min As Integer, ByVal Max As Integer)
        minimum = Min
        maximum = Max
        ' A reversed or equal range collapses to zero width, which Paint draws as a full bar.
        If minimum >= maximum Then
            maximum = minimum
        End If
    End Sub

    Public Function getMinimum() As Integer
        Return minimum
    End Function
    Public Function getMaximum() As Integer
        Return maximum
    End Function

    Private Sub ParamBallast_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Panel1 must match the control so the bar's height follows the control's height.
        Panel1.Size = Size
        Panel1.Location = New System.Drawing.Point(0, 0)
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        Dim barBrush As Brush = System.Drawing.SystemBrushes.HotTrack
        Dim barWidth As Integer = Panel1.Width
        Dim barHeight As Integer = Panel1.Height
        Dim valeurTotal As Integer
        Dim BarYpos As Integer
        Dim valeurRelative As Integer
        Dim barRect As Rectangle
        If (maximum - minimum) > 0 Then
            valeurTotal = maximum - minimum
            ' Adding valeurTotal - 1 rounds the division up: range 0–100, height 50, value 1 gives
            ' (50 + 99) \ 100 = 1 pixel.
            valeurRelative = (value - minimum) * barHeight + valeurTotal - 1
            valeurRelative = valeurRelative \ valeurTotal
        Else
            valeurRelative = barHeight
        End If
        ' Screen Y grows downward, so the top edge is the height minus the bar length, anchoring
        ' the bar at the bottom.
        BarYpos = barHeight - valeurRelative
        barRect = New Rectangle(0, BarYpos, barWidth, valeurRelative)
        e.Graphics.FillRectangle(barBrush, barRect)
    End Sub
End Class
