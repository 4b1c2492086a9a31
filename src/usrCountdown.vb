''' <summary>
''' Counts down a number of seconds displayed as minutes and seconds, so 125 shows as 2:05. Setting
''' seconds loads the count, and each timer tick removes one second. The tick that finds the count
''' already at zero stops the timer, disables the skip button and raises TimeExpired. Pressing skip
''' raises the same event at once.
''' </summary>
Public Class usrCountdown
    Dim secondsQuantity As Integer = 0
    Public Event TimeExpired()

    Public WriteOnly Property seconds As Integer
        Set(ByVal value As Integer)
            secondsQuantity = value
            Dim minutes As Integer = secondsQuantity \ 60
            Dim remainingSeconds As Integer = secondsQuantity Mod 60
            Me.txtCountdown.Text = String.Format("{0}:{1:00}", minutes, remainingSeconds)
        End Set
    End Property


    Private Sub tmrCountdown_Tick(sender As Object, e As EventArgs) Handles tmrCountdown.Tick
        ' Expiry waits for a tick that finds the count already at zero, so 0:00 stays on screen
        ' for one full tick first.
        If secondsQuantity > 0 Then
            secondsQuantity -= 1
        Else
            Me.tmrCountdown.Enabled = False
            Me.btnSkip.Enabled = False
            RaiseEvent TimeExpired()
        End If
        Dim minutes As Integer = secondsQuantity \ 60
        Dim remainingSeconds As Integer = secondsQuantity Mod 60
        Me.txtCountdown.Text = String.Format("{0}:{1:00}", minutes, remainingSeconds)
    End Sub

    Private Sub btnSkip_Click(sender As Object, e As EventArgs) Handles btnSkip.Click
        Me.tmrCountdown.Enabled = False
        Me.btnSkip.Enabled = False
        RaiseEvent TimeExpired()
    End Sub

End Class
