Imports Xunit

Public Class CountDownTests

    <Fact>
    Public Sub CountDown_StartsPausesResumesRepeatsAndSoundsEachExpiry()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            f.rbtnCountDownrbtnSec.Checked = True
            f.nudCountDown1.Value = 1
            ' This is a 1-second countdown run twice. While running, its button shows the runs
            ' done, such as 1[回], and each expiry plays the entered sound.
            f.NumericUpDown1_Repeat.Value = 2
            f.cbxSoundEntry_CountDownTimer1.Checked = True
            run.Call("SoundEntry_sub", run.NewFile("count.mp3"))
            ' With the URL cleared, Played stays empty until a countdown expiry sets the sound.
            f.AxWindowsMediaPlayer1.URL = ""
            Assert.Equal("1秒", f.btnCountDown1.Text)

            f.btnCountDown1.PerformClick()
            run.Pump(100)
            Assert.Equal(Color.LimeGreen, f.btnCountDown1.BackColor)
            Assert.Equal("1秒" & vbCrLf & "1[回]", f.btnCountDown1.Text)
            ' A click on a running countdown pauses it (yellow). Over two seconds it neither
            ' expires nor plays anything.
            f.btnCountDown1.PerformClick()
            Assert.Equal(Color.Yellow, f.btnCountDown1.BackColor)
            run.Pump(2000)
            Assert.Equal(Color.Yellow, f.btnCountDown1.BackColor)
            Assert.Equal("", run.Played)
            f.btnCountDown1.PerformClick()
            Assert.Equal(Color.LimeGreen, f.btnCountDown1.BackColor)
            ' After resuming, the first run expires within 1.6 s. The button stays lime green and
            ' its [回] count is gone while the second run counts.
            run.Pump(1600)
            Assert.EndsWith("count.mp3", run.Played)
            Assert.Equal(Color.LimeGreen, f.btnCountDown1.BackColor)
            Assert.DoesNotContain("[回]", f.btnCountDown1.Text)
            ' Clearing the URL again means the next check passes only if the second expiry plays
            ' the sound anew.
            f.AxWindowsMediaPlayer1.URL = ""
            run.Pump(1600)
            Assert.EndsWith("count.mp3", run.Played)
            ' After the last run the button returns to the system control colour.
            Assert.Equal(SystemColors.Control, f.btnCountDown1.BackColor)

            f.btnCountDown2.PerformClick()
            ' Reset puts a started countdown back to the default colour and its label back to its
            ' set value, here 3秒.
            f.btnCountDownReset.PerformClick()
            Assert.Equal(SystemColors.Control, f.btnCountDown2.BackColor)
            Assert.Equal("3秒", f.btnCountDown2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SetCountDownVal_NamesTheUnit_AndCountsLongPeriodsInFull()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            ' The unit buttons relabel every countdown: 60 reads 60分 in minutes and 60秒 once
            ' seconds are chosen.
            Assert.Equal("60分", f.btnCountDown6.Text)
            f.btnCountDown6.PerformClick()
            f.nudCountDown5.Value = 600
            f.btnCountDown5.PerformClick()
            ' While running, minute countdowns show minutes and seconds, and 600 minutes stays
            ' 600分0秒 instead of becoming hours.
            run.Pump(300)
            Assert.Equal("60分0秒", f.btnCountDown6.Text)
            Assert.Equal("600分0秒", f.btnCountDown5.Text)
            f.rbtnCountDownrbtnSec.Checked = True
            Assert.Equal("60秒", f.btnCountDown6.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CountDownStart_PauseAndResume_KeepTheTimeAlreadyCounted()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            f.rbtnCountDownrbtnSec.Checked = True
            f.nudCountDown1.Value = 10
            f.btnCountDown1.PerformClick()
            ' The countdown runs about 2.2 s, pauses for 2 s, then resumes. A 10-second countdown
            ' should then show 8 or 7 seconds, because paused time is not counted.
            run.Pump(2200)
            f.btnCountDown1.PerformClick()
            run.Pump(2000)
            f.btnCountDown1.PerformClick()
            run.Pump(200)
            Assert.Contains(f.btnCountDown1.Text, {"8秒", "7秒"})
        End Using
    End Sub

    <Fact>
    Public Sub RepeatingCountDowns_EachKeepTheirOwnPeriod()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            f.rbtnCountDownrbtnSec.Checked = True
            f.nudCountDown1.Value = 4
            f.nudCountDown2.Value = 1
            f.NumericUpDown2_Repeat.Value = 2
            f.btnCountDown1.PerformClick()
            f.btnCountDown2.PerformClick()
            ' After 2.6 s the 4-second countdown shows 2 or 1 second left while the repeating
            ' 1-second one still runs, so neither takes the other's period.
            run.Pump(2600)
            Assert.Equal(Color.LimeGreen, f.btnCountDown1.BackColor)
            Assert.Contains(f.btnCountDown1.Text, {"1秒", "2秒"})
            Assert.Equal(Color.LimeGreen, f.btnCountDown2.BackColor)
        End Using
    End Sub

End Class
