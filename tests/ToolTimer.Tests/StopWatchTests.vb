Imports System.IO
Imports System.Text
Imports Xunit

Public Class StopWatchTests

    Private Shared Function LogLines(f As Form1) As String()
        ' Splits on CRLF only, dropping empty pieces.
        Return f.tbxStopWatchLog.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub StopWatch_LogsLabels_WritesTheLogFile_AndClearsIt()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            f.tbxStopWatchLog1.Text = "ラップ1"
            f.tbxStopWatchLog4.Text = "ラップ4"
            ' Start writes a first log line ending in a zero elapsed time and turns the button
            ' text to PAUSE.
            f.btnStopWatchStart.PerformClick()
            Assert.Equal("PAUSE", f.btnStopWatchStart.Text)
            Assert.EndsWith(vbTab & "00:00:00.000", LogLines(f)(0))
            run.Pump(300)
            ' After about 300 ms the display shows h:mm:ss.fff with fractions from .200 to .999.
            Assert.Matches("^0:00:00\.[2-9]\d\d$", f.lblTimeMeasure.Text)
            f.btnStopWatchLog1.PerformClick()
            f.btnStopWatchLog4.PerformClick()
            ' Each log button adds the elapsed time and its label. Reset adds a Stop line and
            ' restores the Start text, giving four lines in all.
            f.btnStopWatchReset.PerformClick()
            Assert.Equal("Start", f.btnStopWatchStart.Text)
            Dim lines As String() = LogLines(f)
            Assert.Equal(4, lines.Length)
            Assert.Matches(vbTab & "0:00:00\.\d{3}" & vbTab & "ラップ1$", lines(1))
            Assert.EndsWith(vbTab & "ラップ4", lines(2))
            Assert.EndsWith(vbTab & "Stop", lines(3))

            ' The log file lands in the Log folder as the box text plus a newline, encoded as
            ' Shift_JIS.
            f.btnWriteLogFile.PerformClick()
            Dim file As String = Directory.GetFiles(Path.Combine(run.Folder, "Log")).Single()
            Assert.Equal(f.tbxStopWatchLog.Text & Environment.NewLine, IO.File.ReadAllText(file, Encoding.GetEncoding("Shift_JIS")))
            f.tbxMeasure_DelLog.PerformClick()
            Assert.Equal("", f.tbxStopWatchLog.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StopWatch_StartsAfterADelay_OrAtAClockTime()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            f.rbtnStartType_Delay.Checked = True
            ' In delay mode the display counts down whole seconds ("2") and nothing is logged
            ' until the delay ends. Then one start line appears and timing begins from zero.
            f.nudStartTypeDelay.Value = 2
            f.btnStopWatchStart.PerformClick()
            run.Pump(300)
            Assert.Equal("", f.tbxStopWatchLog.Text)
            Assert.Equal("2", f.lblTimeMeasure.Text)
            run.Pump(2000)
            Assert.Single(LogLines(f))
            Assert.Matches("^0:00:00\.\d{3}$", f.lblTimeMeasure.Text)
            f.btnStopWatchReset.PerformClick()

            f.tbxMeasure_DelLog.PerformClick()
            ' In auto mode the start time is set 2 s ahead of the clock. Nothing is logged until
            ' then, and the one log line begins with that clock time formatted as tthh時mm分ss秒.
            Dim at As DateTime = Now.AddSeconds(2)
            f.rbtnStartType_Auto.Checked = True
            f.nudStartTypeHH.Value = at.Hour
            f.nudStartTypeMM.Value = at.Minute
            f.nudStartTypeSS.Value = at.Second
            f.btnStopWatchStart.PerformClick()
            run.Pump(100)
            Assert.Equal("", f.tbxStopWatchLog.Text)
            run.Pump(2500)
            Assert.StartsWith(at.ToString("tthh時mm分ss秒"), LogLines(f).Single())
        End Using
    End Sub

    <Fact>
    Public Sub StopWatchPause_LeavesPausedTimeOut_LogsElapsed_ReStartNone_StopWhileIdleNothing()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            ' Reset while idle logs nothing.
            f.btnStopWatchReset.PerformClick()
            Assert.Equal("", f.tbxStopWatchLog.Text)
            f.btnStopWatchStart.PerformClick()
            run.Pump(100)
            ' Pausing changes the button to the uppercase text START.
            f.btnStopWatchStart.PerformClick()
            Assert.Equal("START", f.btnStopWatchStart.Text)
            run.Pump(1000)
            ' Timing resumes after a 1 s pause. 100 ms later the display is under 0.5 s, so the
            ' paused second is left out.
            f.btnStopWatchStart.PerformClick()
            run.Pump(100)
            Assert.Matches("^0:00:00\.[0-4]\d\d$", f.lblTimeMeasure.Text)
            Dim lines As String() = LogLines(f)
            ' The pause line logs the elapsed time. The resume line ends in 秒 followed by three
            ' tabs and ReStart, so its elapsed-time columns stay empty.
            Assert.Matches(vbTab & "0:00:00\.\d{3}" & vbTab & "Pause$", lines(1))
            Assert.Matches("秒" & vbTab & vbTab & vbTab & "ReStart$", lines(2))
        End Using
    End Sub

End Class
