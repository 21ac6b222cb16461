' Restores form settings from a comma-separated configuration text and maintains a time-sorted
' schedule list of at most 99 entries. loadString_Conf walks the text line by line and uses the
' first field of each line as a key to pick which controls, timer sound fields or colour values
' receive the remaining fields. The schedule buttons edit the shared schedule state: list holds
' the entries, dataNum counts them and dataNo is the cursor. Every schedule edit finishes by
' calling dispEntryData_Schedule, which clamps the cursor, updates the Up/Down buttons and fills
' the input controls. dataNum must therefore be updated before that call.
Imports System.Runtime.Serialization.Formatters.Binary

Imports ToolDcatBase.Lang.ToolDcatBase_Lang
Imports ToolDcatBase.License
Imports ToolDcatBase.clsMovMhdExtract
Imports ToolDcatBase.PropVariant
Imports System.Runtime.InteropServices.Marshal
Imports AxWMPLib
Imports ToolDcatBase
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each line has the form key,field1,field2,... and lines whose key matches no case, including
    ''' empty lines, are ignored. For example, "TimerMM2,True,15" checks cbxTimerMM2 and sets
    ''' nudTimerMM2 to 15. Boolean and numeric fields rely on Visual Basic's implicit string
    ''' conversion.
    ''' </summary>
    Private Function loadString_Conf(str As String) As Boolean
        ' Lines must be separated by CR LF. A text using bare LF stays one long line whose first
        ' field matches at most one key.
        Dim lines() As String = Split(str, vbNewLine)
        Dim words() As String
        Dim lineNo As Int16
        Dim ret As Boolean = True

        Try
            For lineNo = 0 To lines.Length - 1
                ' Fields are not quoted, so a value such as a stop-watch label or a sound path
                ' cannot itself contain a comma.
                words = Split(lines(lineNo), ",")

                ' Each case reads a fixed number of fields. A line with fewer fields throws
                ' IndexOutOfRangeException, which ends the whole load in the Catch below.
                Select Case words(0)
                    Case "funcNo"
                        funcNo = words(1)
                        setFunc(funcNo)
                    Case "TimerHHMM1"
                        ' A Checked value must convert from text such as "True" or "False". A
                        ' NumericUpDown value outside the control's Minimum..Maximum throws, and
                        ' every later line is then skipped.
                        cbxTimerHHMM1.Checked = words(1)
                        nudTimerHHMM1_Hour.Value = words(2)
                        nudTimerHHMM1_Min.Value = words(3)
                    Case "TimerHHMM2"
                        cbxTimerHHMM2.Checked = words(1)
                        nudTimerHHMM2_Hour.Value = words(2)
                        nudTimerHHMM2_Min.Value = words(3)
                    Case "TimerHHMM3"
                        cbxTimerHHMM3.Checked = words(1)
                        nudTimerHHMM3_Hour.Value = words(2)
                        nudTimerHHMM3_Min.Value = words(3)
                    Case "TimerHHMM4"
                        cbxTimerHHMM4.Checked = words(1)
                        nudTimerHHMM4_Hour.Value = words(2)
                        nudTimerHHMM4_Min.Value = words(3)
                    Case "TimerHHMM5"
                        cbxTimerHHMM5.Checked = words(1)
                        nudTimerHHMM5_Hour.Value = words(2)
                        nudTimerHHMM5_Min.Value = words(3)
                    Case "TimerHHMM6"
                        cbxTimerHHMM6.Checked = words(1)
                        nudTimerHHMM6_Hour.Value = words(2)
                        nudTimerHHMM6_Min.Value = words(3)

                    Case "TimerMM1"
                        cbxTimerMM1.Checked = words(1)
                        nudTimerMM1.Value = words(2)
                    Case "TimerMM2"
                        cbxTimerMM2.Checked = words(1)
                        nudTimerMM2.Value = words(2)
                    Case "TimerMM3"
                        cbxTimerMM3.Checked = words(1)
                        nudTimerMM3.Value = words(2)
                    Case "TimerMM4"
                        cbxTimerMM4.Checked = words(1)
                        nudTimerMM4.Value = words(2)
                    Case "TimerMM5"
                        cbxTimerMM5.Checked = words(1)
                        nudTimerMM5.Value = words(2)
                    Case "TimerMM6"
                        cbxTimerMM6.Checked = words(1)
                        nudTimerMM6.Value = words(2)

                    Case "CountDown1"
                        nudCountDown1.Value = words(1)
                    Case "CountDown2"
                        nudCountDown2.Value = words(1)
                    Case "CountDown3"
                        nudCountDown3.Value = words(1)
                    Case "CountDown4"
                        nudCountDown4.Value = words(1)
                    Case "CountDown5"
                        nudCountDown5.Value = words(1)
                    Case "CountDown6"
                        nudCountDown6.Value = words(1)

                    Case "rbtnCountDownrbtnMin"
                        ' The two radio buttons are restored from separate lines. When they share
                        ' a group, checking one clears the other, so the later line decides the
                        ' result.
                        rbtnCountDownrbtnMin.Checked = words(1)
                    Case "rbtnCountDownrbtnSec"
                        rbtnCountDownrbtnSec.Checked = words(1)

                    Case "TrackBar"
                        nudStartDelay.Value = words(1)
                        nudTrackBarVal.Value = words(2)
                        rbtnTrackBarMinit.Checked = words(3)
                        rbtnTrackBarSec.Checked = words(4)
                    Case "StopWatchLog"
                        tbxStopWatchLog1.Text = words(1)
                        tbxStopWatchLog2.Text = words(2)
                        tbxStopWatchLog3.Text = words(3)
                        tbxStopWatchLog4.Text = words(4)
                    'StartType
                    Case "rbtnStartType"
                        rbtnStartType_Normal.Checked = words(1)
                        rbtnStartType_Delay.Checked = words(2)
                        rbtnStartType_Auto.Checked = words(3)
                    Case "StartTypeDelay"
                        nudStartTypeDelay.Value = words(1)
                    Case "StartTypeHHMMSS"
                        nudStartTypeHH.Value = words(1)
                        nudStartTypeMM.Value = words(2)
                        nudStartTypeSS.Value = words(3)
                    'schedule
                    Case "ScheduleFont"
                        ' SelectedIndex must be -1 or less than the list box's item count,
                        ' otherwise the assignment throws. Integer.Parse also throws on
                        ' non-numeric text.
                        lbxFont_Schedule.SelectedIndex = Integer.Parse(words(1))
                        lbxStyle_Schedule.SelectedIndex = Integer.Parse(words(2))
                        nudFontSize_Schedule.Value = Integer.Parse(words(3))
                        nudFontR_Schedule.Value = Integer.Parse(words(4))
                        nudFontG_Schedule.Value = Integer.Parse(words(5))
                        nudFontB_Schedule.Value = Integer.Parse(words(6))
                    Case "ScheduleMaker"
                        nudMakerR_Schedule.Value = Integer.Parse(words(1))
                        nudMakerG_Schedule.Value = Integer.Parse(words(2))
                        nudMakerB_Schedule.Value = Integer.Parse(words(3))
                    '時刻表示
                    Case "TimeFont"
                        lbxFont_Time.SelectedIndex = Integer.Parse(words(1))
                        lbxStyle_Time.SelectedIndex = Integer.Parse(words(2))
                        nudFontSize_Time.Value = Integer.Parse(words(3))
                        nudFontR_Time.Value = Integer.Parse(words(4))
                        nudFontG_Time.Value = Integer.Parse(words(5))
                        nudFontB_Time.Value = Integer.Parse(words(6))
                    Case "rbtnDispTimeNow_Mode"
                        rbtnDispTimeNow_Mode0.Checked = words(1)
                        rbtnDispTimeNow_Mode1.Checked = words(2)
                        rbtnDispTimeNow_Mode2.Checked = words(3)
                        rbtnDispTimeNow_Mode3.Checked = words(4)
                        rbtnDispTimeNow_Mode10.Checked = words(5)
                        rbtnDispTimeNow_Mode11.Checked = words(6)
                        rbtnDispTimeNow_Mode12.Checked = words(7)
                        rbtnDispTimeNow_Mode13.Checked = words(8)
                    'サウンド
                    Case "timerTrackBack.soundStart"
                        ' Sound settings go into timer state fields rather than controls, so they
                        ' have no visible effect until the timers use them.
                        trackBackState.soundStart = words(1)
                    Case "timerTrackBack.soundEnd"
                        trackBackState.soundEnd = words(1)
                    Case "TimerHHMM.sound"
                        ' The six sound fields for the six HH:MM timers come from fields 1 to 6 of
                        ' a single line, in array order.
                        TimerHHMM(0).sound = words(1)
                        TimerHHMM(1).sound = words(2)
                        TimerHHMM(2).sound = words(3)
                        TimerHHMM(3).sound = words(4)
                        TimerHHMM(4).sound = words(5)
                        TimerHHMM(5).sound = words(6)
                    Case "TimerMM.sound"
                        TimerMM(0).sound = words(1)
                        TimerMM(1).sound = words(2)
                        TimerMM(2).sound = words(3)
                        TimerMM(3).sound = words(4)
                        TimerMM(4).sound = words(5)
                        TimerMM(5).sound = words(6)
                    Case "countDownTimer.sound"
                        countDownTimer(0).sound = words(1)
                        countDownTimer(1).sound = words(2)
                        countDownTimer(2).sound = words(3)
                        countDownTimer(3).sound = words(4)
                        countDownTimer(4).sound = words(5)
                        countDownTimer(5).sound = words(6)
                    'リピート
                    Case "NumericUpDown1_Repeat"
                        NumericUpDown1_Repeat.Value = Int32.Parse(words(1))
                    Case "NumericUpDown2_Repeat"
                        NumericUpDown2_Repeat.Value = Int32.Parse(words(1))
                    Case "NumericUpDown3_Repeat"
                        NumericUpDown3_Repeat.Value = Int32.Parse(words(1))
                    Case "NumericUpDown4_Repeat"
                        NumericUpDown4_Repeat.Value = Int32.Parse(words(1))
                    Case "NumericUpDown5_Repeat"
                        NumericUpDown5_Repeat.Value = Int32.Parse(words(1))
                    Case "NumericUpDown6_Repeat"
                        NumericUpDown6_Repeat.Value = Int32.Parse(words(1))
                    Case "cbxMsgBox_Alarm"
                        ' The keys "cbxMsgBox_Alarm" and "cbxFormPopUp_Alarm" both set
                        ' cbxFormPopUp_Alarm. Whichever appears later in the text wins.
                        cbxFormPopUp_Alarm.Checked = words(1)
                    Case "nudMsg_Alarm_Back"
                        nudMsg_Alarm_BackR.Value = Int32.Parse(words(1))
                        nudMsg_Alarm_BackG.Value = Int32.Parse(words(2))
                        nudMsg_Alarm_BackB.Value = Int32.Parse(words(3))
                    Case "cbxFormPopUp_Alarm"
                        cbxFormPopUp_Alarm.Checked = words(1)
                End Select
            Next

        Catch ex As Exception
            ' Settings applied before the failing line remain in place. False tells the caller the
            ' load stopped partway.
            ret = False
        End Try
        Return ret
    End Function

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        MsgBox(LicenseInfo.SoftWareName & vbCrLf & "Ver." & LicenseInfo.Ver & vbCrLf & LicenseInfo.CopyLight)
    End Sub

    Private Sub btnScheduleUP_Click(sender As Object, e As EventArgs) Handles btnScheduleUP.Click
        ' No bounds check is done here. dispEntryData_Schedule clamps dataNo back into the valid
        ' range and disables the button at the edge.
        schedule.dataNo += 1
        dispEntryData_Schedule()
    End Sub

    Private Sub btnScheduleDown_Click(sender As Object, e As EventArgs) Handles btnScheduleDown.Click
        schedule.dataNo -= 1
        dispEntryData_Schedule()
    End Sub

    ''' <summary>
    ''' Builds an entry from the input controls and inserts it so the list stays in ascending order
    ''' of total100mSec.
    ''' </summary>
    Private Sub btnSchedule_Entry_Click(sender As Object, e As EventArgs) Handles btnSchedule_Entry.Click
        'リストへ登録
        Dim ii As Int16
        Dim posi As Int16

        ' 99 is the capacity. When it is reached the count is pinned at 99 and nothing is
        ' inserted.
        If 99 <= schedule.dataNum Then
            schedule.dataNum = 99
            MsgBox("登録数　オーバー")
            btnScheduleUP.Enabled = False
        Else
            Dim wk As New ScheduleEntry
            wk.hh = nudSchedule_HH.Value
            wk.mm = nudSchedule_MM.Value
            ' Seconds are stored as tenths, so 12.5 seconds in the input becomes 125.
            wk.ssX10 = nudSchedule_SS.Value * 10
            ' The total is in 100 ms units. For example, 1 h 2 min 3.5 s gives 36000 + 1200 + 35 =
            ' 37235.
            wk.total100mSec = wk.hh * 36000 + wk.mm * 600 + wk.ssX10
            wk.mes = tbxSchedule_Mes.Text
            ' The pending sound file is attached to this entry and cleared a few lines later, so
            ' the next entry does not inherit it.
            wk.soundFile = schedule.soundFile

            '挿入位置 検索
            posi = schedule.dataNum
            For ii = 0 To (schedule.dataNum - 1)
                If wk.total100mSec < schedule.list(ii).total100mSec Then
                    posi = ii
                    Exit For
                End If
            Next
            '挿入位置より後をスライド ⇒値を引き継ぐ
            For ii = (schedule.dataNum - 1) To posi Step -1
                schedule.list(ii + 1) = schedule.list(ii)
            Next

            ' The cursor moves to the new entry so the display that follows shows it.
            schedule.dataNo = posi
            schedule.list(schedule.dataNo) = wk
            schedule.soundFile = ""
            schedule.dataNum += 1
            btnScheduleUP.Enabled = True
        End If
        ' The list text is redrawn before the cursor display, which looks the entry up in that
        ' text.
        dispScheduleList(False)
        dispEntryData_Schedule()
    End Sub

    ''' <summary>
    ''' Removes the entry under the cursor by moving every later entry down one slot, then clears
    ''' the last slot. For example, with dataNum 3 and dataNo 0, slot 0 takes slot 1, slot 1 takes
    ''' slot 2, slot 2 is cleared and dataNum becomes 2.
    ''' </summary>
    Private Sub btnSchedule_Del_Click(sender As Object, e As EventArgs) Handles btnSchedule_Del.Click
        Dim ii As Integer
        Dim nodeNo As Integer
        '削除
        If 0 < schedule.dataNum Then
            nodeNo = schedule.dataNo
            ' When the cursor is on the last entry this loop runs zero times, and only the
            ' clearing below takes effect.
            For ii = nodeNo To (schedule.dataNum - 2)
                schedule.list(ii) = schedule.list(ii + 1)
            Next ii
            schedule.list(schedule.dataNum - 1).hh = Nothing
            schedule.list(schedule.dataNum - 1).mm = Nothing
            schedule.list(schedule.dataNum - 1).ssX10 = Nothing
            schedule.list(schedule.dataNum - 1).total100mSec = Nothing
            schedule.list(schedule.dataNum - 1).mes = ""
            schedule.list(schedule.dataNum - 1).soundFile = ""
            schedule.dataNum -= 1

            dispScheduleList(False)

            ' After deletion the cursor steps back to the preceding entry and is held at 0 for the
            ' first entry.
            schedule.dataNo -= 1
            If schedule.dataNo < 0 Then
                schedule.dataNo = 0

            End If
            dispEntryData_Schedule()
        End If
    End Sub

    Private Sub btnSchedule_DelAll_Click(sender As Object, e As EventArgs) Handles btnSchedule_DelAll.Click
        del_ScheduleData_All()
    End Sub

    ''' <summary>
    ''' Clears all 100 slots, indexes 0 to 99, including the alarmExe flag. It then resets the
    ''' count, cursor, input controls and list text.
    ''' </summary>
    Private Sub del_ScheduleData_All()
        Dim ii As Int16

        For ii = 0 To 99
            schedule.list(ii).hh = Nothing
            schedule.list(ii).mm = Nothing
            schedule.list(ii).ssX10 = Nothing
            schedule.list(ii).total100mSec = Nothing
            schedule.list(ii).mes = ""
            schedule.list(ii).soundFile = ""
            schedule.list(ii).alarmExe = False
        Next

        schedule.dataNo = 0
        schedule.dataNum = 0
        rtbxScheduleList.Text = ""
        nudSchedule_HH.Value = 0
        nudSchedule_MM.Value = 0
        nudSchedule_SS.Value = 0
        tbxSchedule_Mes.Text = ""

        dispEntryData_Schedule()
    End Sub

    ''' <summary>
    ''' Keeps dataNo within 0..dataNum-1 and enables Up/Down accordingly. Only the in-range branch
    ''' copies the entry into the input controls. For example, with dataNum 3 and dataNo 3 the
    ''' cursor becomes 2 and Up is disabled, but the inputs keep their previous values.
    ''' </summary>
    Private Sub dispEntryData_Schedule()
        If schedule.dataNo < 0 Then
            schedule.dataNo = 0
            btnScheduleUP.Enabled = True
            btnScheduleDown.Enabled = False
        ElseIf (schedule.dataNum - 1) < schedule.dataNo Then
            schedule.dataNo = schedule.dataNum - 1
            ' On an empty list, dataNum - 1 is -1, so the cursor is forced back to 0 to stay a
            ' valid index.
            If schedule.dataNum = 0 Then
                schedule.dataNo = 0
            End If
            btnScheduleUP.Enabled = False
            btnScheduleDown.Enabled = True
        Else
            btnScheduleUP.Enabled = True
            btnScheduleDown.Enabled = True

            nudSchedule_HH.Value = schedule.list(schedule.dataNo).hh
            nudSchedule_MM.Value = schedule.list(schedule.dataNo).mm
            ' Tenths are converted back to seconds, so 125 shows as 12.5.
            nudSchedule_SS.Value = schedule.list(schedule.dataNo).ssX10 / 10
            tbxSchedule_Mes.Text = schedule.list(schedule.dataNo).mes
        End If

        Dim scheduleStr As String
        ' The time text is built from the slot under the cursor even after clamping. A cleared
        ' slot formats as 00:00:00.0, and 1 h 2 min 3.5 s formats as 01:02:03.5.
        ' dispScheduleList_setCursol receives this text.
        scheduleStr = schedule.list(schedule.dataNo).hh.ToString("D2") & ":" &
                      schedule.list(schedule.dataNo).mm.ToString("D2") & ":" &
                      (schedule.list(schedule.dataNo).ssX10 / 10).ToString("00.0")
        dispScheduleList_setCursol(scheduleStr)

    End Sub

End Class
