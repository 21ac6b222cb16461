' Builds the main window, keeps its clock display running and saves the settings when it closes.
' The constructor sizes the shared arrays: three tick guards, six slots for each kind of timer,
' and the font list. Form1_Load then fills the font and style lists, creates the Sound, Dat and
' Log folders, sets the defaults, reads the encrypted tmt.cnf and the license file, and starts
' four 1 ms timers. Timer2_Tick redraws the title, the clock text (through getStringDateNow) and
' the alarm blinking driven by alarmCount. setFunc chooses the one feature panel shown under the
' clock, and Form1_Closing writes the settings back to the same tmt.cnf.
Imports System.IO
Imports System.Threading
Imports System.Media
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Security.Cryptography
Imports System.ComponentModel
Imports ToolDcatBase


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates the shared arrays before InitializeComponent, so they exist before any
    ''' designer-wired handler can touch them. VB array bounds are upper indexes, so New X(5) {}
    ''' holds six slots (0 to 5), one per countdown button 1 to 6, and New TickGuard(2) {} holds
    ''' three.
    ''' </summary>
    Public Sub New()
        LicenseInfo = New ToolDcatBase.License()
        funcNo = 0
        dispSetting = False
        ' Three guard entries, indexes 0 to 2; Form1_Load clears their busy flags before the
        ' timers start.
        infoTimer = New TickGuard(2) {}
        ' This sizing is provisional: Form1_Load replaces listFont with an array cut to the number
        ' of usable fonts.
        listFont = New String(500) {}
        flgTimerHHMM_Enable = False
        flgTimerHH_Enable = False
        countDownEndTime = New DateTime(59) {}
        TimerHHMM = New _TimerHHMM(5) {}
        TimerMM = New _TimerMM(5) {}
        ' These slots stay empty until Form1_Load puts a stopwatch in each one.
        sw_CountDown = New Stopwatch(5) {}
        countDownTimer = New _CountDownTimer(5) {}
        ' Started once here and never stopped in this file, so it measures time from the moment
        ' the form was constructed.
        MainStopwatch = Stopwatch.StartNew()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Stops every timer and the media player first, so no tick handler runs while the settings are
    ''' being saved. It then saves the settings that makeString_SaveConf builds, encrypted into
    ''' tmt.cnf in the current directory, which is the file Form1_Load reads back at startup.
    ''' </summary>
    Private Sub Form1_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        '終了時処理
        'timer stop
        Timer1.Stop()
        Timer2.Stop()
        Timer3.Stop()
        Timer4.Stop()

        AxWindowsMediaPlayer1.Ctlcontrols.stop()

        Dim stConf As String = ""
        makeString_SaveConf(stConf)

        Dim filePath As String
        ' The path comes from the current working directory, not the executable's folder, so the
        ' file lands wherever the process was started from.
        filePath = Directory.GetCurrentDirectory + "\tmt.cnf"
        LicenseInfo.saveConf_Encry(filePath, stConf, password_Conf)

    End Sub

    ''' <summary>
    ''' The order of steps matters: the list boxes must be filled before setTimeFont reads their
    ''' selections, the controls get their defaults before the saved config is loaded, and the
    ''' timers start only after every flag and stopwatch they use exists.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'ライセンス再チェック
        With LicenseInfo
            .SoftWareName = "時計測"
            .Ver = "0.20"
            .CopyLight = "contact@clock.example"
            .Trialcount = 20
            .Authentication = False
            ' These two settings give a window that can't be resized or maximized, which setFunc
            ' relies on because it sets the window size itself.
            Me.FormBorderStyle = FormBorderStyle.FixedSingle
            Me.MaximizeBox = False
        End With
        AxWindowsMediaPlayer1.settings.autoStart = True
        tbxStopWatchLog.ReadOnly = True
        rtbxScheduleList.ReadOnly = True

        'フォント取得、セット
        Dim ifc As New System.Drawing.Text.InstalledFontCollection()
        Dim fonts As System.Drawing.FontFamily() = ifc.Families
        Dim maxlist As Int16
        maxlist = 0

        ' Scratch buffer with 1001 slots; it keeps only fonts that have a Regular style and a
        ' non-empty name, and it is then copied into a listFont cut to the exact count.
        Dim templistFont(1000) As String
        For Each item In fonts
            If item.IsStyleAvailable(FontStyle.Regular) Then
                If "" <> item.Name Then
                    templistFont(maxlist) = item.Name
                    maxlist += 1
                End If
            End If
        Next
        ' If no font qualifies, maxlist is 0 and ReDim listFont(-1) gives an empty array, so the
        ' copy loop below does not run.
        ReDim listFont(maxlist - 1)

        Dim cnt As Int16
        For cnt = 0 To listFont.Length - 1
            listFont(cnt) = templistFont(cnt)
        Next

        ' Both font list boxes get listFont in the same order, so a list box SelectedIndex can be
        ' used directly as an index into listFont, as setTimeFont does.
        lbxFont_Schedule.Items.AddRange(listFont)
        lbxFont_Schedule.SetSelected(101, True)
        lbxFont_Time.Items.AddRange(listFont)
        lbxFont_Time.SetSelected(101, True)

        ' The order of these four entries must match Case 0 to 3 in setTimeFont: normal, bold,
        ' italic, bold plus italic.
        lbxStyle_Schedule.Items.Add("Nomal")
        lbxStyle_Schedule.Items.Add("Bold")
        lbxStyle_Schedule.Items.Add("Italic")
        lbxStyle_Schedule.Items.Add(" BoldItalic")
        lbxStyle_Schedule.SetSelected(0, True)
        nudFontSize_Schedule.Value = 10

        lbxStyle_Time.Items.Add("Nomal")
        lbxStyle_Time.Items.Add("Bold")
        lbxStyle_Time.Items.Add("Italic")
        lbxStyle_Time.Items.Add(" BoldItalic")
        lbxStyle_Time.SetSelected(0, True)
        nudFontSize_Time.Value = 28

        rbtnDispTimeNow_Mode0.Checked = True

        ' Each slot gets a stopwatch that is created and at once stopped, so later code can call
        ' Start, Reset or Elapsed on it without a null check.
        For cnt = 0 To sw_CountDown.Length - 1
            sw_CountDown(cnt) = Stopwatch.StartNew()
            sw_CountDown(cnt).Stop()
        Next
        For cnt = 0 To countDownTimer.Length - 1
            countDownTimer(cnt).flgCountDown = False
            countDownTimer(cnt).flgWait = False
        Next

        sw_TrackBar = Stopwatch.StartNew()
        sw_TrackBar.Stop()

        ' Creates the Sound, Dat and Log folders under the current directory if they are missing;
        ' Directory.CreateDirectory does nothing if the folder already exists.
        Dim path As String = ""

        path = Directory.GetCurrentDirectory + "\Sound"
        If Directory.Exists(path) = False Then
            Directory.CreateDirectory(path)
        End If

        'フォルダ作成
        path = Directory.GetCurrentDirectory + "\Dat"
        If Directory.Exists(path) = False Then
            Directory.CreateDirectory(path)
        End If

        path = Directory.GetCurrentDirectory + "\Log"
        If Directory.Exists(path) = False Then
            Directory.CreateDirectory(path)
        End If

        ' Default lengths for the six countdown buttons; the unit radio button below chooses
        ' minutes.
        nudCountDown1.Value = 1
        nudCountDown2.Value = 3
        nudCountDown3.Value = 5
        nudCountDown4.Value = 15
        nudCountDown5.Value = 30
        nudCountDown6.Value = 60
        rbtnCountDownrbtnMin.Checked = True

        btnSetting.Text = "設定画面"

        ' Clears the running and waiting flags of all six countdown slots before any tick can read
        ' them.
        setCountDownTimer()

        rbtnTrackBarMinit.Checked = True
        setTrackBar()

        rbtnStartType_Normal.Checked = True

        tbxStopWatchLog1.MaxLength = 18
        tbxStopWatchLog2.MaxLength = 18
        tbxStopWatchLog3.MaxLength = 18
        tbxStopWatchLog4.MaxLength = 18

        schedule.dataNo = 0
        schedule.dataNum = 0

        ' Sizes the schedule list to SCHEDULE_DATAMAX + 1 entries before del_ScheduleData_All
        ' clears them.
        ReDim schedule.list(SCHEDULE_DATAMAX)
        del_ScheduleData_All()

        btnScheduleUP.Enabled = False
        btnScheduleDown.Enabled = False
        btnSchedule_Start.Enabled = True
        btnSchedule_Stop.Enabled = False

        lblscheduleTime.Visible = False

        sw_Schedule = Stopwatch.StartNew()


        schedule.flgCount = False
        schedule.flgWait = False

        tbxSchedule_Mes.MaxLength = 25

        lblMesScheduleFile.Text = ""
        'READ CONFIG
        Dim stConf As String = ""
        path = Directory.GetCurrentDirectory + "\tmt.cnf"
        ' The settings are read only after every default above is set, so values applied from the
        ' file take the place of those defaults.
        LicenseInfo.loadConf_Encry(path, stConf, password_Conf)
        loadString_Conf(stConf)

        'ユーザー定義関数設定処理
        setFunc(funcNo)

        'READ license
        path = Directory.GetCurrentDirectory + "\tmt.lic"

        ' meTitle is the prefix that Timer2_Tick puts before the date on every tick, so the trial
        ' or error marker added below stays in the title even where Me.Text is not set here.
        meTitle = LicenseInfo.SoftWareName + "  ( Ver." + LicenseInfo.Ver + ")"
        If LicenseInfo.loadLicenseFile(path, password_Conf) Then

            If LicenseInfo.isTrial Then
                meTitle += "  [試用版] "
            Else
                meTitle += "  "
            End If
            Me.Text = meTitle
        Else
            MsgBox("ライセンスの異常", , "警告")
            btnUP.Enabled = False
            btnDown.Enabled = False
            btnSetting.Enabled = False
            meTitle += "  [異常] "
        End If

        infoTimer(0).busy = False
        infoTimer(1).busy = False
        infoTimer(2).busy = False

        ' Windows Forms timers tick on the UI thread, so these handlers run between other UI
        ' messages, one at a time, and never at the same moment as each other.
        Timer1.Interval = 1
        Timer2.Interval = 1
        Timer3.Interval = 1
        Timer4.Interval = 1

        Timer1.Start()
        Timer2.Start()
        Timer3.Start()
        Timer4.Start()

        pnlDateTime.Location = New System.Drawing.Point(0, 0)
        ' AllowDrop must be True on each control listed in the DragEnter and DragDrop handlers, or
        ' Windows Forms never raises those events for it.
        cbxSoundEntry_TrackBarStart.AllowDrop = True
        cbxSoundEntry_TrackBarEnd.AllowDrop = True

        cbxSoundEntry_TimerHHMM1.AllowDrop = True
        cbxSoundEntry_TimerHHMM2.AllowDrop = True
        cbxSoundEntry_TimerHHMM3.AllowDrop = True
        cbxSoundEntry_TimerHHMM4.AllowDrop = True
        cbxSoundEntry_TimerHHMM5.AllowDrop = True
        cbxSoundEntry_TimerHHMM6.AllowDrop = True

        cbxSoundEntry_TimerMM1.AllowDrop = True
        cbxSoundEntry_TimerMM2.AllowDrop = True
        cbxSoundEntry_TimerMM3.AllowDrop = True
        cbxSoundEntry_TimerMM4.AllowDrop = True
        cbxSoundEntry_TimerMM5.AllowDrop = True
        cbxSoundEntry_TimerMM6.AllowDrop = True

        cbxSoundEntry_CountDownTimer1.AllowDrop = True
        cbxSoundEntry_CountDownTimer2.AllowDrop = True
        cbxSoundEntry_CountDownTimer3.AllowDrop = True
        cbxSoundEntry_CountDownTimer4.AllowDrop = True
        cbxSoundEntry_CountDownTimer5.AllowDrop = True
        cbxSoundEntry_CountDownTimer6.AllowDrop = True

        btnSoundEntry.AllowDrop = True
        pnlSoundSetting.AllowDrop = True

        gbxSound_TrackBar.AllowDrop = True
        gbxSound_TimerHHMM.AllowDrop = True
        gbxTimerCountDown.AllowDrop = True
        GbxTimerMM.AllowDrop = True

        setTimeFont()

    End Sub

    ''' <summary>
    ''' Builds the clock label font from three selections: the face from listFont at the font list
    ''' index, the size from nudFontSize_Time, and the style from the style list index (0 to 3, in
    ''' the order added in Form1_Load). The color comes from the three RGB spinners, each of which
    ''' must stay within 0 to 255 for Color.FromArgb.
    ''' </summary>
    Private Sub setTimeFont()
        '時間表示用のフォントセット処理
        Select Case lbxStyle_Time.SelectedIndex
            Case 0
                lblTimeNow.Font = New System.Drawing.Font(listFont(lbxFont_Time.SelectedIndex), nudFontSize_Time.Value)
            Case 1
                lblTimeNow.Font = New System.Drawing.Font(listFont(lbxFont_Time.SelectedIndex), nudFontSize_Time.Value, FontStyle.Bold)
            Case 2
                lblTimeNow.Font = New System.Drawing.Font(listFont(lbxFont_Time.SelectedIndex), nudFontSize_Time.Value, FontStyle.Italic)
            Case 3
                lblTimeNow.Font = New System.Drawing.Font(listFont(lbxFont_Time.SelectedIndex), nudFontSize_Time.Value, FontStyle.Bold Or FontStyle.Italic)
        End Select
        lblTimeNow.ForeColor = System.Drawing.Color.FromArgb(nudFontR_Time.Value, nudFontG_Time.Value, nudFontB_Time.Value)
    End Sub

    ''' <summary>
    ''' Shows the copy cursor only when the drag carries files. For any other data the effect is
    ''' None, so Windows Forms does not raise DragDrop, and the DragDrop handler only ever sees file
    ''' drops.
    ''' </summary>
    Private Sub pnlSoundSetting_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles _
          pnlSoundSetting.DragEnter, _
    btnSoundEntry.DragEnter, _
    gbxSound_TrackBar.DragEnter, _
    gbxSound_TimerHHMM.DragEnter, _
    gbxTimerCountDown.DragEnter, _
    GbxTimerMM.DragEnter, _
    cbxSoundEntry_TrackBarStart.DragEnter, _
    cbxSoundEntry_TrackBarEnd.DragEnter, _
    cbxSoundEntry_TimerHHMM1.DragEnter, _
    cbxSoundEntry_TimerHHMM2.DragEnter, _
    cbxSoundEntry_TimerHHMM3.DragEnter, _
    cbxSoundEntry_TimerHHMM4.DragEnter, _
    cbxSoundEntry_TimerHHMM5.DragEnter, _
    cbxSoundEntry_TimerHHMM6.DragEnter, _
    cbxSoundEntry_TimerMM1.DragEnter, _
    cbxSoundEntry_TimerMM2.DragEnter, _
    cbxSoundEntry_TimerMM3.DragEnter, _
    cbxSoundEntry_TimerMM4.DragEnter, _
    cbxSoundEntry_TimerMM5.DragEnter, _
    cbxSoundEntry_TimerMM6.DragEnter, _
    cbxSoundEntry_CountDownTimer1.DragEnter, _
    cbxSoundEntry_CountDownTimer2.DragEnter, _
    cbxSoundEntry_CountDownTimer3.DragEnter, _
    cbxSoundEntry_CountDownTimer4.DragEnter, _
    cbxSoundEntry_CountDownTimer5.DragEnter, _
    cbxSoundEntry_CountDownTimer6.DragEnter


        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub




    Private Sub pnlSoundSetting_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles _
        pnlSoundSetting.DragDrop, _
         btnSoundEntry.DragDrop, _
         gbxSound_TrackBar.DragDrop, _
         gbxSound_TimerHHMM.DragDrop, _
         cbxSoundEntry_TrackBarStart.DragDrop, _
        gbxTimerCountDown.DragDrop, _
    GbxTimerMM.DragDrop, _
        cbxSoundEntry_TrackBarEnd.DragDrop, _
    cbxSoundEntry_TimerHHMM1.DragDrop, _
    cbxSoundEntry_TimerHHMM2.DragDrop, _
    cbxSoundEntry_TimerHHMM3.DragDrop, _
    cbxSoundEntry_TimerHHMM4.DragDrop, _
    cbxSoundEntry_TimerHHMM5.DragDrop, _
    cbxSoundEntry_TimerHHMM6.DragDrop, _
    cbxSoundEntry_TimerMM1.DragDrop, _
    cbxSoundEntry_TimerMM2.DragDrop, _
    cbxSoundEntry_TimerMM3.DragDrop, _
    cbxSoundEntry_TimerMM4.DragDrop, _
    cbxSoundEntry_TimerMM5.DragDrop, _
    cbxSoundEntry_TimerMM6.DragDrop, _
    cbxSoundEntry_CountDownTimer1.DragDrop, _
    cbxSoundEntry_CountDownTimer2.DragDrop, _
    cbxSoundEntry_CountDownTimer3.DragDrop, _
    cbxSoundEntry_CountDownTimer4.DragDrop, _
    cbxSoundEntry_CountDownTimer5.DragDrop, _
    cbxSoundEntry_CountDownTimer6.DragDrop


        ' Only the first dropped file is used. Its extension is lowercased, so "A.MP3" passes the
        ' check the same way "a.mp3" does.
        Dim files = CType(e.Data.GetData(DataFormats.FileDrop, False), String())
        If 0 < files.Length Then
            Dim extFile$ = Path.GetExtension(files(0)).ToLower
            If ".mp3" = extFile Or _
               ".mp4" = extFile Or _
               ".flv" = extFile Or _
               ".mov" = extFile Then
                SoundEntry_sub(files(0))
            Else
                MsgBox("サウンドファイルとして使用できません。" + vbCrLf + Path.GetFileName(files(0)), , "警告")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Puts every feature panel at the same point p, to the right of the clock panel, then moves
    ''' only the chosen one to just below the clock and sizes the window to fit the clock plus that
    ''' panel. The window width is the clock width + 12, so a panel at x = width + 22 falls outside
    ''' the visible area. For example, with a clock panel 300 wide the window is 312 wide and the
    ''' hidden panels sit at x = 322. A funcNo with no Case here leaves every panel hidden and the
    ''' window size unchanged.
    ''' </summary>
    Sub setFunc(ByVal funcNo As Int16)
        Dim p As New System.Drawing.Point(pnlDateTime.Width + 12 + 10, 0)       'タイトル表示横幅と画面横幅の調整

        pnlTimerHHMM.Location = p
        pnlSoundSetting.Location = p
        pnlTraclBar.Location = p
        pnlCountDownTimer_Set.Location = p
        pnlTimerCountDown.Location = p
        pnlTimerMM.Location = p
        pnlMeasure.Location = p
        pnlMesureStart.Location = p
        pnlscheduleTimer.Location = p
        pnlScheduleSetting.Location = p
        pnlDateTime_Setting.Location = p

        Select Case funcNo
            Case 0
                btnSetting.Enabled = True
                ' The 45 added to the height leaves room for the title bar and border around the
                ' client area.
                Me.Size = New System.Drawing.Size(pnlDateTime.Size.Width + 12, pnlDateTime.Size.Height + 45)
            Case 1
                btnSetting.Enabled = True
                Me.Size = New System.Drawing.Size(pnlDateTime.Width + 12, pnlDateTime.Height + pnlTimerHHMM.Size.Height + 45)
                pnlTimerHHMM.Location = New System.Drawing.Point(0, pnlDateTime.Height)
            Case 2
                btnSetting.Enabled = True
                Me.Size = New System.Drawing.Size(pnlDateTime.Width + 12, pnlDateTime.Height + pnlTimerCountDown.Size.Height + 45)
                pnlTimerCountDown.Location = New System.Drawing.Point(0, pnlDateTime.Height)
            Case 3
                btnSetting.Enabled = True
                Me.Size = New System.Drawing.Size(pnlDateTime.Width + 12, pnlDateTime.Height + pnlTimerMM.Size.Height + 45)
                pnlTimerMM.Location = New System.Drawing.Point(0, pnlDateTime.Height)
            Case 4
                btnSetting.Enabled = True
                Me.Size = New System.Drawing.Size(pnlDateTime.Width + 12, pnlDateTime.Height + pnlTraclBar.Size.Height + 45)
                pnlTraclBar.Location = New System.Drawing.Point(0, pnlDateTime.Height)
            Case 5
                btnSetting.Enabled = True
                ' Mode 5 stacks two panels: pnlMeasure goes under the clock and pnlMesureStart
                ' goes under pnlMeasure, so the window height adds both.
                Me.Size = New System.Drawing.Size(pnlDateTime.Width + 12, pnlDateTime.Height + pnlMeasure.Size.Height + pnlMesureStart.Height + 45)
                pnlMeasure.Location = New System.Drawing.Point(0, pnlDateTime.Height)
                pnlMesureStart.Location = New System.Drawing.Point(0, pnlMeasure.Location.Y + pnlMeasure.Height)
            Case 6
                btnSetting.Enabled = True
                Me.Size = New System.Drawing.Size(pnlDateTime.Width + 12, pnlDateTime.Height + pnlscheduleTimer.Size.Height + 45)
                pnlscheduleTimer.Location = New System.Drawing.Point(0, pnlDateTime.Height)
                ' Redraws the schedule list when this panel is shown, passing whether a schedule
                ' countdown is currently running.
                If schedule.flgCount Then
                    dispScheduleList(True)
                Else
                    dispScheduleList(False)
                End If
            Case 10
                btnSetting.Enabled = True
                Me.Size = New System.Drawing.Size(pnlDateTime.Width + 12, pnlDateTime.Height + pnlCountDownTimer_Set.Size.Height + 45)
                pnlCountDownTimer_Set.Location = New System.Drawing.Point(0, pnlDateTime.Height)
            Case 11
                btnSetting.Enabled = True
                Me.Size = New System.Drawing.Size(pnlDateTime.Width + 12, pnlDateTime.Height + pnlSoundSetting.Size.Height + 45)
                pnlSoundSetting.Location = New System.Drawing.Point(0, pnlDateTime.Height)
        End Select

    End Sub

    ''' <summary>
    ''' Returns all six countdown slots to idle: default button colors, a maximum of 1000 on each
    ''' length spinner, and running and waiting flags cleared. It is called at startup and from the
    ''' reset button.
    ''' </summary>
    Sub setCountDownTimer()
        btnCountDown1.BackColor = SystemColors.Control
        btnCountDown2.BackColor = SystemColors.Control
        btnCountDown3.BackColor = SystemColors.Control
        btnCountDown4.BackColor = SystemColors.Control
        btnCountDown5.BackColor = SystemColors.Control
        btnCountDown6.BackColor = SystemColors.Control

        nudCountDown1.Maximum = 1000
        nudCountDown2.Maximum = 1000
        nudCountDown3.Maximum = 1000
        nudCountDown4.Maximum = 1000
        nudCountDown5.Maximum = 1000
        nudCountDown6.Maximum = 1000

        Dim wcnt As Int32
        For wcnt = 0 To countDownTimer.Length - 1
            countDownTimer(wcnt).flgCountDown = False
            countDownTimer(wcnt).flgWait = False
        Next


    End Sub

    ''' <summary>
    ''' Returns the track-bar timer to idle: delay and main counters at zero, stopwatch reset,
    ''' inputs editable, flags cleared, range 0 to 60 in minutes.
    ''' </summary>
    Sub setTrackBar()
        tbxTrackBar_nokori.Text = 0
        trackBackState.valTimer_CountDelay_100mSec = 0
        trackBackState.valTimer_CountMain_100mSec = 0
        sw_TrackBar.Reset()
        sw_TrackBar.Stop()

        nudStartDelay.ReadOnly = False
        nudTrackBarVal.ReadOnly = False
        rbtnTrackBarMinit.Enabled = True
        rbtnTrackBarSec.Enabled = True

        trackBackState.flgWait = False
        trackBackState.flgCountMain = False
        trackBackState.flgCountDown = False

        lblTrackBarUNIT.Text = "(分)"
        btnStartTrackBar.Text = "スタート"

        ''ユーザー定義関数変数初期化処理
        trackBackState.trackBar_Max = 60
        trackBackState.trackBar_Min = 0
        TrackBar1.Minimum = trackBackState.trackBar_Min
        TrackBar1.Maximum = trackBackState.trackBar_Max
        lblTrackBarMax.Text = TrackBar1.Maximum
        lblTrackBarMin.Text = TrackBar1.Minimum
        ' The middle label is (60 + 0) / 2 = 30, and the tick frequency below is 60 / 10 = 6, so
        ' the bar shows ten tick spaces.
        lblTrackBar050.Text = (TrackBar1.Maximum + TrackBar1.Minimum) / 2

        TrackBar1.Value = 0
        TrackBar1.TickFrequency = TrackBar1.Maximum / 10
        TrackBar1.SmallChange = 1
        TrackBar1.LargeChange = 5

        tbxTrackBar_nokori.ReadOnly = True
        btnStartTrackBar.BackColor = SystemColors.Control
        pnlTraclBar.BackColor = SystemColors.Control

    End Sub

    Public Sub CalLimit(ByRef limitTime As DateTime, ByVal WaitSec As Int32)
        'limitTime に WaitSec秒後の時間をセットする
        ' For example, WaitSec = 90 at 10:00:00 gives 10:01:30.
        limitTime = DateAdd("s", WaitSec, Now())

    End Sub

    ''' <summary>
    ''' With an empty file name it falls back to the beep-only overload with the same count;
    ''' otherwise it passes the count and the file to exeMP3.
    ''' </summary>
    Public Sub exeAlarm(ByVal num As Int16, ByVal soundFile As String)
        'アラーム再生処理（MP3）_イベント内で呼び出すとタイマー停止

        'MP3ファイル指定がない場合
        If "" = soundFile Then
            exeAlarm(num)
            Exit Sub
        End If

        exeMP3(num, soundFile)
    End Sub

    ''' <summary>
    ''' Plays the system Asterisk sound num times, about one second apart, and calls
    ''' Application.DoEvents twice in each gap so the window keeps redrawing while the UI thread is
    ''' in Sleep. For num = 3 this takes about 3 seconds; num of 0 or less plays nothing. Any
    ''' exception stops the loop and is not reported.
    ''' </summary>
    Public Sub exeAlarm(ByVal num As Int16)
        Dim cnt As Int16
        Try
            For cnt = 0 To num - 1
                SystemSounds.Asterisk.Play()
                Thread.Sleep(500)           '音の間隔を空ける
                Application.DoEvents()
                Thread.Sleep(500)
                Application.DoEvents()
            Next

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Parses "hh:mm:ss" text with no date, which DateTime.Parse gives as that time on today's
    ''' date. For example, (7, 5, 0) builds "7:5:0", which is 07:05:00 today.
    ''' </summary>
    Function getLimit(ByVal hh As Int16, ByVal mm As Int16, ByVal ss As Int16) As DateTime
        Return DateTime.Parse(hh.ToString + ":" + mm.ToString + ":" + ss.ToString)
    End Function

    ''' <summary>
    ''' Runs once per tick and handles the display. alarmCount drives a blink: on each tick the
    ''' count picks a color and then drops by 1. Counts of 2-3, 8-9 and 14-15 paint the alarm color;
    ''' counts of 5-6 and 11-12 set only the form back to ControlLight, so the clock panel and label
    ''' keep the alarm color; counts of 1, 4, 7, 10 and 13 change nothing. Anything above 15 is
    ''' clamped to 15. Below 1, the count resets to 0 and all three colors are restored.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        '画面表示系定期処理

        'アラーム処理による背景色変更
        If (4 < alarmCount And alarmCount <= 6) Or _
           (10 < alarmCount And alarmCount <= 12) Then
            BackColor = SystemColors.ControlLight

        ElseIf (1 < alarmCount And alarmCount <= 3) Or _
               (7 < alarmCount And alarmCount <= 9) Or _
               (13 < alarmCount And alarmCount <= 15) Then
            BackColor = alarmCol
            pnlDateTime.BackColor = alarmCol
            lblTimeNow.BackColor = alarmCol


            If cbxFormPopUp_Alarm.Checked = True Then
                Me.WindowState = FormWindowState.Normal
                ' Setting TopMost to True and then at once to False brings the window to the front
                ' without leaving it always on top.
                Me.TopMost = True
                Me.TopMost = False
            End If
        ElseIf alarmCount < 1 Then
            ' At rest the count goes 0, then -1 after the decrement, then back to 0 on the next
            ' tick, so an idle clock repaints the normal colors on every tick.
            alarmCount = 0
            BackColor = SystemColors.ControlLight
            pnlDateTime.BackColor = SystemColors.ControlLight
            lblTimeNow.BackColor = SystemColors.ControlLight

        ElseIf 15 < alarmCount Then
            alarmCount = 15

        End If
        alarmCount -= 1

        System.Windows.Forms.Application.DoEvents()

        '再入時は何もしない  
        If infoTimer(1).busy = True Then
            Exit Sub
        Else
            infoTimer(0).busy = True
        End If

        ' mode starts at 0, so if no display radio button is checked the clock falls back to the
        ' 24-hour numeric format.
        Dim mode As Int16

        lblDateNow.Text = ""

        ' The title is rebuilt on every tick from meTitle, the date and the first character of the
        ' weekday name.
        Me.Text = meTitle + Now.Date + "  (" + WeekdayName(Weekday(Now, FirstDayOfWeek.Sunday), False, FirstDayOfWeek.System).Substring(0, 1) + ")"

        If rbtnDispTimeNow_Mode0.Checked Then
            mode = 0
        ElseIf rbtnDispTimeNow_Mode1.Checked Then
            mode = 1
        ElseIf rbtnDispTimeNow_Mode2.Checked Then
            mode = 2
        ElseIf rbtnDispTimeNow_Mode3.Checked Then
            mode = 3
        ElseIf rbtnDispTimeNow_Mode10.Checked Then
            mode = 10
        ElseIf rbtnDispTimeNow_Mode11.Checked Then
            mode = 11
        ElseIf rbtnDispTimeNow_Mode12.Checked Then
            mode = 12
        ElseIf rbtnDispTimeNow_Mode13.Checked Then
            mode = 13
        End If
        lblTimeNow.Text = getStringDateNow(mode)

        ' Form2 is used through its VB default instance; it gets a plain HH:mm:ss copy only while
        ' it is visible.
        If Form2.Visible Then
            Form2.lblTimeNow.Text = Format(Now, "HH:mm:ss")
        End If

        ' While the track bar is in its waiting state, the start button switches between yellow
        ' and the normal color on each tick, so it blinks at the timer rate.
        If trackBackState.flgWait Then
            If btnStartTrackBar.BackColor = Color.Yellow Then
                btnStartTrackBar.BackColor = SystemColors.Control
            Else
                btnStartTrackBar.BackColor = Color.Yellow
            End If
        End If

        infoTimer(0).busy = False        'TIMER処理内終了

    End Sub

    ''' <summary>
    ''' Formats the current time for display mode 0-3 (24-hour) or 10-13 (12-hour with AM/PM or
    ''' 午前/午後). In the numeric formats, {0,2:D0} right-aligns the hour in two characters, and
    ''' minutes and seconds are zero-padded, so 9:05:07 in mode 0 is " 9:05:07". In the 12-hour
    ''' modes, 15:30:00 in mode 10 becomes hh = 3 and gives "PM 3:30:00".
    ''' </summary>
    Private Function getStringDateNow(ByVal mode As Int16) As String
        Dim rtn As String
        Dim isAM As Boolean
        Dim dt_now As DateTime = DateTime.Now
        Dim hh As Int32 = dt_now.Hour
        Dim mm As Int32 = dt_now.Minute
        Dim ss As Int32 = dt_now.Second


        ' Only modes 10 and up use 12-hour time: hours 13 to 23 have 12 subtracted and are marked
        ' PM.
        If 10 <= mode Then
            If 12 < hh Then
                hh -= 12
                isAM = False
            Else
                isAM = True
            End If
        End If

        Select Case mode
            Case 0
                rtn = String.Format("{0,2:D0}:{1,2:D2}:{2,2:D2}", hh, mm, ss)
            Case 1
                rtn = String.Format("{0,2:D0}時{1,2:D2}分{2,2:D2}秒", hh, mm, ss)
            Case 2
                rtn = num2kanji(hh) + ":" + num2kanji(mm) + ":" + num2kanji(ss)
            Case 3
                rtn = num2kanji(hh) + "時" + num2kanji(mm) + "分" + num2kanji(ss) + "秒"

            Case 10
                If isAM Then
                    rtn = String.Format("AM{0,2:D0}:{1,2:D2}:{2,2:D2}", hh, mm, ss)
                Else
                    rtn = String.Format("PM{0,2:D0}:{1,2:D2}:{2,2:D2}", hh, mm, ss)
                End If
            Case 11
                If isAM Then
                    rtn = String.Format("午前{0,2:D0}時{1,2:D2}分{2,2:D2}秒", hh, mm, ss)
                Else
                    rtn = String.Format("午後{0,2:D0}時{1,2:D2}分{2,2:D2}秒", hh, mm, ss)
                End If
            Case 12
                If isAM Then
                    rtn = "午前 " + num2kanji(hh) + ":" + num2kanji(mm) + ":" + num2kanji(ss)
                Else
                    rtn = "午後 " + num2kanji(hh) + ":" + num2kanji(mm) + ":" + num2kanji(ss)
                End If
            Case 13
                If isAM Then
                    rtn = "午前 " + num2kanji(hh) + "時" + num2kanji(mm) + "分" + num2kanji(ss) + "秒"
                Else
                    rtn = "午後 " + num2kanji(hh) + "時" + num2kanji(mm) + "分" + num2kanji(ss) + "秒"
                End If
        End Select

        Return rtn
    End Function

    ''' <summary>
    ''' Turns 0 to 99 into two characters from dig, one per decimal digit. A tens digit of zero
    ''' becomes a full-width space, so the width stays fixed: 45 gives dig(4) followed by dig(5),
    ''' and 7 gives a space followed by dig(7). Values above 99 return an empty string. A negative
    ''' value makes the dig index negative, which is caught and also returns an empty string.
    ''' </summary>
    Private Function num2kanji(ByVal val As Int16) As String
        Dim rtn As String
        Dim dig() As String = {"零", "壱", "弐", "参", "四", "五", "六", "七", "八", "九"}
        Dim s As New StringBuilder

        If 99 < val Then
            rtn = ""
        Else
            ' Int() floors the Double quotient, so 45 / 10 = 4.5 gives 4 and not a rounded 5.
            Dim upDig As Int16 = Int(val / 10)
            Dim lowDig As Int16 = val Mod 10

            Try
                If upDig = 0 Then
                    s.Append("　")
                Else
                    s.Append(dig(upDig))
                End If
                s.Append(dig(lowDig))

            Catch ex As Exception
                rtn = ""
                Return rtn
            End Try
            rtn = s.ToString
        End If
        Return rtn
    End Function

    ''' <summary>
    ''' Each of the six buttons sets the shared countDownTimerNo to its own slot (button n uses slot
    ''' n - 1), copies that slot's repeat count from its spinner, then starts the countdown with its
    ''' own button passed in.
    ''' </summary>
    Private Sub btnCountDown1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCountDown1.Click
        countDownTimerNo = 0
        countDownTimer(countDownTimerNo).repeatNum = NumericUpDown1_Repeat.Value
        countDown_Start(countDownTimerNo, btnCountDown1)
    End Sub

    Private Sub btnCountDown2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCountDown2.Click
        countDownTimerNo = 1
        countDownTimer(countDownTimerNo).repeatNum = NumericUpDown2_Repeat.Value
        countDown_Start(countDownTimerNo, btnCountDown2)
    End Sub

    Private Sub btnCountDown3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCountDown3.Click
        countDownTimerNo = 2
        countDownTimer(countDownTimerNo).repeatNum = NumericUpDown3_Repeat.Value
        countDown_Start(countDownTimerNo, btnCountDown3)
    End Sub

    Private Sub btnCountDown4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCountDown4.Click
        countDownTimerNo = 3
        countDownTimer(countDownTimerNo).repeatNum = NumericUpDown4_Repeat.Value
        countDown_Start(countDownTimerNo, btnCountDown4)
    End Sub

    Private Sub btnCountDown5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCountDown5.Click
        countDownTimerNo = 4
        countDownTimer(countDownTimerNo).repeatNum = NumericUpDown5_Repeat.Value
        countDown_Start(countDownTimerNo, btnCountDown5)
    End Sub

    Private Sub btnCountDown6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCountDown6.Click
        countDownTimerNo = 5
        countDownTimer(countDownTimerNo).repeatNum = NumericUpDown6_Repeat.Value
        countDown_Start(countDownTimerNo, btnCountDown6)
    End Sub

    ''' <summary>
    ''' Sets the six slots back to idle through setCountDownTimer, then setCountDownVal_All sets
    ''' their values again.
    ''' </summary>
    Private Sub btnCountDownReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCountDownReset.Click
        setCountDownTimer()
        setCountDownVal_All()

    End Sub

End Class
