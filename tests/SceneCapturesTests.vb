' Scene Capture Settings as a user reaches it: the main window's button opens it.
Public Class SceneCapturesTests
    ' A fresh main window, set up, shown, then its button clicked; the dialog is the default
    ' instance that the button opened.
    Private Function OpenDialog(Optional setUp As Action(Of RandomShaders.RandomShaders) = Nothing) As RandomShaders.SceneCaptures
        ' The forms collection holds the program's default form instances; assigning Nothing to
        ' one disposes it, and the next read creates a new one, so each call starts from fresh
        ' windows.
        Dim forms = RandomShaders.My.MyProject.Forms
        ' The dialog is cleared too, so the click below opens a new dialog instead of one left
        ' from an earlier call.
        forms.SceneCaptures = Nothing
        forms.RandomShaders = Nothing
        ' The set-up runs on the new main window before it is shown and before the dialog opens,
        ' so the dialog reads the changed values when it fills its fields.
        If setUp IsNot Nothing Then setUp(forms.RandomShaders)
        forms.RandomShaders.Show()
        forms.RandomShaders.btn_SceneCaptures.PerformClick()
        ' The default instance read here is the one that the click's Show call created.
        Return forms.SceneCaptures
    End Function

    <Fact>
    Public Sub MainWindowButtonOpensSceneCaptureSettings()
        Dim dialog = OpenDialog()
        Assert.True(dialog.Visible)
        ' A fresh main window's capture timer interval is 100 ms, and the field shows it
        ' unchanged.
        Assert.Equal("100", dialog.tb_ms.Text)
    End Sub

    <Fact>
    Public Sub OpeningTurnsClipPushingOffAndFillsFieldsFromMainWindow()
        Dim dialog = OpenDialog(Sub(m)
                                    m.ClipChange = True
                                    m.tmr_SceneCaptureStartWait.Interval = 2500
                                    m.CapturesMax = 7
                                    m.tmr_SceenCaptureDelay.Interval = 250
                                    m.tmr_ClipChange.Interval = 20000
                                End Sub)
        Dim main = RandomShaders.My.MyProject.Forms.RandomShaders
        Assert.False(main.ClipChange)
        Assert.Equal("Push Clips False", main.lbl_PushClipChanges.Text)
        Assert.Equal(Color.Maroon, main.lbl_PushClipChanges.ForeColor)
        ' 210 is the dialog's height while the clip settings are hidden.
        Assert.Equal(210, dialog.Height)
        ' Milliseconds show as seconds or rates: 2500 ms gives "2.5" seconds, 250 ms gives 1000 /
        ' 250 = "4" captures a second, and the 20000 ms clip timer gives "20" seconds.
        Assert.Equal({"2.5", "7", "4", "250", "20", "20000"},
                     {dialog.tb_CID.Text, dialog.tb_CMAX.Text, dialog.tb_CPS.Text, dialog.tb_ms.Text, dialog.tb_ClipChageInterval.Text, dialog.tb_ccms.Text})
        Assert.True(dialog.ToolTipSC.Active)

        ' Its tooltips follow the main window's.
        Assert.False(OpenDialog(Sub(m) m.ToolTip1.Active = False).ToolTipSC.Active)

        ' A rate under one capture a second keeps its decimals.
        Assert.Equal(".3333", OpenDialog(Sub(m) m.tmr_SceenCaptureDelay.Interval = 3000).tb_CPS.Text)
    End Sub

    <Fact>
    Public Sub TypingCapturesPerSecondShowsMilliseconds()
        Dim dialog = OpenDialog()
        ' Four captures a second is one every 1000 / 4 = 250 ms.
        dialog.tb_CPS.Text = "4"
        Assert.Equal("250", dialog.tb_ms.Text)
    End Sub

    <Fact>
    Public Sub PushClipChangesShowsAndHidesClipSettings()
        Dim dialog = OpenDialog()
        Dim main = RandomShaders.My.MyProject.Forms.RandomShaders
        ' Checking the box grows the dialog from 210 to 298, which makes room for the clip group.
        dialog.cb_ClipChange.Checked = True
        Assert.True(main.ClipChange)
        Assert.Equal(298, dialog.Height)
        Assert.True(dialog.gb_ClipParameters.Visible)
        Assert.True(main.lbl_PushClipChanges.Visible)
        Assert.Equal("Push Clips True", main.lbl_PushClipChanges.Text)
        Assert.Equal(Color.Green, main.lbl_PushClipChanges.ForeColor)

        dialog.cb_ClipChange.Checked = False
        Assert.False(main.ClipChange)
        Assert.Equal(210, dialog.Height)
        Assert.False(dialog.gb_ClipParameters.Visible)
        Assert.Equal("Push Clips False", main.lbl_PushClipChanges.Text)
        Assert.Equal(Color.Maroon, main.lbl_PushClipChanges.ForeColor)
    End Sub

    <Fact>
    Public Sub TypingClipChangeIntervalShowsMilliseconds()
        Dim dialog = OpenDialog()
        ' 25 seconds times 1000 gives 25000 ms.
        dialog.tb_ClipChageInterval.Text = "25"
        Assert.Equal("25000", dialog.tb_ccms.Text)
    End Sub

    <Fact>
    Public Sub UseAppliesFieldsToMainWindowAndCloses()
        Dim dialog = OpenDialog()
        Dim main = RandomShaders.My.MyProject.Forms.RandomShaders
        ' Three seconds becomes 3000 ms, four a second becomes 250 ms, and 20 seconds becomes
        ' 20000 ms; the delay, count and interval go to the public fields, and the delay, interval
        ' and clip interval go to the timers.
        dialog.tb_CID.Text = "3"
        dialog.tb_CMAX.Text = "12"
        dialog.tb_CPS.Text = "4"
        dialog.tb_ClipChageInterval.Text = "20"
        dialog.btn_Use.PerformClick()
        Assert.Equal({3000, 12, 250}, {main.CaptureInitialDelay, main.CapturesMax, main.CaptureInterval})
        Assert.Equal({3000, 250, 20000}, {main.tmr_SceneCaptureStartWait.Interval, main.tmr_SceenCaptureDelay.Interval, main.tmr_ClipChange.Interval})
        ' Use ends by closing the dialog, which disposes a form opened with Show.
        Assert.True(dialog.IsDisposed)
    End Sub

    <Fact>
    Public Sub UseWithAnEmptyCountOrAZeroDelaySetsNothingAndStaysOpen()
        ' The empty count throws; the zero delay is no timer interval.
        For Each fields In {({"3", ""}), ({"0", "12"})}
            ' Each pass opens fresh windows, so the second case never sees the first case's
            ' dialog.
            Dim dialog = OpenDialog()
            Dim main = RandomShaders.My.MyProject.Forms.RandomShaders
            dialog.tb_CID.Text = fields(0)
            dialog.tb_CMAX.Text = fields(1)
            dialog.tb_CPS.Text = "4"
            dialog.btn_Use.PerformClick()
            ' These are a fresh main window's defaults, so a failed Use leaves every field and
            ' timer unchanged, the clip timer's 10000 ms included.
            Assert.Equal({2000, 10, 100}, {main.CaptureInitialDelay, main.CapturesMax, main.CaptureInterval})
            Assert.Equal({2000, 100, 10000}, {main.tmr_SceneCaptureStartWait.Interval, main.tmr_SceenCaptureDelay.Interval, main.tmr_ClipChange.Interval})
            Assert.False(dialog.IsDisposed)
        Next
    End Sub
End Class
