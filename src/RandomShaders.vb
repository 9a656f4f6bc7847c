Public Class RandomShaders
    ' The delay and interval in milliseconds, as the timers hold them, and a count; SceneCaptures sets them.
    Public CaptureInitialDelay As Integer = 2000
    Public CapturesMax As Integer = 10
    Public CaptureInterval As Integer = 100
    Public ClipChange As Boolean = False

    Private Sub btn_SceneCaptures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SceneCaptures.Click
        SceneCaptures.Show()
    End Sub
End Class
