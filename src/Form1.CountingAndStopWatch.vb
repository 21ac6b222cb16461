' Runs six repeating countdown timers, a track-bar countdown with a lead-in delay, and a stopwatch
' that can start at once, after a delay or at a clock time, all redrawn from one timer tick. It
' also writes stopwatch log lines, saves the log to a file, and switches between function panels
' and their settings view. The button handlers set flags in the state structures, and Timer3_Tick
' reads them with the per-slot stopwatches to update button texts, the track bar and the time
' label. Timer3_Tick starts alarm sounds on short-lived threads. The busy flag in infoTimer(2)
' stops the tick from re-entering itself while Application.DoEvents runs.
Imports System.Threading
Imports WMPLib
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The flags combine as follows: flgCount False means idle, flgCount with flgWait means paused,
    ''' flgCount alone means running, and flgWaitStart means a scheduled start is still pending.
    ''' </summary>
    Dim stopWatchState As _stopWatch

    ''' <summary>
    ''' Track-bar state has two phases. With flgCountDown set and flgCountMain clear, the lead-in
    ''' delay is counting; with both set, the main countdown is counting. Both durations are in
    ''' tenths of a second.
    ''' </summary>
    Dim trackBackState As TimerTrackBack

    ''' <summary>
    ''' Each tick handles the six countdown slots, then the track bar, then the stopwatch display,
    ''' in that order.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ' DoEvents at the end can dispatch another tick while this one is still running, so the
        ' nested call returns here at once.
        If infoTimer(2).busy Then : Exit Sub : End If
        infoTimer(2).busy = True

        ' A slot is processed only while it is counting and not waiting.
        For i As Short = 0 To 5
            If countDownTimer(i).flgCountDown And Not countDownTimer(i).flgWait Then
                ' Whole seconds: ticks divided by Stopwatch.Frequency. Assigning the Double to ULong
                ' rounds rather than truncates, so 4.6 s becomes 5. offsetTicks is added to the
                ' stopwatch's own count.
                Dim countedSec As ULong = ((countDownTimer(i).offsetTicks + sw_CountDown(i).ElapsedTicks) / Stopwatch.Frequency) '秒単位の計測
                ' The test is strict. With countDown_sec = 60, the slot expires when countedSec
                ' reaches 61, which after rounding is a little over 60.5 s of elapsed time.
                If countDownTimer(i).countDown_sec < countedSec Then
                    ' repeatNum counts the runs left, including the current one, so a slot set to
                    ' 3 sounds three times and stops when this reaches 0.
                    countDownTimer(i).repeatNum -= 1
                    sw_CountDown(i).Stop()
                    sw_CountDown(i).Reset()

                    ' Each case either ends the slot and restores its button colour, or passes the
                    ' slot's up-down value and index to setCountDownVal and restarts the
                    ' stopwatch, which was already reset above. The alarm thread starts in both
                    ' branches, so the last run also sounds.
                    Select Case i
                        Case 0
                            If countDownTimer(i).repeatNum = 0 Then
                                countDownTimer(i).flgCountDown = False
                                btnCountDown1.BackColor = SystemColors.Control
                            Else
                                setCountDownVal(nudCountDown1.Value, 0)
                                sw_CountDown(i).Start()
                            End If
                            ' The sound is played on its own thread so the tick does not wait for
                            ' exeAlarm.
                            Dim t As New Thread(AddressOf Me.alarm_CountDown1)
                            t.Start()
                            alarmCount = 3
                        Case 1
                            If countDownTimer(i).repeatNum = 0 Then
                                countDownTimer(i).flgCountDown = False
                                btnCountDown2.BackColor = SystemColors.Control
                            Else
                                setCountDownVal(nudCountDown2.Value, 1)
                                sw_CountDown(i).Start()
                            End If
                            Dim t As New Thread(AddressOf Me.alarm_CountDown2)
                            t.Start()
                            alarmCount = 3
                        Case 2
                            If countDownTimer(i).repeatNum = 0 Then
                                countDownTimer(i).flgCountDown = False
                                btnCountDown3.BackColor = SystemColors.Control
                            Else
                                setCountDownVal(nudCountDown3.Value, 2)
                                sw_CountDown(i).Start()
                            End If
                            Dim t As New Thread(AddressOf Me.alarm_CountDown3)
                            t.Start()
                            alarmCount = 3
                        Case 3
                            If countDownTimer(i).repeatNum = 0 Then
                                countDownTimer(i).flgCountDown = False
                                btnCountDown4.BackColor = SystemColors.Control
                            Else
                                setCountDownVal(nudCountDown4.Value, 3)
                                sw_CountDown(i).Start()
                            End If
                            Dim t As New Thread(AddressOf Me.alarm_CountDown4)
                            t.Start()
                            alarmCount = 3
                        Case 4
                            If countDownTimer(i).repeatNum = 0 Then
                                countDownTimer(i).flgCountDown = False
                                btnCountDown5.BackColor = SystemColors.Control
                            Else
                                setCountDownVal(nudCountDown5.Value, 4)
                                sw_CountDown(i).Start()
                            End If
                            Dim t As New Thread(AddressOf Me.alarm_CountDown5)
                            t.Start()
                            alarmCount = 3
                        Case 5
                            If countDownTimer(i).repeatNum = 0 Then
                                countDownTimer(i).flgCountDown = False
                                btnCountDown6.BackColor = SystemColors.Control
                            Else
                                setCountDownVal(nudCountDown6.Value, 5)
                                sw_CountDown(i).Start()
                            End If
                            Dim t As New Thread(AddressOf Me.alarm_CountDown6)
                            t.Start()
                            alarmCount = 3
                        Case Else

                    End Select

                    ' Skips the text update for an alarm that just expired, because countDown_sec
                    ' - countedSec would go below zero for the finished run.
                    Continue For
                End If

                ' Above 600 s the text shows minutes and seconds, so 754 left gives "12分34秒"; at
                ' 600 or below it shows seconds only, such as "600秒".
                Dim w As String
                If (countDownTimer(i).countDown_sec - countedSec) > 10 * 60 Then
                    w = Math.Truncate((countDownTimer(i).countDown_sec - countedSec) / 60) & "分" & (countDownTimer(i).countDown_sec - countedSec) Mod 60 & "秒"
                Else
                    w = countDownTimer(i).countDown_sec - countedSec & "秒"
                End If

                ' The text shows the repeats still to come after the current run: repeatNum 3
                ' shows "2[回]", and the last run shows no count.
                If 1 < countDownTimer(i).repeatNum Then
                    w = w & vbCrLf & (countDownTimer(i).repeatNum - 1) & "[回]"
                End If

                Select Case i
                    Case 0
                        btnCountDown1.Text = w
                    Case 1
                        btnCountDown2.Text = w
                    Case 2
                        btnCountDown3.Text = w
                    Case 3
                        btnCountDown4.Text = w
                    Case 4
                        btnCountDown5.Text = w
                    Case 5
                        btnCountDown6.Text = w
                    Case Else

                End Select

            End If
        Next

        ' Stopwatch.Frequency is ticks per second, so dividing by a tenth of it gives tenths of a
        ' second; 2.5 s gives 25.
        Dim deciSec As Double = (sw_TrackBar.ElapsedTicks / (Stopwatch.Frequency / 10))

        If trackBackState.flgCountDown And Not (trackBackState.flgCountMain) Then
            ' When the delay is used up, the main phase begins. sw_TrackBar is restarted so that
            ' deciSec counts main time from zero, and the start sound plays on a thread.
            If trackBackState.valTimer_CountDelay_100mSec <= deciSec Then
                trackBackState.flgCountMain = True
                tbxTrackBar_nokori.Text = 0
                TrackBar1.Value = 0
                sw_TrackBar.Reset()
                sw_TrackBar.Start()
                Dim t As New Thread(AddressOf Me.alarm_TrackBar_Start)
                t.Start()
                alarmCount = 3
            Else
                ' The bar is first set to the elapsed time and then to the remaining time, which
                ' is what it shows. The text is the remaining seconds to one decimal: a delay of
                ' 50 with deciSec at 12.3 shows "3.8".
                TrackBar1.Value = deciSec
                tbxTrackBar_nokori.Text = ((trackBackState.valTimer_CountDelay_100mSec - deciSec) / 10).ToString("F1")
                TrackBar1.Value = trackBackState.valTimer_CountDelay_100mSec - deciSec
            End If
        ElseIf trackBackState.flgCountDown And trackBackState.flgCountMain Then
            ' While more than 600 tenths (60 s) remain, the bar is scaled in minutes over the
            ' whole main duration. A duration of 3000 labels the end 5 and the middle 2.5, with a
            ' tick every tenth of the range.
            If 600 < (trackBackState.valTimer_CountMain_100mSec - deciSec) Then
                TrackBar1.Maximum = trackBackState.valTimer_CountMain_100mSec
                lblTrackBarMax.Text = trackBackState.valTimer_CountMain_100mSec / 600
                lblTrackBar050.Text = Single.Parse(lblTrackBarMax.Text) / 2
                TrackBar1.Value = TrackBar1.Maximum
                TrackBar1.TickFrequency = TrackBar1.Maximum / 10
                lblTrackBarUNIT.Text = "(分)"
                TrackBar1.Value = trackBackState.valTimer_CountMain_100mSec - deciSec
                ' Remaining time is shown as minutes:seconds without zero padding: 754 tenths
                ' gives "1:15", and 605 gives "1:0".
                tbxTrackBar_nokori.Text = Math.Truncate((trackBackState.valTimer_CountMain_100mSec - deciSec) / 600).ToString & ":" &
                    Math.Truncate(((trackBackState.valTimer_CountMain_100mSec - deciSec) Mod 600) / 10).ToString
            Else
                ' In the last minute the bar is fixed at 600 tenths, with a tick every 10 s and
                ' labels in seconds.
                TrackBar1.Maximum = 600
                lblTrackBarMax.Text = 60
                lblTrackBar050.Text = 60 / 2
                TrackBar1.Value = TrackBar1.Maximum
                TrackBar1.TickFrequency = TrackBar1.Maximum / 6
                lblTrackBarUNIT.Text = "(秒)"
                ' At zero the end sound is played by a direct call rather than on a new thread.
                ' Both flags are then cleared, sw_TrackBar is stopped and zeroed, and the start
                ' button is restored.
                If (trackBackState.valTimer_CountMain_100mSec - deciSec) <= 0 Then
                    TrackBar1.Value = 0
                    tbxTrackBar_nokori.Text = 0
                    alarmCount = 3
                    exeAlarm(3, trackBackState.soundEnd)
                    trackBackState.flgCountDown = False
                    trackBackState.flgWait = False
                    sw_TrackBar.Stop()
                    sw_TrackBar.Reset()
                    btnStartTrackBar.Text = "スタート"
                    btnStartTrackBar.BackColor = SystemColors.ControlLight
                Else
                    TrackBar1.Value = trackBackState.valTimer_CountMain_100mSec - deciSec
                    tbxTrackBar_nokori.Text = ((trackBackState.valTimer_CountMain_100mSec - deciSec) / 10).ToString("F1")
                End If
            End If
        End If

        ' The label is refreshed only while counting and not paused, so a paused stopwatch keeps
        ' the text frozen by the pause click.
        If stopWatchState.flgCount And Not (stopWatchState.flgWait) Then

            Dim dtNow As DateTime = DateTime.Now
            ' ts is positive while the scheduled start is still ahead. TimeSpan ticks are 100 ns,
            ' so dividing by 10,000,000 gives seconds, and assigning to Long rounds: 2.4 s gives
            ' 2.
            Dim ts As TimeSpan = stopWatchState.startDateTime - dtNow
            Dim remainingSec As Long = ts.Ticks / 10000000

            If Not stopWatchState.flgWaitStart Then '計測中
                ' Elapsed time comes from MainStopwatch, which stands still while paused.
                ts = MainStopwatch.Elapsed
                Dim elapsedMSec As Long = ts.Ticks / 10000
                Dim elapsedSec As Long = Math.Truncate(elapsedMSec / 1000)
                Dim elapsedMin As Long = Math.Truncate(elapsedSec / 60) Mod 60
                Dim elapsedHour As Long = Math.Truncate(elapsedSec / 3600)
                ' The format is h:mm:ss.fff with hours unbounded: 3,723,456 ms shows
                ' "1:02:03.456".
                lblTimeMeasure.Text = elapsedHour & ":" & elapsedMin.ToString("00") & ":" & (elapsedSec Mod 60).ToString("00") & "." & (elapsedMSec Mod 1000).ToString("000")

            ElseIf stopWatchState.flgWaitStart Then  '計測準備中
                ' The countdown shows whole seconds left. Once the remainder rounds to 0, the
                ' label keeps its last value until fewer than 100 ms remain.
                If remainingSec > 0 Then
                    lblTimeMeasure.Text = remainingSec
                Else
                    Dim milliSec As Double = ts.Ticks / 10000
                    ' Under 100 ms the code spins until the start time has passed, so timing
                    ' begins at that instant rather than on the next tick. A start time already in
                    ' the past makes the loop exit at once.
                    If milliSec < 100 Then
                        Do
                            dtNow = DateTime.Now
                            ts = stopWatchState.startDateTime - dtNow
                        Loop While (0 < ts.Ticks)
                        ' startDt and the first log line mark the real start, and
                        ' MainStopwatch.Restart zeroes any earlier count.
                        startDt = DateTime.Now
                        MainStopwatch.Restart()
                        tbxStopWatchLog.Text = startDt.ToString("tthh時mm分ss秒fffミリ秒") & vbTab & "00:00:00.000" & vbCrLf
                        stopWatchState.flgWaitStart = False
                        alarmCount = 3
                    End If
                End If
            End If
        End If
        ' Pending window messages such as repaints are handled here before the guard is cleared.
        Application.DoEvents()
        infoTimer(2).busy = False
    End Sub
