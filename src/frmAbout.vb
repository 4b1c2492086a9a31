' An about dialog that, when shown with a positive seconds count, counts it down on each timer
' tick, then closes itself with an OK result.
Option Strict On
Option Explicit On
Public NotInheritable Class frmAbout
    Public seconds As Integer = 0
    Private Sub frmAbout_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            If seconds > 0 Then
                tmrAbout.Start()
            End If
        End If
    End Sub
    Private Sub tmrAbout_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAbout.Tick
        ' With seconds at 3, the fourth tick closes the form.
        If seconds > 0 Then
            seconds -= 1
        Else
            tmrAbout.Stop()
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub
End Class
