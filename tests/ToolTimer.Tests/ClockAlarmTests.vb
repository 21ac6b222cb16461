Imports System.IO
Imports Xunit

''' <summary>
''' One run of the program through second 0 of the next minute, with daily and hourly alarms set
''' for that minute and others that must stay quiet; it records the sounds asked for and the
''' window's colours.
''' </summary>
Public Class NextMinuteRun

    ''' <summary>
    ''' Each line the stub player wrote to standard output during the run, one play line per sound
    ''' asked for.
    ''' </summary>
    Public ReadOnly Played As New List(Of String)
    Public ReadOnly Colours As New List(Of Color)

    Public Sub New()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            ' The alarms aim at the next minute. The first daily alarm is set an hour later, so it
            ' must stay quiet.
            Dim at As DateTime = Now.AddMinutes(1)
            Dim later As DateTime = at.AddHours(1)
            f.cbxTimerHHMM1.Checked = True
            f.nudTimerHHMM1_Hour.Value = later.Hour
            f.nudTimerHHMM1_Min.Value = later.Minute
            f.cbxTimerHHMM2.Checked = True
            f.nudTimerHHMM2_Hour.Value = at.Hour
            f.nudTimerHHMM2_Min.Value = at.Minute
            ' Both hourly alarms get the same minute, but only the third is checked, so the fourth
            ' must not sound.
            f.cbxTimerMM3.Checked = True
            f.nudTimerMM3.Value = at.Minute
            f.nudTimerMM4.Value = at.Minute
            ' Each alarm gets its own sound, named after its checkbox, because only that target is
            ' checked while the sound is entered.
            For Each target As CheckBox In {f.cbxSoundEntry_TimerHHMM1, f.cbxSoundEntry_TimerHHMM2, f.cbxSoundEntry_TimerMM3, f.cbxSoundEntry_TimerMM4}
                target.Checked = True
                run.Call("SoundEntry_sub", target.Name & ".mp3")
                target.Checked = False
            Next
            AddHandler f.BackColorChanged, Sub() Colours.Add(f.BackColor)
            Dim out As New StringWriter()
            Dim console As TextWriter = System.Console.Out
            ' Standard output is redirected so the stub player's play lines are captured. The
            ' Finally restores it even if pumping throws.
            System.Console.SetOut(out)
            Try
                ' Pumps to second 0 of the target minute plus 1.5 s. At 10:15:40.2 the target is
                ' 10:16:00, 19.8 s away, so the run lasts 21.3 s.
                run.Pump(CInt((at.Date.AddHours(at.Hour).AddMinutes(at.Minute) - Now).TotalMilliseconds) + 1500)
            Finally
                System.Console.SetOut(console)
            End Try
            Played.AddRange(out.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries))
        End Using
    End Sub

End Class

''' <summary>
''' The xUnit class fixture shares one NextMinuteRun across these tests, so its wait of up to a
''' minute happens only once.
''' </summary>
Public Class ClockAlarmTests
    Implements IClassFixture(Of NextMinuteRun)

    Private ReadOnly minute As NextMinuteRun

    Public Sub New(minute As NextMinuteRun)
        Me.minute = minute
    End Sub

    <Fact>
    Public Sub DailyAlarm_FiresAtItsHourAndMinute_WithItsSoundAndColour()
        Assert.Contains("AxWindowsMediaPlayer: play cbxSoundEntry_TimerHHMM2.mp3", minute.Played)
        Assert.DoesNotContain("AxWindowsMediaPlayer: play cbxSoundEntry_TimerHHMM1.mp3", minute.Played)
        Assert.Contains(Color.FromArgb(255, 0, 0), minute.Colours)
    End Sub

    <Fact>
    Public Sub HourlyAlarm_FiresAtItsMinute_WhenChecked()
        Assert.Contains("AxWindowsMediaPlayer: play cbxSoundEntry_TimerMM3.mp3", minute.Played)
        Assert.DoesNotContain("AxWindowsMediaPlayer: play cbxSoundEntry_TimerMM4.mp3", minute.Played)
    End Sub

End Class
