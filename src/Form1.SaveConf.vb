' Builds the form's saved settings as text, one line per setting: a key, then comma-separated
' values read from the form's controls and from the timer arrays and trackBackState. Boolean
' states are written by CStr as True or False, and numeric up-down values are written in their
' decimal text form. Keys come in a fixed order, so a reader can rely on both key and position.
' makeString_SaveConf returns the text through its ByRef argument and reports success as its
' Boolean result.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '///////////////////////////////////////////////////////////
    ' ラジオボタン
    '///////////////////////////////////////////////////////////

    'コントロールアレイ

    Private Function makeString_SaveConf(ByRef str As String) As Boolean
        ' The result starts as True, and only the Catch block turns it to False.
        makeString_SaveConf = True

        ' Every setting is appended here and joined with vbCrLf, so each key takes exactly one
        ' line of the output.
        Dim MySB As New System.Text.StringBuilder

        Try
            ' With funcNo equal to 3, this writes the line "funcNo,3".
            MySB.Append("funcNo," & CStr(funcNo) & vbCrLf)

            'タイマー
            MySB.Append("TimerHHMM1," & CStr(cbxTimerHHMM1.Checked) & "," & CStr(nudTimerHHMM1_Hour.Value) & "," & CStr(nudTimerHHMM1_Min.Value) & vbCrLf)
            ' Each TimerHHMM line holds the enabled flag, the hour and the minute. For example,
            ' checked at 7:30 gives "TimerHHMM2,True,7,30".
            MySB.Append("TimerHHMM2," & CStr(cbxTimerHHMM2.Checked) & "," & CStr(nudTimerHHMM2_Hour.Value) & "," & CStr(nudTimerHHMM2_Min.Value) & vbCrLf)
            MySB.Append("TimerHHMM3," & CStr(cbxTimerHHMM3.Checked) & "," & CStr(nudTimerHHMM3_Hour.Value) & "," & CStr(nudTimerHHMM3_Min.Value) & vbCrLf)
            MySB.Append("TimerHHMM4," & CStr(cbxTimerHHMM4.Checked) & "," & CStr(nudTimerHHMM4_Hour.Value) & "," & CStr(nudTimerHHMM4_Min.Value) & vbCrLf)
            MySB.Append("TimerHHMM5," & CStr(cbxTimerHHMM5.Checked) & "," & CStr(nudTimerHHMM5_Hour.Value) & "," & CStr(nudTimerHHMM5_Min.Value) & vbCrLf)
            MySB.Append("TimerHHMM6," & CStr(cbxTimerHHMM6.Checked) & "," & CStr(nudTimerHHMM6_Hour.Value) & "," & CStr(nudTimerHHMM6_Min.Value) & vbCrLf)

            '毎時タイマー
            MySB.Append("TimerMM1," & CStr(cbxTimerMM1.Checked) & "," & CStr(nudTimerMM1.Value) & vbCrLf)
            ' TimerMM lines hold only the enabled flag and one minute value, such as
            ' "TimerMM2,False,15".
            MySB.Append("TimerMM2," & CStr(cbxTimerMM2.Checked) & "," & CStr(nudTimerMM2.Value) & vbCrLf)
            MySB.Append("TimerMM3," & CStr(cbxTimerMM3.Checked) & "," & CStr(nudTimerMM3.Value) & vbCrLf)
            MySB.Append("TimerMM4," & CStr(cbxTimerMM4.Checked) & "," & CStr(nudTimerMM4.Value) & vbCrLf)
            MySB.Append("TimerMM5," & CStr(cbxTimerMM5.Checked) & "," & CStr(nudTimerMM5.Value) & vbCrLf)
            MySB.Append("TimerMM6," & CStr(cbxTimerMM6.Checked) & "," & CStr(nudTimerMM6.Value) & vbCrLf)

            'カウントダウン
            MySB.Append("CountDown1," & CStr(nudCountDown1.Value) & vbCrLf)
            ' Each countdown line carries a single numeric value with no flag.
            MySB.Append("CountDown2," & CStr(nudCountDown2.Value) & vbCrLf)
            MySB.Append("CountDown3," & CStr(nudCountDown3.Value) & vbCrLf)
            MySB.Append("CountDown4," & CStr(nudCountDown4.Value) & vbCrLf)
            MySB.Append("CountDown5," & CStr(nudCountDown5.Value) & vbCrLf)
            MySB.Append("CountDown6," & CStr(nudCountDown6.Value) & vbCrLf)

            'リピート
            MySB.Append("NumericUpDown1_Repeat," & CStr(NumericUpDown1_Repeat.Value) & vbCrLf)
            ' The repeat values are stored under the controls' own names as keys.
            MySB.Append("NumericUpDown2_Repeat," & CStr(NumericUpDown2_Repeat.Value) & vbCrLf)
            MySB.Append("NumericUpDown3_Repeat," & CStr(NumericUpDown3_Repeat.Value) & vbCrLf)
            MySB.Append("NumericUpDown4_Repeat," & CStr(NumericUpDown4_Repeat.Value) & vbCrLf)
            MySB.Append("NumericUpDown5_Repeat," & CStr(NumericUpDown5_Repeat.Value) & vbCrLf)
            MySB.Append("NumericUpDown6_Repeat," & CStr(NumericUpDown6_Repeat.Value) & vbCrLf)

            ' The two radio states go on separate lines rather than one combined line, each as
            ' True or False.
            MySB.Append("rbtnCountDownrbtnSec," & CStr(rbtnCountDownrbtnSec.Checked) & vbCrLf)
            MySB.Append("rbtnCountDownrbtnMin," & CStr(rbtnCountDownrbtnMin.Checked) & vbCrLf)

            'TrackBar
            MySB.Append("TrackBar," & _
                        CStr(nudStartDelay.Value) & "," & _
                        CStr(nudTrackBarVal.Value) & "," & _
                        CStr(rbtnTrackBarMinit.Checked) & "," & _
                        CStr(rbtnTrackBarSec.Checked) & vbCrLf)

            'ストップウォッチ
            MySB.Append("StopWatchLog," & tbxStopWatchLog1.Text & "," & _
                        tbxStopWatchLog2.Text & "," & _
                        tbxStopWatchLog3.Text & "," & _
                        tbxStopWatchLog4.Text & vbCrLf)

            'タイマースタートタイプ
            MySB.Append("rbtnStartType," & _
                        CStr(rbtnStartType_Normal.Checked) & "," & _
                        CStr(rbtnStartType_Delay.Checked) & "," & _
                        CStr(rbtnStartType_Auto.Checked) & vbCrLf)
            ' Holds one value, unlike the StartTypeHHMMSS line that follows, which packs hour,
            ' minute and second into three fields in that order.
            MySB.Append("StartTypeDelay," & CStr(nudStartTypeDelay.Value) & vbCrLf)
            MySB.Append("StartTypeHHMMSS," & _
                        CStr(nudStartTypeHH.Value) & "," & _
                        CStr(nudStartTypeMM.Value) & "," & _
                        CStr(nudStartTypeSS.Value) & vbCrLf)

            ' The font and style are stored as list positions, not names, so reloading depends on
            ' the lists keeping the same order. An index of -1, meaning no selection, is written
            ' as "-1".
            MySB.Append("ScheduleFont," & _
                        CStr(lbxFont_Schedule.SelectedIndex) & "," & _
                        CStr(lbxStyle_Schedule.SelectedIndex) & "," & _
                        CStr(nudFontSize_Schedule.Value) & "," & _
                        CStr(nudFontR_Schedule.Value) & "," & _
                        CStr(nudFontG_Schedule.Value) & "," & _
                        CStr(nudFontB_Schedule.Value) & vbCrLf)

            ' The marker colour is written as three fields in R, G, B order.
            MySB.Append("ScheduleMaker," & _
                        CStr(nudMakerR_Schedule.Value) & "," & _
                        CStr(nudMakerG_Schedule.Value) & "," & _
                        CStr(nudMakerB_Schedule.Value) & vbCrLf)

            ' Uses the same six-field layout as ScheduleFont: font index, style index, size, then
            ' R, G, B.
            MySB.Append("TimeFont," & _
                        CStr(lbxFont_Time.SelectedIndex) & "," & _
                        CStr(lbxStyle_Time.SelectedIndex) & "," & _
                        CStr(nudFontSize_Time.Value) & "," & _
                        CStr(nudFontR_Time.Value) & "," & _
                        CStr(nudFontG_Time.Value) & "," & _
                        CStr(nudFontB_Time.Value) & vbCrLf)

            ' Eight flags in the fixed order 0, 1, 2, 3, 10, 11, 12, 13. Only their position tells
            ' which mode each flag belongs to.
            MySB.Append("rbtnDispTimeNow_Mode," & _
                        CStr(rbtnDispTimeNow_Mode0.Checked) & "," & _
                        CStr(rbtnDispTimeNow_Mode1.Checked) & "," & _
                        CStr(rbtnDispTimeNow_Mode2.Checked) & "," & _
                        CStr(rbtnDispTimeNow_Mode3.Checked) & "," & _
                        CStr(rbtnDispTimeNow_Mode10.Checked) & "," & _
                        CStr(rbtnDispTimeNow_Mode11.Checked) & "," & _
                        CStr(rbtnDispTimeNow_Mode12.Checked) & "," & _
                        CStr(rbtnDispTimeNow_Mode13.Checked) & vbCrLf)

            'sound
            MySB.Append("timerTrackBack.soundStart," & trackBackState.soundStart & vbCrLf)
            ' Sound values are joined as they are, with no CStr and no quoting, so their text goes
            ' straight into the line.
            MySB.Append("timerTrackBack.soundEnd," & trackBackState.soundEnd & vbCrLf)

            'sound
            MySB.Append("TimerHHMM.sound," & _
                        TimerHHMM(0).sound & "," & _
                        TimerHHMM(1).sound & "," & _
                        TimerHHMM(2).sound & "," & _
                        TimerHHMM(3).sound & "," & _
                        TimerHHMM(4).sound & "," & _
                        TimerHHMM(5).sound & vbCrLf)

            'sound
            MySB.Append("TimerMM.sound," & _
                        TimerMM(0).sound & "," & _
                        TimerMM(1).sound & "," & _
                        TimerMM(2).sound & "," & _
                        TimerMM(3).sound & "," & _
                        TimerMM(4).sound & "," & _
                        TimerMM(5).sound & vbCrLf)

            'sound
            MySB.Append("countDownTimer.sound," & _
                        countDownTimer(0).sound & "," & _
                        countDownTimer(1).sound & "," & _
                        countDownTimer(2).sound & "," & _
                        countDownTimer(3).sound & "," & _
                        countDownTimer(4).sound & "," & _
                        countDownTimer(5).sound & vbCrLf)

            ' This key takes its value from cbxFormPopUp_Alarm, the same control the
            ' cbxFormPopUp_Alarm line reads below, so both lines carry the same flag.
            MySB.Append("cbxMsgBox_Alarm," & CStr(cbxFormPopUp_Alarm.Checked) & vbCrLf)

            ' The alarm background colour is written as three fields in R, G, B order.
            MySB.Append("nudMsg_Alarm_Back," & _
                        CStr(nudMsg_Alarm_BackR.Value) & "," & _
                        CStr(nudMsg_Alarm_BackG.Value) & "," & _
                        CStr(nudMsg_Alarm_BackB.Value) & vbCrLf)

            MySB.Append("cbxFormPopUp_Alarm," & CStr(cbxFormPopUp_Alarm.Checked) & vbCrLf)


            ' str is assigned only after every append has succeeded, so the caller never receives
            ' partly built text.
            str = MySB.ToString
        Catch ex As Exception
            ' Any exception while building the text ends up here. The function then returns False,
            ' and str keeps whatever value it held before the call.
            makeString_SaveConf = False
        End Try


    End Function

End Class
