''' <summary>
''' A dialog that edits the scene-capture and clip-change timing held on the RandomShaders form.
''' Load reads the current timer intervals into text boxes as seconds, captures per second and
''' milliseconds. The TextChanged handlers keep the millisecond boxes in step as the user types. The
''' checkbox turns clip pushing on or off at once and resizes the dialog to show or hide the clip
''' group. Use turns the text back into milliseconds and writes it to RandomShaders' fields and
''' timers, but only when every interval is at least 1 ms.
''' </summary>
Public Class SceneCaptures
    Private Sub btn_Use_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Use.Click
        ' Every value is worked out before any is set: a failed step sets nothing and the form
        ' stays open.
        Try
            ' Seconds become ms through Val, so "1.5" gives 1500, and text with no leading number
            ' gives 0, which the check below rejects.
            Dim InitialDelay As Integer = Val(tb_CID.Text) * 1000
            Dim Captures As Integer = CInt(tb_CMAX.Text)
            ' Rate to period: 4 captures per second gives 250 ms; a rate of 0 throws.
            Dim Interval As Integer = 1 / Val(tb_CPS.Text) * 1000
            Dim ClipInterval As Integer = Val(tb_ClipChageInterval.Text) * 1000
            ' A timer takes no interval under 1 ms.
            If InitialDelay < 1 Or Interval < 1 Or ClipInterval < 1 Then Exit Sub
            RandomShaders.CaptureInitialDelay = InitialDelay
            RandomShaders.CapturesMax = Captures
            RandomShaders.CaptureInterval = Interval
            ' The timers are given the values just stored, so the fields and the timer intervals
            ' agree.
            RandomShaders.tmr_SceneCaptureStartWait.Interval = RandomShaders.CaptureInitialDelay
            RandomShaders.tmr_SceenCaptureDelay.Interval = RandomShaders.CaptureInterval
            RandomShaders.tmr_ClipChange.Interval = ClipInterval
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SceneCaptures_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' 210 is the collapsed height with the clip group hidden; the checkbox handler grows
            ' it to 298.
            Me.Height = 210

            ' Centres the dialog over RandomShaders.
            Me.Top = CInt(RandomShaders.Top + RandomShaders.Height / 2 - (Me.Height / 2))
            Me.Left = CInt(RandomShaders.Left + RandomShaders.Width / 2 - (Me.Width / 2))

            ' Opening the dialog turns clip pushing off and shows the label in maroon until the
            ' box is checked again.
            RandomShaders.ClipChange = False
            RandomShaders.lbl_PushClipChanges.ForeColor = Color.Maroon

            tb_CID.Text = (RandomShaders.tmr_SceneCaptureStartWait.Interval / 1000).ToString("#.####")
            tb_CMAX.Text = (RandomShaders.CapturesMax).ToString("#####")
            ' Kept to four decimals: a 3000 ms interval shows .3333, and Use sets 3000 ms again.
            tb_CPS.Text = (1 / RandomShaders.tmr_SceenCaptureDelay.Interval * 1000).ToString("#.####")
            tb_ms.Text = (RandomShaders.tmr_SceenCaptureDelay.Interval).ToString("########")
            ' Shows whole seconds only, so tb_ccms, which is worked out from this text rather than
            ' from the timer, shows a multiple of 1000.
            tb_ClipChageInterval.Text = (RandomShaders.tmr_ClipChange.Interval / 1000).ToString("########")
            tb_ccms.Text = ((Val(tb_ClipChageInterval.Text) * 1000).ToString("########"))
            cb_ClipChange.Text = "Push Clip Chages " & RandomShaders.ClipChange
            RandomShaders.lbl_PushClipChanges.Text = "Push Clips " & RandomShaders.ClipChange

            ' The dialog's tooltips follow the main form's ToolTip1 setting.
            If RandomShaders.ToolTip1.Active = False Then
                ToolTipSC.Active = False
            Else
                ToolTipSC.Active = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tb_CPS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_CPS.TextChanged
        Try
            ' Live preview of the period Use will set: 4 per second shows 250.
            tb_ms.Text = (1 / Val(tb_CPS.Text) * 1000).ToString("########")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cb_ClipChange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_ClipChange.CheckedChanged
        ' Checking the box turns clip pushing on at once, before Use is pressed; unchecking it
        ' leaves the label visible but maroon.
        If cb_ClipChange.Checked Then
            RandomShaders.ClipChange = True
            Me.Height = 298
            gb_ClipParameters.Visible = True
            RandomShaders.lbl_PushClipChanges.Visible = True
            RandomShaders.lbl_PushClipChanges.ForeColor = Color.Green

            ' Refills the clip boxes from the timer, so any unsaved edits are lost.
            tb_ClipChageInterval.Text = (RandomShaders.tmr_ClipChange.Interval / 1000).ToString("########")
            tb_ccms.Text = ((Val(tb_ClipChageInterval.Text) * 1000).ToString("########"))
        Else
            RandomShaders.ClipChange = False
            Me.Height = 210
            gb_ClipParameters.Visible = False
            RandomShaders.lbl_PushClipChanges.Visible = True
            RandomShaders.lbl_PushClipChanges.ForeColor = Color.Maroon
        End If
        ' The captions end in the Boolean's text, True or False.
        cb_ClipChange.Text = "Push Clip Chages " & RandomShaders.ClipChange
        RandomShaders.lbl_PushClipChanges.Text = "Push Clips " & RandomShaders.ClipChange

    End Sub

    Private Sub tb_ClipChageInterval_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_ClipChageInterval.TextChanged
        Try
            ' Mirrors the seconds box in milliseconds as the user types.
            tb_ccms.Text = ((Val(tb_ClipChageInterval.Text) * 1000).ToString("########"))
        Catch ex As Exception

        End Try

    End Sub
End Class
