Imports Xunit

Public Class BarTimerTests

    <Fact>
    Public Sub BarTimer_DelayThenPeriod_PausesResumesAndSoundsStartAndEnd()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            f.cbxSoundEntry_TrackBarStart.Checked = True
            ' Each sound is entered while only its target box is checked, so start.mp3 goes to the
            ' bar's start and end.mp3 to its end.
            run.Call("SoundEntry_sub", run.NewFile("start.mp3"))
            f.cbxSoundEntry_TrackBarStart.Checked = False
            f.cbxSoundEntry_TrackBarEnd.Checked = True
            run.Call("SoundEntry_sub", run.NewFile("end.mp3"))
            ' Clearing the URL means the later Played checks can pass only when the timer itself
            ' sets a sound.
            f.AxWindowsMediaPlayer1.URL = ""
            f.rbtnTrackBarSec.Checked = True
            ' The bar has a 1-second delay and a 2-second period. Its maximum of 600 matches the
            ' one for a 60-second period, so short periods share a 60-second floor at ten steps
            ' per second.
            f.nudStartDelay.Value = 1
            f.nudTrackBarVal.Value = 2

            f.btnStartTrackBar.PerformClick()
            run.Pump(300)
            Assert.Equal("ストップ", f.btnStartTrackBar.Text)
            Assert.True(f.nudTrackBarVal.ReadOnly)
            Assert.Equal(600, f.TrackBar1.Maximum)
            ' At 300 ms the bar is still in its delay, so the remaining time is about 1 - 0.3 =
            ' 0.7 s.
            Assert.InRange(Double.Parse(f.tbxTrackBar_nokori.Text), 0.1, 0.8)
            run.Pump(1000)
            Assert.EndsWith("start.mp3", run.Played)
            Assert.Equal("(秒)", f.lblTrackBarUNIT.Text)

            ' A click while running pauses the bar (yellow), and the remaining text must not move
            ' for a second. The next click resumes it (lime green).
            f.btnStartTrackBar.PerformClick()
            Assert.Equal(Color.Yellow, f.btnStartTrackBar.BackColor)
            Dim paused As String = f.tbxTrackBar_nokori.Text
            run.Pump(1000)
            Assert.Equal(paused, f.tbxTrackBar_nokori.Text)
            f.btnStartTrackBar.PerformClick()
            Assert.Equal(Color.LimeGreen, f.btnStartTrackBar.BackColor)
            run.Pump(300)
            Assert.NotEqual(paused, f.tbxTrackBar_nokori.Text)
            ' About 1.3 s ran before the pause and 0.3 s after it, so the 2.2 s more passes the
            ' 3-second total. The end sound plays, the remaining time reads 0 and the button shows
            ' Start again.
            run.Pump(2200)
            Assert.EndsWith("end.mp3", run.Played)
            Assert.Equal("0", f.tbxTrackBar_nokori.Text)
            Assert.Equal("スタート", f.btnStartTrackBar.Text)

            ' Reset unlocks the period entry and puts the bar maximum back to 60.
            f.btnResetTrackBar.PerformClick()
            Assert.False(f.nudTrackBarVal.ReadOnly)
            Assert.Equal(60, f.TrackBar1.Maximum)
        End Using
    End Sub

    <Fact>
    Public Sub BarTimerStart_NothingWithBothZero_MinuteScaleAbove60Seconds()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            ' With both the delay and the period at zero, a click starts nothing: the button keeps
            ' its Start label and the entry stays editable.
            f.nudStartDelay.Value = 0
            f.nudTrackBarVal.Value = 0
            f.btnStartTrackBar.PerformClick()
            Assert.Equal("スタート", f.btnStartTrackBar.Text)
            Assert.False(f.nudTrackBarVal.ReadOnly)

            f.rbtnTrackBarSec.Checked = True
            ' 61 seconds is past 60, so the maximum is 610 and the remaining time switches to
            ' minutes, shown unpadded as 1:0.
            f.nudTrackBarVal.Value = 61
            f.btnStartTrackBar.PerformClick()
            Assert.Equal(610, f.TrackBar1.Maximum)
            run.Pump(200)
            Assert.Equal("(分)", f.lblTrackBarUNIT.Text)
            Assert.Equal("1:0", f.tbxTrackBar_nokori.Text)

            f.btnResetTrackBar.PerformClick()
            f.rbtnTrackBarSec.Checked = True
            ' Exactly 60 seconds stays on the seconds scale, so the switch to minutes happens
            ' above 60, not at it.
            f.nudTrackBarVal.Value = 60
            f.btnStartTrackBar.PerformClick()
            run.Pump(200)
            Assert.Equal(600, f.TrackBar1.Maximum)
            Assert.Equal("(秒)", f.lblTrackBarUNIT.Text)
        End Using
    End Sub

End Class
