Imports Xunit

Public Class FunctionTests

    <Fact>
    Public Sub UpDown_CycleFunctions_AndSettingTogglesTheirSettingsPanels()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            ' Each function panel must sit right below the date-time panel while it is shown.
            Dim below As New Point(0, f.pnlDateTime.Height)
            Dim panels As Panel() = {f.pnlDateTime, f.pnlTimerHHMM, f.pnlTimerCountDown, f.pnlTimerMM, f.pnlTraclBar, f.pnlMeasure, f.pnlscheduleTimer}
            ' Function 5 has no settings panel, and functions 1, 3 and 4 share the sound settings
            ' panel.
            Dim settings As Panel() = {f.pnlDateTime_Setting, f.pnlSoundSetting, f.pnlCountDownTimer_Set, f.pnlSoundSetting, f.pnlSoundSetting, Nothing, f.pnlScheduleSetting}
            ' Starting from function 0, seven Down clicks visit 1 to 6 and then wrap back to 0.
            For Each no As Integer In {1, 2, 3, 4, 5, 6, 0}
                run.Handle("btnDown_Click")
                Assert.Equal(CShort(no), run.Field("funcNo"))
                ' The window's height is the date-time panel plus 45 plus the shown panel.
                ' Function 5 also adds its start panel.
                Dim height As Integer = f.pnlDateTime.Height + 45
                If no > 0 Then
                    Assert.Equal(below, panels(no).Location)
                    height += panels(no).Height
                End If
                If no = 5 Then height += f.pnlMesureStart.Height
                Assert.Equal(height, f.Height)

                f.btnSetting.PerformClick()
                Assert.Equal("実行画面", f.btnSetting.Text)
                If settings(no) IsNot Nothing Then Assert.Equal(below, settings(no).Location)
                If no > 0 Then Assert.NotEqual(below, panels(no).Location)
                f.btnSetting.PerformClick()
                Assert.Equal("設定画面", f.btnSetting.Text)
                If no > 0 Then Assert.Equal(below, panels(no).Location)
            Next
            ' Up from function 0 wraps around to function 6.
            run.Handle("btnUP_Click")
            Assert.Equal(6S, run.Field("funcNo"))
        End Using
    End Sub

End Class
