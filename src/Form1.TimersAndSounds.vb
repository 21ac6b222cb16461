' Runs the form's timer features: six count-down timers that pause and resume, a clock alarm
' checked once per minute against six hour-and-minute slots and six minute-only slots, a track-bar
' countdown with an optional start delay, and sound-file assignment with preview. Count-down
' timers keep their state in countDownTimer flags and offsetTicks, paired with the sw_CountDown
' stopwatches. The track-bar countdown keeps its state in trackBackState and sw_TrackBar.
' Timer1_Tick reads the alarm checkboxes and numeric boxes and passes each matching slot's sound
' to exeAlarm. SoundEntry_sub writes one file path into every checked slot, and the CheckedChanged
' handlers hand that slot's path to exeMP3 for playback through the media player control.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cycles one count-down timer through three states on each press: idle to running (green),
    ''' running to paused (yellow), and paused back to running (green). When flgWait is set but
    ''' flgCountDown is not, no branch matches and nothing changes. btnObject is late-bound, so any
    ''' object with a BackColor property is accepted.
    ''' </summary>
    Public Sub countDown_Start(countDownTimeNo As Short, btnObject As Object)

        '開始待機中か、スタート後かを
        If Not (countDownTimer(countDownTimeNo).flgCountDown) And Not (countDownTimer(countDownTimeNo).flgWait) Then
            'スタート待機中
            'STARTタイマーが止まっている

            btnObject.BackColor = Color.LimeGreen

            ' A fresh start clears offsetTicks. Only pausing adds to it, so it holds the ticks
            ' from all earlier run segments of this countdown.
            countDownTimer(countDownTimeNo).flgCountDown = True
            countDownTimer(countDownTimeNo).offsetTicks = 0
            sw_CountDown(countDownTimeNo).Reset()
            sw_CountDown(countDownTimeNo).Start()

        ElseIf countDownTimer(countDownTimeNo).flgCountDown And countDownTimer(countDownTimeNo).flgWait Then
            'スタート後　ー　中断中
            'STARTタイマーは設定済みだが、STOPタイマーが押されてing

            btnObject.BackColor = Color.LimeGreen

            countDownTimer(countDownTimeNo).flgWait = False
            ' The stopwatch is reset on resume because the previous segment's ticks were already
            ' added to offsetTicks when pausing; without the reset, the next pause would add them
            ' a second time.
            sw_CountDown(countDownTimeNo).Reset()
            sw_CountDown(countDownTimeNo).Start()

        ElseIf countDownTimer(countDownTimeNo).flgCountDown And Not (countDownTimer(countDownTimeNo).flgWait) Then
            'スタート後　ー　カウントダウン中
            'STARTタイマーは設定済みだが、さらにSTOPタイマーが押されてing

            btnObject.BackColor = Color.Yellow

            countDownTimer(countDownTimeNo).flgWait = True
            sw_CountDown(countDownTimeNo).Stop()
            ' Stopping first fixes ElapsedTicks before it is added. For example, a 2000-tick run,
            ' a pause, and then a 3000-tick run leave offsetTicks at 5000 after the second pause.
            countDownTimer(countDownTimeNo).offsetTicks += sw_CountDown(countDownTimeNo).ElapsedTicks

        End If

    End Sub

    ''' <summary>
    ''' Checks the alarm slots once per minute, during second 0. The clock alarms depend on which
    ''' second the tick arrives in, so the timer interval must fall within one second for second 0
    ''' to be seen each minute.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Const infoTimerNo As Short = 0

        ' Prevents a tick from running while another tick is still inside the check, which can
        ' happen if exeAlarm pumps messages.
        If infoTimer(infoTimerNo).busy Then
            Exit Sub
        Else

            infoTimer(infoTimerNo).busy = True

            Dim setTime As DateTime


            '60秒過ぎたら一旦待機、を解除
            If Second(Now) >= 1 Then

                ' Every tick outside second 0 clears both latches, re-arming the check for the
                ' next minute's second 0.
                flgTimerHH_Enable = False
                flgTimerHHMM_Enable = False

            Else

                ' Only the first tick in second 0 gets through, because it sets both latches at
                ' once. At 9:15:00 with three ticks in that second, only the first tick tests the
                ' slots.
                If (Second(Now) = 0 And (Not (flgTimerHHMM_Enable Or flgTimerHH_Enable))) Then
                    flgTimerHH_Enable = True
                    flgTimerHHMM_Enable = True

                    If cbxTimerHHMM1.Checked Then
                        ' DateDiff with "s" counts second boundaries between Now and setTime, so a
                        ' slot fires only when setTime falls in the current second, that is, when
                        ' its hour and minute match now.
                        setTime = getLimit(nudTimerHHMM1_Hour.Value, nudTimerHHMM1_Min.Value, 0)
                        If DateDiff("s", Now, setTime) = 0 Then
                            alarmCount = 3
                            ' Several slots can match in the same minute; each match sets
                            ' alarmCount to 3 again and calls exeAlarm with its own sound, in slot
                            ' order.
                            exeAlarm(3, TimerHHMM(0).sound)
                        End If
                    End If
                    If cbxTimerHHMM2.Checked Then
                        setTime = getLimit(nudTimerHHMM2_Hour.Value, nudTimerHHMM2_Min.Value, 0)
                        If DateDiff("s", Now, setTime) = 0 Then
                            alarmCount = 3
                            exeAlarm(3, TimerHHMM(1).sound)
                        End If
                    End If
                    If cbxTimerHHMM3.Checked Then
                        setTime = getLimit(nudTimerHHMM3_Hour.Value, nudTimerHHMM3_Min.Value, 0)
                        If DateDiff("s", Now, setTime) = 0 Then
                            alarmCount = 3
                            exeAlarm(3, TimerHHMM(2).sound)
                        End If
                    End If
                    If cbxTimerHHMM4.Checked Then
                        setTime = getLimit(nudTimerHHMM4_Hour.Value, nudTimerHHMM4_Min.Value, 0)
                        If DateDiff("s", Now, setTime) = 0 Then
                            alarmCount = 3
                            exeAlarm(3, TimerHHMM(3).sound)
                        End If
                    End If
                    If cbxTimerHHMM5.Checked Then
                        setTime = getLimit(nudTimerHHMM5_Hour.Value, nudTimerHHMM5_Min.Value, 0)
                        If DateDiff("s", Now, setTime) = 0 Then
                            alarmCount = 3
                            exeAlarm(3, TimerHHMM(4).sound)
                        End If
                    End If
                    If cbxTimerHHMM6.Checked Then
                        setTime = getLimit(nudTimerHHMM6_Hour.Value, nudTimerHHMM6_Min.Value, 0)
                        If DateDiff("s", Now, setTime) = 0 Then
                            alarmCount = 3
                            exeAlarm(3, TimerHHMM(5).sound)
                        End If
                    End If

                    ' Minute-only slots ignore the hour. A value of 15 fires at 9:15:00, at
                    ' 10:15:00, and so on, once per hour while checked.
                    If cbxTimerMM1.Checked And nudTimerMM1.Value = Minute(Now) Then
                        alarmCount = 3
                        exeAlarm(3, TimerMM(0).sound)
                    End If
                    If cbxTimerMM2.Checked And nudTimerMM2.Value = Minute(Now) Then
                        alarmCount = 3
                        exeAlarm(3, TimerMM(1).sound)
                    End If
                    If cbxTimerMM3.Checked And nudTimerMM3.Value = Minute(Now) Then
                        alarmCount = 3
                        exeAlarm(3, TimerMM(2).sound)
                    End If
                    If cbxTimerMM4.Checked And nudTimerMM4.Value = Minute(Now) Then
                        alarmCount = 3
                        exeAlarm(3, TimerMM(3).sound)
                    End If
                    If cbxTimerMM5.Checked And nudTimerMM5.Value = Minute(Now) Then
                        alarmCount = 3
                        exeAlarm(3, TimerMM(4).sound)
                    End If
                    If cbxTimerMM6.Checked And nudTimerMM6.Value = Minute(Now) Then
                        alarmCount = 3
                        exeAlarm(3, TimerMM(5).sound)
                    End If

                End If

            End If
            ' Frees the guard so the next tick can run the check.
            infoTimer(infoTimerNo).busy = False
        End If
    End Sub

    ''' <summary>
    ''' Restores only the track-bar button's default colour; its text is left as it is.
    ''' </summary>
    Public Sub exeEndAlarm_TraclBar()
        btnStartTrackBar.BackColor = System.Drawing.SystemColors.Control
    End Sub

    ''' <summary>
    ''' While the track-bar countdown runs, dragging the bar changes no setting. Otherwise the drag
    ''' switches the unit to minutes and copies the bar position into nudTrackBarVal, which throws
    ''' if the position lies outside that control's range.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

        If trackBackState.flgCountDown Then
            Exit Sub
        End If

        rbtnTrackBarMinit.Checked = True
        nudTrackBarVal.Value = TrackBar1.Value
    End Sub

    ''' <summary>
    ''' Keeps tbxTrackBar_nokori within the bar's range and moves the bar to match. This method has
    ''' no Handles clause, so it runs only where it is attached elsewhere.
    ''' </summary>
    Private Sub tbxTrackBarVal_TextChanged(sender As Object, e As EventArgs)
        Dim valTrackBar As Short

        ' Text that does not parse as a number is cleared rather than corrected.
        If Integer.TryParse(tbxTrackBar_nokori.Text, valTrackBar) Then

            ' An out-of-range entry is clamped, written back, and shown in red. With Minimum 0 and
            ' Maximum 600, typing 700 leaves "600" in red; an in-range value turns the text black
            ' again.
            If valTrackBar < TrackBar1.Minimum Then
                valTrackBar = TrackBar1.Minimum
                tbxTrackBar_nokori.Text = valTrackBar

                tbxTrackBar_nokori.ForeColor = Color.Red

            ElseIf TrackBar1.Maximum < valTrackBar Then
                valTrackBar = TrackBar1.Maximum
                tbxTrackBar_nokori.Text = valTrackBar
                tbxTrackBar_nokori.ForeColor = Color.Red
            Else
                tbxTrackBar_nokori.ForeColor = Color.Black
            End If

            ' An entry of zero returns the start button to its idle look and the "START" caption.
            If valTrackBar = 0 Then
                btnStartTrackBar.BackColor = System.Drawing.SystemColors.Control
                btnStartTrackBar.Text = "START"
            End If

            ' After clamping, the value is always within the bar's range, so assigning it cannot
            ' throw.
            TrackBar1.Value = valTrackBar

        Else
            tbxTrackBar_nokori.Text = ""
        End If

    End Sub

    'TrackBar START/STOP Button Click
    Private Sub btnStartTrackBar_Click(sender As Object, e As EventArgs) Handles btnStartTrackBar.Click

        ' Any exception ends the handler silently, leaving whatever state and controls were
        ' already changed.
        Try

            '開始待機中か、スタート後かを
            If trackBackState.flgCountDown And Not (trackBackState.flgWait) Then
                '残り設定時間　－　開始ボタン押下後　ー　カウントダウン中

                'タイマーは設定済みだが、カウントダウン中にSTOPが押されている
                btnStartTrackBar.BackColor = Color.Yellow
                btnStartTrackBar.Text = "スタート"
                ' Pausing stops sw_TrackBar without resetting it, so its elapsed time is kept.
                trackBackState.flgWait = True
                sw_TrackBar.Stop()

            ElseIf trackBackState.flgCountDown And trackBackState.flgWait Then
                '残り設定時間　－　開始ボタン押下後　ー　中断中

                trackBackState.flgWait = False
                btnStartTrackBar.BackColor = Color.LimeGreen
                btnStartTrackBar.Text = "ストップ"
                ' Start on a stopped stopwatch resumes it, so the elapsed time continues from
                ' where the pause left it.
                sw_TrackBar.Start()

            ElseIf Not (trackBackState.flgCountDown) Or Not (trackBackState.flgWait) Then
                '残り設定時間　－　未開始

                If 0 = nudStartDelay.Value + nudTrackBarVal.Value Then
                    ' With both a zero delay and a zero duration there is nothing to count, and
                    ' the countdown stays idle.
                    Exit Sub
                End If

                ' sw_TrackBar is started here without a Reset, so it begins from whatever elapsed
                ' time it already holds.
                sw_TrackBar.Start()

                '開始までのカウントダウンを設定する
                trackBackState.valTimer_CountDelay_100mSec = nudStartDelay.Value * 10
                If rbtnTrackBarMinit.Checked Then
                    ' A minute setting becomes minutes times 600; for example, 5 minutes gives
                    ' 3000. If neither unit button is checked, the previous main value is kept.
                    trackBackState.valTimer_CountMain_100mSec = nudTrackBarVal.Value * (60 * 10)
                ElseIf rbtnTrackBarSec.Checked Then
                    trackBackState.valTimer_CountMain_100mSec = nudTrackBarVal.Value * 10
                End If

                'タイマーを起動する
                btnStartTrackBar.BackColor = Color.LimeGreen
                btnStartTrackBar.Text = "ストップ"
                trackBackState.flgWait = False
                trackBackState.flgCountDown = True
                ' With no delay, the bar shows the main countdown at once; otherwise it first
                ' shows the delay.
                If trackBackState.valTimer_CountDelay_100mSec = 0 Then
                    '開始まで数えないならば

                    trackBackState.flgCountMain = True

                    ' The threshold of 600 tenths equals a 60-second setting. Anything longer uses
                    ' the minute scale, and flgCountMain ends up False even though it was just set
                    ' True.
                    If 10 * 60 < trackBackState.valTimer_CountMain_100mSec Then

                        'バーが10分を超える場合は分単位
                        trackBackState.flgCountMain = False

                        ' Maximum is set before Value because a TrackBar rejects a Value above its
                        ' current Maximum.
                        TrackBar1.Maximum = trackBackState.valTimer_CountMain_100mSec
                        ' Labels are in minutes: 3000 tenths gives 5 at the end and 2.5 at the
                        ' midpoint. TickFrequency becomes 300, giving ten ticks.
                        lblTrackBarMax.Text = trackBackState.valTimer_CountMain_100mSec / (60 * 10)
                        lblTrackBar050.Text = Double.Parse(lblTrackBarMax.Text) / 2
                        TrackBar1.Value = TrackBar1.Maximum
                        ' Maximum / 10 is a Double and is converted to Integer by rounding when
                        ' assigned, so 3005 gives 300.
                        TrackBar1.TickFrequency = TrackBar1.Maximum / 10
                        lblTrackBarUNIT.Text = "(分)"
                    Else

                        'タイマーは秒単位
                        trackBackState.flgCountMain = True
                        ' The second scale always spans 600 tenths, with a tick every 100.
                        TrackBar1.Maximum = 10 * 60
                        lblTrackBarMax.Text = 10 * 60
                        lblTrackBar050.Text = 10 * 30
                        TrackBar1.Value = TrackBar1.Maximum
                        TrackBar1.TickFrequency = TrackBar1.Maximum / 6
                        lblTrackBarUNIT.Text = "(秒)"

                    End If
                Else
                    '開始までカウントダウンを行いたい場合

                    'カウントダウンは秒単位
                    trackBackState.flgCountMain = False
                    ' The delay scale is fixed at 600 tenths, labelled 60 seconds and 30 at the
                    ' midpoint.
                    TrackBar1.Maximum = 60 * 10
                    lblTrackBarMax.Text = 60
                    lblTrackBar050.Text = 30
                    ' The bar starts at the delay length: a 3-second delay puts it at 30. A delay
                    ' above 600 tenths makes this assignment throw, and the empty Catch then skips
                    ' the input lock below.
                    TrackBar1.Value = trackBackState.valTimer_CountDelay_100mSec
                    TrackBar1.TickFrequency = TrackBar1.Maximum / 10
                    lblTrackBarUNIT.Text = "(秒)"

                End If

                ' Locks the inputs that define the run so they cannot change during the countdown.
                nudStartDelay.ReadOnly = True
                nudTrackBarVal.ReadOnly = True
                rbtnTrackBarMinit.Enabled = False
                rbtnTrackBarSec.Enabled = False

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Shows the title over the panel with the delay text or the countdown text; isDelay wins when
    ''' both flags are true. With both flags false, the label is moved just beyond the form's right
    ''' edge to hide it, without changing Visible.
    ''' </summary>
    Private Sub dipTraclBar(isDelay As Boolean, isCountDown As Boolean)
        If isDelay Then
            lblTraclBar_Title.Location = New Point(pnlTraclBar.Location.X, pnlTraclBar.Location.Y)
            lblTraclBar_Title.Text = "スタート待機中"
        ElseIf isCountDown Then
            lblTraclBar_Title.Location = New Point(pnlTraclBar.Location.X, pnlTraclBar.Location.Y)
            lblTraclBar_Title.Text = "カウントダウン中"
        Else
            lblTraclBar_Title.Location = New Point(Me.Size.Width + 10, 0)
        End If

    End Sub
    ''' <summary>
    ''' Barのカウントダウン時間の秒数を設定する
    ''' </summary>
    Private Sub btnResetTrackBar_Click(sender As Object, e As EventArgs) Handles btnResetTrackBar.Click
        ' Hides the title after setTrackBar has run.
        setTrackBar()
        dipTraclBar(False, False)
    End Sub

    ''' <summary>
    ''' Each of the six numeric boxes maps to slot 0 to 5. The Decimal value is narrowed to Short on
    ''' the call.
    ''' </summary>
    Private Sub nudCountDown1_ValueChanged(sender As Object, e As EventArgs) Handles nudCountDown1.ValueChanged
        setCountDownVal(nudCountDown1.Value, 0)
    End Sub
    Private Sub nudCountDown2_ValueChanged(sender As Object, e As EventArgs) Handles nudCountDown2.ValueChanged
        setCountDownVal(nudCountDown2.Value, 1)
    End Sub
    Private Sub nudCountDown3_ValueChanged(sender As Object, e As EventArgs) Handles nudCountDown3.ValueChanged
        setCountDownVal(nudCountDown3.Value, 2)
    End Sub
    Private Sub nudCountDown4_ValueChanged(sender As Object, e As EventArgs) Handles nudCountDown4.ValueChanged
        setCountDownVal(nudCountDown4.Value, 3)
    End Sub
    Private Sub nudCountDown5_ValueChanged(sender As Object, e As EventArgs) Handles nudCountDown5.ValueChanged
        setCountDownVal(nudCountDown5.Value, 4)
    End Sub
    Private Sub nudCountDown6_ValueChanged(sender As Object, e As EventArgs) Handles nudCountDown6.ValueChanged
        setCountDownVal(nudCountDown6.Value, 5)
    End Sub
    ''' <summary>
    ''' Converts a count to seconds for one slot and writes the caption onto that slot's button. If
    ''' neither unit button is checked, the slot gets 0 seconds and an empty caption. A timerNo
    ''' outside 0 to 5 changes no button.
    ''' </summary>
    Public Sub setCountDownVal(val As Short, timerNo As Short)
        Dim valSec As ULong
        Dim setText As String = ""

        'タイマーに設定するカウントダウン秒数を格納する
        If rbtnCountDownrbtnMin.Checked Then
            ' In minute mode, 5 becomes 300 seconds with the caption "5分"; in second mode it stays
            ' 5 with "5秒".
            valSec = 60 * val
            setText = val & "分"
        ElseIf rbtnCountDownrbtnSec.Checked Then
            valSec = val
            setText = val & "秒"
        End If

        countDownTimer(timerNo).countDown_sec = valSec

        'ボタンに表示するテキストを格納する
        Select Case timerNo
            Case 0
                btnCountDown1.Text = setText
            Case 1
                btnCountDown2.Text = setText
            Case 2
                btnCountDown3.Text = setText
            Case 3
                btnCountDown4.Text = setText
            Case 4
                btnCountDown5.Text = setText
            Case 5
                btnCountDown6.Text = setText
        End Select

    End Sub
    ''' <summary>
    ''' Switching units raises CheckedChanged on both unit buttons, so all six slots are recomputed
    ''' twice; the last pass sees the settled selection.
    ''' </summary>
    Private Sub rbtnCountDownrbtnMin_CheckedChanged(sender As Object, e As EventArgs) Handles rbtnCountDownrbtnMin.CheckedChanged
            '×分　⇒　○秒　に切り替わたった時

        setCountDownVal_All()
    End Sub

    Private Sub rbtnCountDownrbtnSec_CheckedChanged(sender As Object, e As EventArgs) Handles rbtnCountDownrbtnSec.CheckedChanged
            '×分　⇒　○秒　に切り替わたった時
        setCountDownVal_All()
    End Sub

    ''' <summary>
    ''' Re-applies the current unit to all six count-down slots from their numeric boxes.
    ''' </summary>
    Private Sub setCountDownVal_All()
        setCountDownVal(nudCountDown1.Value, 0)
        setCountDownVal(nudCountDown2.Value, 1)
        setCountDownVal(nudCountDown3.Value, 2)
        setCountDownVal(nudCountDown4.Value, 3)
        setCountDownVal(nudCountDown5.Value, 4)
        setCountDownVal(nudCountDown6.Value, 5)
    End Sub

    ''' <summary>
    ''' Offers a copy effect only when the drag carries a file list, so other data cannot be dropped
    ''' on the button.
    ''' </summary>
    Private Sub btnSoundEntryCancel_DragEnter(sender As Object, e As DragEventArgs) _
Handles btnSoundEntryCancel.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' FileDrop data arrives as an array of full file paths.
    ''' </summary>
    Private Sub btnSoundEntryCancel_DragDrop(sender As Object, e As DragEventArgs) _
        Handles btnSoundEntryCancel.DragDrop

        Dim strArray As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, False),
                                              String())
    End Sub

    ''' <summary>
    ''' Lets the user pick one media file and stores its full path in every slot whose checkbox is
    ''' ticked. Clearing FileName first means no earlier pick is preselected, and the dialog opens
    ''' in the process's current directory.
    ''' </summary>
    Private Sub btnSoundEntry_Click(sender As Object, e As EventArgs) Handles btnSoundEntry.Click

        '初期表示するディレクトリ
        OpenFileDialog1.InitialDirectory = System.IO.Directory.GetCurrentDirectory()
        OpenFileDialog1.AddExtension = True
        'ダイアログボックスのタイトル
        OpenFileDialog1.Title = "サウンドファイルを開く"
        'ファイルフィルタ
        OpenFileDialog1.Filter = _
            "サウンド3ファイル(*.mp3;*.MP4;*.FLV;*.MOV)|*.mp3;*.MP4;*.FLV;*.MOV"
        '初期表示するファイル名使う場合
        OpenFileDialog1.FileName = ""
        'ダイアログボックスを表示する
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            '"OK"ボタンがクリックされたとき、選択されたファイルをサウンドファイルとして
            'ボタンに関連付け、タイマーのサウンドに格納する
            SoundEntry_sub(OpenFileDialog1.FileName)

        End If

    End Sub

    ''' <summary>
    ''' Writes an empty path into every checked slot in place of its sound.
    ''' </summary>
    Private Sub btnSoundEntryCancel_Click(sender As Object, e As EventArgs) Handles btnSoundEntryCancel.Click
        SoundEntry_sub("")
    End Sub

    ''' <summary>
    ''' Covers 20 slots: the track bar's start and end sounds, six hour-and-minute alarms, six
    ''' minute-only alarms, and six count-down timers. Every ticked box receives the same path, and
    ''' slots whose boxes are unticked keep their sounds.
    ''' </summary>
    Private Sub SoundEntry_sub(soundFile As String)
        '選択されていればbtnSoundEntryのサウンドを
        'タイマーに関連付け、タイマーのサウンドに格納する
        If cbxSoundEntry_TrackBarStart.Checked = True Then
            trackBackState.soundStart = soundFile
        End If
        If cbxSoundEntry_TrackBarEnd.Checked = True Then
            trackBackState.soundEnd = soundFile
        End If
        If cbxSoundEntry_TimerHHMM1.Checked = True Then
            TimerHHMM(0).sound = soundFile
        End If
        If cbxSoundEntry_TimerHHMM2.Checked = True Then
            TimerHHMM(1).sound = soundFile
        End If
        If cbxSoundEntry_TimerHHMM3.Checked = True Then
            TimerHHMM(2).sound = soundFile
        End If
        If cbxSoundEntry_TimerHHMM4.Checked = True Then
            TimerHHMM(3).sound = soundFile
        End If
        If cbxSoundEntry_TimerHHMM5.Checked = True Then
            TimerHHMM(4).sound = soundFile
        End If
        If cbxSoundEntry_TimerHHMM6.Checked = True Then
            TimerHHMM(5).sound = soundFile
        End If
        If cbxSoundEntry_TimerMM1.Checked = True Then
            TimerMM(0).sound = soundFile
        End If
        If cbxSoundEntry_TimerMM2.Checked = True Then
            TimerMM(1).sound = soundFile
        End If
        If cbxSoundEntry_TimerMM3.Checked = True Then
            TimerMM(2).sound = soundFile
        End If
        If cbxSoundEntry_TimerMM4.Checked = True Then
            TimerMM(3).sound = soundFile
        End If
        If cbxSoundEntry_TimerMM5.Checked = True Then
            TimerMM(4).sound = soundFile
        End If
        If cbxSoundEntry_TimerMM6.Checked = True Then
            TimerMM(5).sound = soundFile
        End If
        If cbxSoundEntry_CountDownTimer1.Checked = True Then
            countDownTimer(0).sound = soundFile
        End If
        If cbxSoundEntry_CountDownTimer2.Checked = True Then
            countDownTimer(1).sound = soundFile
        End If
        If cbxSoundEntry_CountDownTimer3.Checked = True Then
            countDownTimer(2).sound = soundFile
        End If
        If cbxSoundEntry_CountDownTimer4.Checked = True Then
            countDownTimer(3).sound = soundFile
        End If
        If cbxSoundEntry_CountDownTimer5.Checked = True Then
            countDownTimer(4).sound = soundFile
        End If
        If cbxSoundEntry_CountDownTimer6.Checked = True Then
            countDownTimer(5).sound = soundFile
        End If
    End Sub

    ''' <summary>
    ''' Loads the given path into the media player control. Errors are swallowed, so a missing file
    ''' or an uncreated window handle goes unreported.
    ''' </summary>
    Private Sub exeMP3(num As Short, soundFile As String)

        Try

            ' Invoke runs the assignment on the thread that owns the form and waits for it, so
            ' this can be called from a worker thread.
            Invoke(New MethodInvoker(Sub() AxWindowsMediaPlayer1.URL = soundFile))

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Ticking or unticking any sound-entry box loads that slot's current sound into the player,
    ''' letting the user hear what the slot holds.
    ''' </summary>
    Private Sub cbxSoundEntry_TrackBarStart_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_TrackBarStart.CheckedChanged
        exeMP3(0, trackBackState.soundStart)
    End Sub
    Private Sub cbxSoundEntry_TrackBarEnd_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_TrackBarEnd.CheckedChanged
        exeMP3(0, trackBackState.soundEnd)
    End Sub

    Private Sub cbxSoundEntry_CountDownTimer1_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_CountDownTimer1.CheckedChanged
        exeMP3(0, countDownTimer(0).sound)
    End Sub
    Private Sub cbxSoundEntry_CountDownTimer2_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_CountDownTimer2.CheckedChanged
        exeMP3(0, countDownTimer(1).sound)
    End Sub
    Private Sub cbxSoundEntry_CountDownTimer3_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_CountDownTimer3.CheckedChanged
        exeMP3(0, countDownTimer(2).sound)
    End Sub
    Private Sub cbxSoundEntry_CountDownTimer4_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_CountDownTimer4.CheckedChanged
        exeMP3(0, countDownTimer(3).sound)
    End Sub
    Private Sub cbxSoundEntry_CountDownTimer5_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_CountDownTimer5.CheckedChanged
        exeMP3(0, countDownTimer(4).sound)
    End Sub
    Private Sub cbxSoundEntry_CountDownTimer6_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_CountDownTimer6.CheckedChanged
        exeMP3(0, countDownTimer(5).sound)
    End Sub
    Private Sub cbxSoundEntry_TimerHHMM1_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_TimerHHMM1.CheckedChanged
        exeMP3(0, TimerHHMM(0).sound)
    End Sub
    Private Sub cbxSoundEntry_TimerHHMM2_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_TimerHHMM2.CheckedChanged
        exeMP3(0, TimerHHMM(1).sound)
    End Sub
    Private Sub cbxSoundEntry_TimerHHMM3_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_TimerHHMM3.CheckedChanged
        exeMP3(0, TimerHHMM(2).sound)
    End Sub
    Private Sub cbxSoundEntry_TimerHHMM4_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_TimerHHMM4.CheckedChanged
        exeMP3(0, TimerHHMM(3).sound)
    End Sub
    Private Sub cbxSoundEntry_TimerHHMM5_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_TimerHHMM5.CheckedChanged
        exeMP3(0, TimerHHMM(4).sound)
    End Sub
    Private Sub cbxSoundEntry_TimerHHMM6_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_TimerHHMM6.CheckedChanged
        exeMP3(0, TimerHHMM(5).sound)
    End Sub
    Private Sub cbxSoundEntry_TimerMM1_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_TimerMM1.CheckedChanged
        exeMP3(0, TimerMM(0).sound)
    End Sub
    Private Sub cbxSoundEntry_TimerMM2_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_TimerMM2.CheckedChanged
        exeMP3(0, TimerMM(1).sound)
    End Sub
    Private Sub cbxSoundEntry_TimerMM3_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_TimerMM3.CheckedChanged
        exeMP3(0, TimerMM(2).sound)
    End Sub
    Private Sub cbxSoundEntry_TimerMM4_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_TimerMM4.CheckedChanged
        exeMP3(0, TimerMM(3).sound)
    End Sub
    Private Sub cbxSoundEntry_TimerMM5_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_TimerMM5.CheckedChanged
        exeMP3(0, TimerMM(4).sound)
    End Sub
    Private Sub cbxSoundEntry_TimerMM6_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSoundEntry_TimerMM6.CheckedChanged
        exeMP3(0, TimerMM(5).sound)
    End Sub
End Class
