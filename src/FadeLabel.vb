' A result label that fades its text in. DoFade(interval) sets the text colour to the parent
' panel's background colour, then a Windows Forms timer ticking every interval milliseconds moves
' it in FadeSteps equal steps to the label's own ForeColor, where the fade stops.
Public Class FadeLabel
    Inherits Label

    Private Const FadeSteps As Integer = 10

    Private WithEvents fadeTimer As New System.Windows.Forms.Timer
    Private startColor As Color
    Private endColor As Color
    Private stepCount As Integer

    ''' <summary>
    ''' Starts the fade with one step every interval milliseconds; a call during a running fade
    ''' starts again from the background but still ends on the label's own ForeColor.
    ''' </summary>
    Public Sub DoFade(ByVal interval As Integer)
        If Not fadeTimer.Enabled Then endColor = ForeColor
        startColor = Parent.BackColor
        stepCount = 0
        ForeColor = startColor
        fadeTimer.Interval = interval
        fadeTimer.Start()
    End Sub

    Private Sub fadeTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles fadeTimer.Tick
        stepCount += 1
        If stepCount >= FadeSteps Then
            fadeTimer.Stop()
            ForeColor = endColor
        Else
            ForeColor = Color.FromArgb(Blend(startColor.R, endColor.R), _
                                       Blend(startColor.G, endColor.G), _
                                       Blend(startColor.B, endColor.B))
        End If
    End Sub

    Private Function Blend(ByVal fromValue As Integer, ByVal toValue As Integer) As Integer
        Return fromValue + (toValue - fromValue) * stepCount \ FadeSteps
    End Function

End Class