'================================
    Sub alarm_TrackBar_Start()
        exeAlarm(3, trackBackState.soundStart)
    End Sub

    Sub alarm_CountDown1()
        exeAlarm(3, countDownTimer(0).sound)
    End Sub

    Sub alarm_CountDown2()
        exeAlarm(3, countDownTimer(1).sound)
    End Sub

    Sub alarm_CountDown3()
        exeAlarm(3, countDownTimer(2).sound)
    End Sub

    Sub alarm_CountDown4()
        exeAlarm(3, countDownTimer(3).sound)
    End Sub

    Sub alarm_CountDown5()
        exeAlarm(3, countDownTimer(4).sound)
    End Sub

    Sub alarm_CountDown6()
        exeAlarm(3, countDownTimer(5).sound)
    End Sub
'================================
    Private Sub btnStopWatchStart_Click(sender As Object, e As EventArgs) Handles btnStopWatchStart.Click
        ' The click moves between three states. Idle goes to running or waiting-to-start, paused
        ' goes to running, and running goes to paused.
        If stopWatchState.flgCount = False And (Not stopWatchState.flgWait) Then    '未計測
            ' setStopWatch sets flgWaitStart True. Each start type below then sets it again to
            ' suit its mode.
            setStopWatch()
            stopWatchState.flgStartSound = False
            stopWatchState.flgWait = False
            stopWatchState.flgCount = True

            If rbtnStartType_Auto.Checked Then
                stopWatchState.flgWaitStart = True
                ' A time-only string parses to that time on today's date. If the time has already
                ' passed, ts in the tick is negative and timing starts on the next tick.
                stopWatchState.startDateTime = DateTime.Parse(nudStartTypeHH.Value.ToString & ":" & nudStartTypeMM.Value.ToString & ":" & nudStartTypeSS.Value.ToString)
            ElseIf rbtnStartType_Delay.Checked Then
                stopWatchState.flgWaitStart = True
                ' Delay mode schedules the start nudStartTypeDelay seconds from now; the tick then
                ' counts down to it.
                stopWatchState.startDateTime = DateAdd("s", nudStartTypeDelay.Value, Now)
            Else
                stopWatchState.flgWaitStart = False
                ' Manual start begins at once, writing the first log line with a zero elapsed time
                ' and restarting MainStopwatch.
                tbxStopWatchLog.Text = Now.ToString("tthh時mm分ss秒fffミリ秒") & vbTab & "00:00:00.000" & vbCrLf
                startDt = DateTime.Now
                stopWatchState.startDateTime = startDt
                MainStopwatch.Restart()
            End If
            btnStopWatchStart.BackColor = Color.LimeGreen
            btnStopWatchStart.Text = "PAUSE"

        ElseIf stopWatchState.flgCount = True And stopWatchState.flgWait Then '一時停止中

            ' "ReStart" is logged while flgWait is still True, so the line is written in the
            ' paused format without an elapsed time. flgWait is cleared only afterwards.
            writeStopWatchLog2Tbx("ReStart")
            MainStopwatch.Start()
            btnStopWatchStart.BackColor = Color.LimeGreen
            btnStopWatchStart.Text = "PAUSE"

            stopWatchState.flgWait = False

        ElseIf stopWatchState.flgCount = True And (stopWatchState.flgWait = False) Then '計測中
            ' The label is refreshed with the exact elapsed time at the click, because the tick
            ' stops redrawing once the watch is paused.
            ElapsedTime = MainStopwatch.Elapsed
            Dim elapsedMSec As Long = ElapsedTime.Ticks / 10000
            Dim elapsedSec As Long = Math.Truncate(elapsedMSec / 1000)
            Dim elapsedMin As Long = Math.Truncate(elapsedSec / 60) Mod 60
            Dim elapsedHour As Long = Math.Truncate(elapsedSec / 3600)
            lblTimeMeasure.Text = elapsedHour & ":" & elapsedMin.ToString("00") & ":" & (elapsedSec Mod 60).ToString("00") & "." & (elapsedMSec Mod 1000).ToString("000")

            ' "Pause" is logged before flgWait is set, so the line still includes the elapsed
            ' time.
            writeStopWatchLog2Tbx("Pause")

            MainStopwatch.Stop()
            btnStopWatchStart.BackColor = Color.Yellow
            btnStopWatchStart.Text = "START"
            stopWatchState.flgWait = True
        End If

    End Sub

    '**************************************************************
    Private Sub setStopWatch()
        stopWatchState.flgCount = False
        stopWatchState.flgWait = False
        stopWatchState.flgWaitStart = True
        btnStopWatchStart.Text = "Start"
        btnStopWatchStart.BackColor = SystemColors.Control
        If MainStopwatch.IsRunning = True Then MainStopwatch.Reset()
    End Sub

    Private Sub btnStopWatchReset_Click(sender As Object, e As EventArgs) Handles btnStopWatchReset.Click
        ' "Stop" is logged before the flags are cleared, so the line matches the running or paused
        ' state. In the idle state no line is added.
        writeStopWatchLog2Tbx("Stop")
        MainStopwatch.Stop()
        setStopWatch()
    End Sub

    '**************************************************************
    Private Sub writeStopWatchLog2Tbx(ByVal mes As String)
        Dim dt As DateTime = DateTime.Now
        ElapsedTime = MainStopwatch.Elapsed
        Dim elapsedMSec As Long = ElapsedTime.Ticks / 10000

        If stopWatchState.flgCount = True And (stopWatchState.flgWait = False) Then '計測中
            Me.tbxStopWatchLog.Text &= dt.ToString("tthh時mm分ss秒fffミリ秒") & vbTab & mSec2HHMMSS(elapsedMSec) & vbTab & mes & vbCrLf
        ElseIf stopWatchState.flgCount = True And stopWatchState.flgWait = True Then '一時停止中
            Me.tbxStopWatchLog.Text &= dt.ToString("tthh時mm分ss秒fffミリ秒") & vbTab & vbTab & vbTab & mes & vbCrLf
        End If
        Me.tbxStopWatchLog.SelectionStart = Me.tbxStopWatchLog.Text.Length
        'テキストボックスにフォーカスを移し、スクロールする
        Me.tbxStopWatchLog.Focus()
        Me.tbxStopWatchLog.ScrollToCaret()
    End Sub

    '**************************************************************
    Private Function mSec2HHMMSS(ByVal mSec As Long) As String
        Dim milliSec As Int32 = mSec Mod 1000
        Dim sec As Long = Math.Truncate(mSec / 1000)
        Dim second As Long = sec Mod 60
        Dim minute As Long = Math.Truncate(sec / 60) Mod 60
        Dim hour As Long = Math.Truncate(sec / 3600)
        Return hour & ":" & minute.ToString("00") & ":" & second.ToString("00") & "." & milliSec.ToString("000")
    End Function

    '**************************************************************
    Private Sub btnStopWatchLog1_Click(sender As Object, e As EventArgs) Handles btnStopWatchLog1.Click
        writeStopWatchLog2Tbx(Me.tbxStopWatchLog1.Text)
    End Sub

    '**************************************************************
    Private Sub btnStopWatchLog2_Click(sender As Object, e As EventArgs) Handles btnStopWatchLog2.Click
        writeStopWatchLog2Tbx(Me.tbxStopWatchLog2.Text)
    End Sub
    Private Sub btnStopWatchLog3_Click(sender As Object, e As EventArgs) Handles btnStopWatchLog3.Click
        writeStopWatchLog2Tbx(Me.tbxStopWatchLog3.Text)
    End Sub
    Private Sub btnStopWatchLog4_Click(sender As Object, e As EventArgs) Handles btnStopWatchLog4.Click
        writeStopWatchLog2Tbx(Me.tbxStopWatchLog4.Text)
    End Sub

    '---------------------------------------------------------------
    Private Sub btnWriteLogFile_Click(sender As Object, e As EventArgs) Handles btnWriteLogFile.Click
        ' Any failure, including a missing Log folder, is shown in a warning, and nothing is saved.
        Try
            ' The file name is the current time to the second, in the Log folder under the current
            ' directory. The writer appends, so two saves in the same second go into one file,
            ' encoded as Shift_JIS.
            Dim strFD As String = Directory.GetCurrentDirectory() & "\Log\" & Now.ToString("tthh時mm分ss秒") & ".txt"

            Dim sw As New StreamWriter(strFD, True, System.Text.Encoding.GetEncoding("Shift_Jis"))
            sw.WriteLine(tbxStopWatchLog.Text)
            sw.Close()
        Catch ex As Exception
            MsgBox("ログファイルを保存できません。" + vbCrLf + ex.Message, , "警告")
        End Try
    End Sub

    ''' <summary>
    ''' Each start-type radio button enables only the input panel for its own mode.
    ''' </summary>
    Private Sub rbtnStartType_Normal_CheckedChanged(sender As Object, e As EventArgs) Handles rbtnStartType_Normal.CheckedChanged
        pnlStartTypeDelay.Enabled = False
        pnlStartTypeAuto.Enabled = False
    End Sub
    Private Sub rbtnStartType_Delay_CheckedChanged(sender As Object, e As EventArgs) Handles rbtnStartType_Delay.CheckedChanged
        pnlStartTypeDelay.Enabled = True
        pnlStartTypeAuto.Enabled = False
    End Sub
    Private Sub rbtnStartType_Auto_CheckedChanged(sender As Object, e As EventArgs) Handles rbtnStartType_Auto.CheckedChanged
        pnlStartTypeDelay.Enabled = False
        pnlStartTypeAuto.Enabled = True
    End Sub

    Private Sub cbxListCam_VideoResolution_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    '=============================
    Private Sub btnUP_Click(sender As Object, e As EventArgs) Handles btnUP.Click
        ' Leaves the settings view and steps funcNo backwards through 0 to 6, wrapping from 0 to
        ' 6.
        dispSetting = False
        btnSetting.Text = "設定画面"
        funcNo -= 1
        If funcNo = -1 Then funcNo = 6
        setFunc(funcNo)
    End Sub
    ''' <summary>
    ''' Steps funcNo forwards, wrapping from 6 to 0.
    ''' </summary>
    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        dispSetting = False
        btnSetting.Text = "設定画面"
        funcNo += 1
        If funcNo = 7 Then funcNo = 0
        setFunc(funcNo)
    End Sub

    ''' <summary>
    ''' Toggles between the run view and the settings view. Going back to the run view rebuilds the
    ''' layout with setFunc and then applies setTimeFont.
    ''' </summary>
    Private Sub btnSetting_Click(sender As Object, e As EventArgs) Handles btnSetting.Click
        Dim src As Point
        Dim dst As Point

        If dispSetting = True Then
            dispSetting = False
            btnSetting.Text = "設定画面"
            setFunc(funcNo)
            setTimeFont()
        ElseIf dispSetting = False Then
            dispSetting = True
            btnSetting.Text = "実行画面"
            ' Every panel is first moved to the right of the width the form is about to take,
            ' which hides it. The selected case then brings its panels just below pnlDateTime.
            src = New Point(Me.pnlDateTime.Width + 12 + 10, 0)
            pnlTimerHHMM.Location = src
            pnlTraclBar.Location = src
            pnlCountDownTimer_Set.Location = src
            pnlTimerCountDown.Location = src
            pnlTimerMM.Location = src
            pnlMeasure.Location = src
            pnlMesureStart.Location = src
            pnlSoundSetting.Location = src
            pnlscheduleTimer.Location = src
            pnlScheduleSetting.Location = src
            pnlDateTime_Setting.Location = src

            ' The four sound group boxes are hidden and uncoloured, so that only the box for the
            ' current function is shown and highlighted.
            gbxSound_TrackBar.BackColor = SystemColors.Control
            gbxSound_TimerHHMM.BackColor = SystemColors.Control
            GbxTimerMM.BackColor = SystemColors.Control
            gbxTimerCountDown.BackColor = SystemColors.Control
            gbxSound_TimerHHMM.Visible = False
            GbxTimerMM.Visible = False
            gbxTimerCountDown.Visible = False
            gbxSound_TrackBar.Visible = False

            dst.X = 5
            dst.Y = 25

            Select Case funcNo
                Case 0 '日時Setting_Click
                    btnSetting.Enabled = True
                    pnlDateTime_Setting.Location = New Point(0, Me.pnlDateTime.Size.Height)
                    ' The form height is the sum of the panels shown plus 45, and the width is
                    ' pnlDateTime plus 12.
                    Me.Size = New System.Drawing.Size(Me.pnlDateTime.Width + 12, Me.pnlDateTime.Height + Me.pnlDateTime_Setting.Height + 45)

                Case 1 'タイマーHH:MM
                    btnSetting.Enabled = True
                    pnlSoundSetting.Location = New Point(0, Me.pnlDateTime.Size.Height)
                    Me.Size = New System.Drawing.Size(Me.pnlDateTime.Width + 12, Me.pnlDateTime.Height + Me.pnlSoundSetting.Size.Height + 45)
                    gbxSound_TimerHHMM.BackColor = SystemColors.Info
                    Me.gbxSound_TimerHHMM.Visible = True
                    Me.gbxSound_TimerHHMM.Location = New Point(dst.X, dst.Y)

                Case 2 'タイマーCountDown
                    btnSetting.Enabled = True
                    pnlCountDownTimer_Set.Location = New Point(0, Me.pnlDateTime.Size.Height)
                    ' The countdown case stacks the countdown setting panel under pnlDateTime and
                    ' the sound panel under that.
                    pnlSoundSetting.Location = New Point(0, Me.pnlCountDownTimer_Set.Location.Y + Me.pnlCountDownTimer_Set.Size.Height)
                    Me.Size = New System.Drawing.Size(Me.pnlDateTime.Width + 12, Me.pnlDateTime.Height + Me.pnlCountDownTimer_Set.Height + Me.pnlSoundSetting.Size.Height + 45)
                    gbxTimerCountDown.BackColor = SystemColors.Info
                    pnlCountDownTimer_Set.BackColor = SystemColors.Info
                    Me.gbxTimerCountDown.Visible = True
                    Me.gbxTimerCountDown.Visible = True
                    Me.gbxTimerCountDown.Location = New Point(dst.X, dst.Y)

                Case 3 'タイマーMM
                    btnSetting.Enabled = True
                    pnlSoundSetting.Location = New Point(0, Me.pnlDateTime.Size.Height)
                    Me.Size = New System.Drawing.Size(Me.pnlDateTime.Width + 12, Me.pnlDateTime.Height + Me.pnlSoundSetting.Size.Height + 45)
                    GbxTimerMM.BackColor = SystemColors.Info
                    Me.GbxTimerMM.Visible = True
                    Me.GbxTimerMM.Location = New Point(dst.X, dst.Y)

                Case 4 'タイマーTrackBar
                    btnSetting.Enabled = True
                    pnlSoundSetting.Location = New Point(0, Me.pnlDateTime.Size.Height)
                    Me.Size = New System.Drawing.Size(Me.pnlDateTime.Width + 12, Me.pnlDateTime.Height + Me.pnlSoundSetting.Size.Height + 45)
                    gbxSound_TrackBar.BackColor = SystemColors.Info
                    gbxSound_TrackBar.Visible = True
                    gbxSound_TrackBar.Location = New Point(dst.X, dst.Y)

                ' Case 5 moves no panel and keeps the current form size.
                Case 5 'タイマー実行
                    btnSetting.Enabled = True

                Case 6 'スケジュール
                    pnlScheduleSetting.Location = New Point(0, Me.pnlDateTime.Size.Height)
                    Me.Size = New System.Drawing.Size(Me.pnlDateTime.Width + 12, Me.pnlDateTime.Height + Me.pnlScheduleSetting.Height + 45)
            End Select
        End If
    End Sub

End Class
