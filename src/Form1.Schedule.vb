' Runs a list of timed alarms on the form. Each entry holds an offset from the start, both as hh,
' mm and ssX10 and as total100mSec. The start button resets a Stopwatch, works out each entry's
' wall-clock time, clears the fired flags and sets dataNo to 0. On each Timer4 tick, elapsed time
' in tenths of a second is compared with every entry: an entry that is due fires once, colours the
' form, plays a sound on its own thread and advances dataNo. The flags flgCount and flgWait in the
' shared schedule object hold the run state that the buttons and the tick handler share. Entries
' are written to and read from tab-separated text through saveSchedule and loadSchedule, and the
' remaining handlers rebuild font and colour settings from their controls.
Imports System.ComponentModel
Imports System.IO
Imports System.Threading
Imports System.Media
Imports System.Text
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub dispScheduleList(flgExe As Boolean)
        Dim i As Short
        Dim buf As New StringBuilder
        rtbxScheduleList.ForeColor = schedule.colLabelFont
        rtbxScheduleList.Font = schedule.fontLabl
        '------------------------------------------------------------------------------
        For i = 0 To schedule.dataNum - 1
            ' Each row starts with the entry's offset as hh:mm:ss.s; ssX10 holds seconds times
            ' ten, so a stored 154 is shown as "15.4".
            buf.Append(schedule.list(i).hh.ToString("D2") & ":" & schedule.list(i).mm.ToString("D2") & ":" & (schedule.list(i).ssX10 / 10).ToString("00.0") & "  ")
            'タイマ実行中はスケージュール時刻を格納
            Dim strTimebuf As String
            ' While running, the column shows the wall-clock time set by calcScheduleTime, to the
            ' whole second; otherwise a placeholder plus a tab keeps the columns in line.
            If flgExe Then
                strTimebuf = schedule.list(i).scheduleTime.Hour.ToString("00") & ":" _
                     & schedule.list(i).scheduleTime.Minute.ToString("00") & ":" _
                     & schedule.list(i).scheduleTime.Second.ToString("00")
            Else
                strTimebuf = "---" & vbTab
            End If
            ' A leading "S " marks entries that have their own sound file; three spaces keep
            ' unmarked rows the same width.
            If schedule.list(i).soundFile = "" Then
                buf.Append("   " & strTimebuf & vbTab & schedule.list(i).mes & vbCrLf)
            Else
                buf.Append("S " & strTimebuf & vbTab & schedule.list(i).mes & vbTab & vbCrLf)
            End If
        Next i
        rtbxScheduleList.BackColor = SystemColors.Window
        rtbxScheduleList.Text = buf.ToString
        ' Start is only enabled while there is at least one entry, so a run never begins with an
        ' empty list.
        If schedule.dataNum = 0 Then
            btnSchedule_Start.Enabled = False
        Else
            btnSchedule_Start.Enabled = True
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub dispScheduleList_setCursol(str As String)
        ' Clears any earlier highlight by painting the whole text in the window colour and
        ' scrolling to the top, then highlights the first match of str in the marker colour.
        With rtbxScheduleList
            .SelectAll()
            .SelectionBackColor = SystemColors.Window
            .SelectionStart = 0
            .ScrollToCaret()
            ' Find returns -1 when there is no match; on a match it selects the found text, so the
            ' colour below applies to the match only.
            If .Find(str) <> -1 Then
                .SelectionBackColor = schedule.colMaker
                .ScrollToCaret()
            End If
        End With
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub btnSchedule_Sound_Click(sender As Object, e As EventArgs) Handles btnSchedule_Sound.Click
        ' The chosen path goes into schedule.soundFile, but Timer4_Tick overwrites that field with
        ' the due entry's soundFile each time an alarm fires.
        OpenFileDialog1.InitialDirectory = Directory.GetCurrentDirectory()
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.Title = "サウンドファイルを開く"
        OpenFileDialog1.Filter = "サウンド3ファイル(*.mp3;*.MP4;*.FLV;*.MOV)|*.mp3;*.MP4;*.FLV;*.MOV"
        ' Cleared so that the previous choice is not offered again as the default name.
        OpenFileDialog1.FileName = ""
        '-----------------------------------------------------------------------
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            schedule.soundFile = OpenFileDialog1.FileName
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        ' The body runs only while a run is active; while paused, the stopwatch is stopped, so the
        ' shown time stays fixed and the alarm check below is skipped.
        If schedule.flgCount Then
            'Timer実行中
            Dim scheduleTimerNow As ULong
            ' Dividing ticks by ticks-per-tenth-second gives elapsed time in the same 100 ms unit
            ' as total100mSec; the conversion to ULong rounds the quotient, so with 10,000,000
            ' ticks per second, 12,345,678 ticks gives 12 (1.2 s).
            scheduleTimerNow = sw_Schedule.ElapsedTicks / (Stopwatch.Frequency / 10)
            ' Minutes are the units divided by 600; the remainder divided by 10 gives seconds with
            ' one decimal, so 754 units show as "1:15.4".
            Me.lblscheduleTime.Text = Truncate(scheduleTimerNow / 600) & ":" _
                                & (Truncate(scheduleTimerNow Mod 600) / 10).ToString("00.0")
            '----------------------------------------------------------------------------------
            Call dispForm2_Schedule(scheduleTimerNow, schedule.list(schedule.dataNo))
            '----------------------------------------------------------------------------------
            If Not schedule.flgWait Then
                'Timer中 ＆ 項目走行中(代行中でない)
                Dim i As Short
                ' Every entry is scanned, not only the one at dataNo, so several overdue entries
                ' can fire in one tick; alarmExe keeps each from firing twice in a run.
                For i = 0 To schedule.dataNum - 1
                    ' For example, an entry with total100mSec 754 fires on the first tick at which
                    ' elapsed time reaches 754.
                    If (schedule.list(i).total100mSec <= scheduleTimerNow) And (Not schedule.list(i).alarmExe) Then
                        'TimerがAlarm時間を経過 ＆ 当該Alarmが未実行
                        schedule.list(i).alarmExe = True
                        'アラームを上げる
                        Me.BackColor = alarmCol
                        Me.pnlDateTime.BackColor = alarmCol
                        Me.lblTimeNow.BackColor = alarmCol
                        'アラーム実行中をPopUP
                        If Me.cbxFormPopUp_Alarm.Checked Then
                            ' Restoring the window and switching TopMost on and then off brings it
                            ' to the front without keeping it pinned above other windows.
                            Me.WindowState = FormWindowState.Normal
                            Me.TopMost = True
                            Me.TopMost = False
                        End If
                        'アラーム解除カウント
                        alarmCount = 3
                        'サウンドの読み込み(readメソッドのアクセスを向上を図る)
                        schedule.soundFile = schedule.list(schedule.dataNo).soundFile
                        'アラームスレット起動
                        Dim alarmThread As New Thread(AddressOf alarm_schedule)
                        ' Playing on a separate thread keeps the tick handler from waiting on the
                        ' sound; alarm_schedule reads the shared schedule.soundFile, which was
                        ' just copied from the entry at dataNo rather than from entry i.
                        alarmThread.Start()
                        'ポインタを次へ
                        schedule.dataNo += 1
                        '次項目の表示
                        Call dispEntryData_Schedule()
                        '最終項目走行中？
                        If i = schedule.dataNum - 1 Then
                            ' Firing the last index ends the run, so later ticks skip all alarm
                            ' checks.
                            schedule.flgCount = False
                            lblscheduleTime.Visible = False
                            btnSchedule_Start.Text = "実行"
                        End If
                    End If
                Next i
                'アラームの上がりっぱなし抑止(アラームカウント制)
                alarmCount -= 1
                ' alarmCount is set to 3 when an alarm fires and is lowered on every tick, the
                ' firing tick included, so the alarm colour lasts until it reaches 0 two ticks
                ' later.
                If alarmCount <= 0 Then
                    ' Held at zero so that ticks with no alarm don't push it further below zero.
                    alarmCount = 0
                    'アラームを下げる
                    Me.BackColor = SystemColors.ControlLight
                    Me.pnlDateTime.BackColor = SystemColors.ControlLight
                    Me.lblTimeNow.BackColor = SystemColors.ControlLight
                End If
            End If
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub dispForm2_Schedule(val_100mSec As ULong, scheduleData As ScheduleEntry)
        '現在時刻の表示
        Form2.lblscheduleTime.Text = Truncate(val_100mSec / 600) & ":" _
                                    & (Truncate(val_100mSec Mod 600) / 10).ToString("00.0")
        '次メッセージ内容の表示
        Form2.lblScheduleNextMes.Text = scheduleData.mes
        '次実行時間の表示
        Form2.lblScheduleNextTime.Text = Truncate(scheduleData.total100mSec / 600) & ":" _
                        & (Truncate(scheduleData.total100mSec Mod 600) / 10).ToString("00.0")
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Sub alarm_schedule()
        ' With no sound file set, the system asterisk sound is played instead.
        If "" = schedule.soundFile Then
            SystemSounds.Asterisk.Play()
        Else
            ' exeMP3 swallows any failure in assigning the URL, so a bad path gives silence, not an
            ' error.
            exeMP3(0, schedule.soundFile)
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub calcScheduleTime(startTime As DateTime)
        '処理
        Dim i As Short
        ' Loops over list.Length rather than dataNum, so unused slots get a time as well;
        ' total100mSec * 100 turns tenths into milliseconds, so 754 becomes 75,400 ms after
        ' startTime.
        For i = 0 To schedule.list.Length - 1
            schedule.list(i).scheduleTime = startTime.AddMilliseconds((schedule.list(i).total100mSec * 100))
        Next i
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub btnSchedule_Start_Click(sender As Object, e As EventArgs) Handles btnSchedule_Start.Click
        ' One button with three states: idle (neither flag set) starts a run, counting pauses it,
        ' paused resumes it. The state where flgWait is set but flgCount is not matches no branch
        ' and does nothing.
        If Not schedule.flgCount And Not schedule.flgWait Then
            ' Reset before Start, so elapsed time counts from zero for this run.
            sw_Schedule.Reset()
            sw_Schedule.Start()
            ' Now() is read right after the stopwatch starts, so the listed wall-clock times line
            ' up with the stopwatch's zero.
            Call calcScheduleTime(Now())   '各項目の実行予定時刻を求める
            Call dispScheduleList(True)
            '-------------------------------------------------------------
            Dim i As Short
            ' Clearing every fired flag lets each entry fire again in the new run.
            For i = 0 To schedule.dataNum - 1
                schedule.list(i).alarmExe = False
            Next i
            schedule.flgCount = True
            btnSchedule_Stop.Enabled = True
            btnSchedule_Start.Text = "一時停止"
            '-------------------------------------------------------------
            schedule.dataNo = 0
            '次項目の表示
            Call dispEntryData_Schedule()
            '-------------------------------------------------------------
            Me.lblscheduleTime.Location = New Point(Me.pnlscheduleTimer_Dataentry.Location.X, Me.pnlscheduleTimer_Dataentry.Location.Y)
            ' The timer label is given the data-entry panel's position and size, so it covers that
            ' panel while the run lasts.
            Me.lblscheduleTime.Size = New Size(Me.pnlscheduleTimer_Dataentry.Size.Width, Me.pnlscheduleTimer_Dataentry.Size.Height)
            Me.lblscheduleTime.Visible = True
            ' Form2 is refreshed and shown as a second display, which Timer4_Tick updates through
            ' dispForm2_Schedule.
            Call Form2.setDispDesin()
            Form2.Show()
        ElseIf schedule.flgCount And Not schedule.flgWait Then
            ' Stopping the stopwatch freezes the elapsed time, so time spent paused is not counted
            ' toward any entry.
            sw_Schedule.Stop()
            schedule.flgWait = True
            btnSchedule_Start.Text = "再開"
        ElseIf schedule.flgCount And schedule.flgWait Then
            sw_Schedule.Start()
            schedule.flgWait = False
            btnSchedule_Start.Text = "一時停止"
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub btnSchedule_Stop_Click(sender As System.Object, e As System.EventArgs) Handles btnSchedule_Stop.Click
        ' The stopwatch is stopped but not reset; the next Start resets it and clears the fired
        ' flags.
        sw_Schedule.Stop()
        schedule.flgCount = False
        schedule.flgWait = False
        btnSchedule_Stop.Enabled = False
        btnSchedule_Start.Text = "実行"
        btnSchedule_Start.Enabled = True
        Me.lblscheduleTime.Visible = False
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub btnEnd_Click(sender As Object, e As EventArgs) Handles btnEnd.Click
        Me.Close()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub nudFontR_ValueChanged(sender As Object, e As EventArgs) Handles nudFontR_Schedule.ValueChanged
        ' The colour is rebuilt from all three R, G and B controls, so a change to any one of them
        ' updates it; FromArgb throws for a value outside 0–255.
        schedule.colLabelFont = Color.FromArgb(nudFontR_Schedule.Value, nudFontG_Schedule.Value, nudFontB_Schedule.Value)
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub nudFontG_ValueChanged(sender As Object, e As EventArgs) Handles nudFontG_Schedule.ValueChanged
        schedule.colLabelFont = Color.FromArgb(nudFontR_Schedule.Value, nudFontG_Schedule.Value, nudFontB_Schedule.Value)
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub nudFontB_ValueChanged(sender As Object, e As EventArgs) Handles nudFontB_Schedule.ValueChanged
        schedule.colLabelFont = Color.FromArgb(nudFontR_Schedule.Value, nudFontG_Schedule.Value, nudFontB_Schedule.Value)
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub lbxFont_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbxFont_Schedule.SelectedIndexChanged
        ' The font name, style and size handlers all rebuild the whole font through setFontLabel.
        Call setFontLabel()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub lbxStyle_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbxStyle_Schedule.SelectedIndexChanged
        Call setFontLabel()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub nudFontSize_ValueChanged(sender As Object, e As EventArgs) Handles nudFontSize_Schedule.ValueChanged
        Call setFontLabel()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub setFontLabel()
        ' Style indices 0–3 map to regular, bold, italic, and bold italic; any other index,
        ' including -1 when nothing is selected, leaves fontLabl unchanged.
        Select Case lbxStyle_Schedule.SelectedIndex
            Case 0
                schedule.fontLabl = New Font(listFont(lbxFont_Schedule.SelectedIndex), nudFontSize_Schedule.Value)
            Case 1
                schedule.fontLabl = New Font(listFont(lbxFont_Schedule.SelectedIndex), nudFontSize_Schedule.Value, FontStyle.Bold)
            Case 2
                schedule.fontLabl = New Font(listFont(lbxFont_Schedule.SelectedIndex), nudFontSize_Schedule.Value, FontStyle.Italic)
            Case 3
                schedule.fontLabl = New Font(listFont(lbxFont_Schedule.SelectedIndex), nudFontSize_Schedule.Value, FontStyle.Bold Or FontStyle.Italic)
            Case Else
        End Select
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub tbxMeasure_DelLog_Click(sender As Object, e As EventArgs) Handles tbxMeasure_DelLog.Click
        tbxStopWatchLog.Text = ""
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub btnWriteSchedule_Click(sender As Object, e As EventArgs) Handles btnWriteSchedule.Click
        ' The text is built through the ByRef argument before the dialog opens; the Boolean that
        ' saveSchedule returns is not checked.
        Dim str As String = ""
        Try
            saveSchedule(str)
            ' Files are kept in a Dat folder under the current directory.
            SaveFileDialog1.InitialDirectory = Directory.GetCurrentDirectory() & "\Dat"
            SaveFileDialog1.Title = "スケジュール　データファイルの保存"
            SaveFileDialog1.AddExtension = True
            SaveFileDialog1.Filter = "スケジュール　データファイル(*.dat)|*.dat"
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Any exception from the dialog or from writing the file is reported as a failed
                ' save by the Catch below.
                LicenseInfo.saveData(SaveFileDialog1.FileName, str)
                '-----------------------------------------------------------------------------
                lblMesScheduleFile.Text = "保存完了"
            Else
                ' Cancelling clears any earlier status message.
                lblMesScheduleFile.Text = ""
            End If
        Catch ex As Exception
            lblMesScheduleFile.Text = "保存失敗"
        End Try
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub btnReadSchedule_Click(sender As Object, e As EventArgs) Handles btnReadSchedule.Click
        '-----------------------------------------------------------------------
        Dim str As String = ""
        Try
            ' Uses the same Dat folder that btnWriteSchedule_Click saves into.
            OpenFileDialog1.InitialDirectory = Directory.GetCurrentDirectory() & "\Dat"
            OpenFileDialog1.Title = "スケジュール　データファイルを開く"
            OpenFileDialog1.AddExtension = True
            OpenFileDialog1.Filter = "スケジュール　データファイル(*.dat)|*.dat"
            OpenFileDialog1.FileName = ""
            '-----------------------------------------------------------------------
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                '-------------------------------------------------------------------
                Call LicenseInfo.loadData(OpenFileDialog1.FileName, str)
                '-------------------------------------------------------------------
                lblMesScheduleFile.Text = If(loadSchedule(str), "読み出し完了", "読み出し失敗")
                '-------------------------------------------------------------------
                Call dispScheduleList(False)
            Else
                lblMesScheduleFile.Text = ""
            End If
        Catch ex As Exception
            ' An exception from the dialog, from loadData or from redrawing the list lands here; a
            ' parse failure inside loadSchedule is reported through its False result instead.
            lblMesScheduleFile.Text = "読み出し失敗"
        End Try
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Function saveSchedule(ByRef str As String) As Boolean
        Dim i As Short
        Dim buf As New StringBuilder
        Try
            For i = 0 To schedule.dataNum - 1
                ' One CRLF-ended line per entry, with six tab-separated fields: hh, mm, ssX10,
                ' total100mSec, soundFile, mes. loadSchedule splits on these same separators, so a
                ' message containing a tab or CRLF would be read back as different fields.
                buf.Append(schedule.list(i).hh & vbTab & schedule.list(i).mm & vbTab & schedule.list(i).ssX10 & vbTab & schedule.list(i).total100mSec & vbTab & schedule.list(i).soundFile & vbTab & schedule.list(i).mes & vbCrLf)
            Next i
            str = buf.ToString
        Catch ex As Exception
            Return False
        End Try
        '-----------------------------------------------------------------------
        Return True
    End Function
    '-----------------------------------------------------------------------------------------------------------------------
    Private Function loadSchedule(ByRef str As String) As Boolean
        Try
            ' Because every saved line ends in CRLF, the split leaves a final empty element, which
            ' ends the loop below.
            Dim buf() As String = Split(str, vbCrLf)
            Dim buf2() As String
            Dim i As Short
            '------------------------------------------------------------------
            For i = 0 To buf.Length - 1
                buf2 = Split(buf(i), vbTab)
                ' The first empty line ends reading, and i then equals the number of entries read.
                If "" = buf2(0) Then Exit For
                '--------------------------------------------------------------
                schedule.list(i).hh = Int32.Parse(buf2(0)) '// Int32.Parseは整数型文字列を整数型に変換する
                schedule.list(i).mm = Int32.Parse(buf2(1))
                schedule.list(i).ssX10 = Int32.Parse(buf2(2))
                schedule.list(i).total100mSec = UInt64.Parse(buf2(3)) '// Uint64.Parseは正整数型文字列を正整数型に変換する
                schedule.list(i).soundFile = buf2(4)
                schedule.list(i).mes = buf2(5)
            Next i
            ' If no empty line is met, the For loop leaves i at buf.Length, which is then taken as
            ' the count.
            schedule.dataNum = i
            '--------------------------------------------------------------
            If schedule.dataNum > 1 Then
                Me.btnScheduleUP.Enabled = True
                Me.btnScheduleDown.Enabled = True
            Else
                Me.btnScheduleUP.Enabled = False
                Me.btnScheduleDown.Enabled = False
            End If
            '--------------------------------------------------------------
            For i = schedule.dataNum To schedule.list.Length - 1
                schedule.list(i).hh = 0
                schedule.list(i).mm = 0
                schedule.list(i).ssX10 = 0
                schedule.list(i).total100mSec = 0
                schedule.list(i).soundFile = ""
                schedule.list(i).mes = ""
            Next i
        Catch ex As Exception
            Return False
        End Try
        '-----------------------------------------------------------------------
        Return True
    End Function
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub nudSchedulemakerR_ValueChanged(sender As Object, e As EventArgs) Handles nudMakerR_Schedule.ValueChanged
        ' colMaker is the highlight colour that dispScheduleList_setCursol uses for the matched
        ' text.
        schedule.colMaker = Color.FromArgb(nudMakerR_Schedule.Value, nudMakerG_Schedule.Value, nudMakerB_Schedule.Value)
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub nudSchedulemakerG_ValueChanged(sender As Object, e As EventArgs) Handles nudMakerG_Schedule.ValueChanged
        schedule.colMaker = Color.FromArgb(nudMakerR_Schedule.Value, nudMakerG_Schedule.Value, nudMakerB_Schedule.Value)
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub nudSchedulemakerB_ValueChanged(sender As Object, e As EventArgs) Handles nudMakerB_Schedule.ValueChanged
        schedule.colMaker = Color.FromArgb(nudMakerR_Schedule.Value, nudMakerG_Schedule.Value, nudMakerB_Schedule.Value)
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub dispMsg_Alarm(str As String)
        ' The message box is modal and appears only when the alarm pop-up option is checked.
        If Me.cbxFormPopUp_Alarm.Checked Then
            '-----------------------------------------------------------------------
            MsgBox(str, MsgBoxStyle.OkOnly, "アラーム")
            '-----------------------------------------------------------------------
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub nudMsg_Alarm_BackR_ValueChanged(sender As Object, e As EventArgs) Handles nudMsg_Alarm_BackR.ValueChanged
        ' alarmCol is the form colour that Timer4_Tick applies when an alarm fires.
        alarmCol = Color.FromArgb(nudMsg_Alarm_BackR.Value, nudMsg_Alarm_BackG.Value, nudMsg_Alarm_BackB.Value)
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub nudMsg_Alarm_BackG_ValueChanged(sender As Object, e As EventArgs) Handles nudMsg_Alarm_BackG.ValueChanged
        alarmCol = Color.FromArgb(nudMsg_Alarm_BackR.Value, nudMsg_Alarm_BackG.Value, nudMsg_Alarm_BackB.Value)
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub nudMsg_Alarm_BackB_ValueChanged(sender As Object, e As EventArgs) Handles nudMsg_Alarm_BackB.ValueChanged
        alarmCol = Color.FromArgb(nudMsg_Alarm_BackR.Value, nudMsg_Alarm_BackG.Value, nudMsg_Alarm_BackB.Value)
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only on an explicit Dispose; the base Dispose runs in every
            ' case because it sits in the Finally block.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
