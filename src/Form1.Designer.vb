Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.lblTimeNow = New System.Windows.Forms.Label()
        Me.cbxTimerHHMM1 = New System.Windows.Forms.CheckBox()
        Me.nudTimerHHMM1_Hour = New System.Windows.Forms.NumericUpDown()
        Me.nudTimerHHMM1_Min = New System.Windows.Forms.NumericUpDown()
        Me.nudTimerHHMM2_Min = New System.Windows.Forms.NumericUpDown()
        Me.nudTimerHHMM2_Hour = New System.Windows.Forms.NumericUpDown()
        Me.nudTimerMM1 = New System.Windows.Forms.NumericUpDown()
        Me.nudTimerMM2 = New System.Windows.Forms.NumericUpDown()
        Me.cbxTimerHHMM2 = New System.Windows.Forms.CheckBox()
        Me.cbxTimerMM1 = New System.Windows.Forms.CheckBox()
        Me.cbxTimerMM2 = New System.Windows.Forms.CheckBox()
        Me.cbxTimerMM4 = New System.Windows.Forms.CheckBox()
        Me.cbxTimerMM3 = New System.Windows.Forms.CheckBox()
        Me.nudTimerMM3 = New System.Windows.Forms.NumericUpDown()
        Me.nudTimerMM4 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.btnCountDown3 = New System.Windows.Forms.Button()
        Me.btnCountDown4 = New System.Windows.Forms.Button()
        Me.btnCountDown5 = New System.Windows.Forms.Button()
        Me.btnCountDown6 = New System.Windows.Forms.Button()
        Me.btnCountDown1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.lblTrackBarMin = New System.Windows.Forms.Label()
        Me.lblTrackBarMax = New System.Windows.Forms.Label()
        Me.lblTrackBar050 = New System.Windows.Forms.Label()
        Me.pnlTraclBar = New System.Windows.Forms.Panel()
        Me.btnResetTrackBar = New System.Windows.Forms.Button()
        Me.tbxTrackBar_nokori = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblTrackBarUNIT = New System.Windows.Forms.Label()
        Me.btnStartTrackBar = New System.Windows.Forms.Button()
        Me.pnlTrackBarSub = New System.Windows.Forms.Panel()
        Me.rbtnTrackBarSec = New System.Windows.Forms.RadioButton()
        Me.lblDelayStart = New System.Windows.Forms.Label()
        Me.rbtnTrackBarMinit = New System.Windows.Forms.RadioButton()
        Me.nudStartDelay = New System.Windows.Forms.NumericUpDown()
        Me.lblDelayTimeUnit = New System.Windows.Forms.Label()
        Me.lblTimerTime = New System.Windows.Forms.Label()
        Me.nudTrackBarVal = New System.Windows.Forms.NumericUpDown()
        Me.btnCountDown2 = New System.Windows.Forms.Button()
        Me.pnlCountDownTimer_Set = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown1_Repeat = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2_Repeat = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3_Repeat = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown4_Repeat = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown5_Repeat = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NumericUpDown6_Repeat = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.nudCountDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.nudCountDown2 = New System.Windows.Forms.NumericUpDown()
        Me.rbtnCountDownrbtnSec = New System.Windows.Forms.RadioButton()
        Me.nudCountDown3 = New System.Windows.Forms.NumericUpDown()
        Me.rbtnCountDownrbtnMin = New System.Windows.Forms.RadioButton()
        Me.nudCountDown4 = New System.Windows.Forms.NumericUpDown()
        Me.nudCountDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.nudCountDown6 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.btnCountDownReset = New System.Windows.Forms.Button()
        Me.pnlTimerCountDown = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.pnlTimerMM = New System.Windows.Forms.Panel()
        Me.nudTimerMM6 = New System.Windows.Forms.NumericUpDown()
        Me.nudTimerMM5 = New System.Windows.Forms.NumericUpDown()
        Me.cbxTimerMM6 = New System.Windows.Forms.CheckBox()
        Me.cbxTimerMM5 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.pnlTimerHHMM = New System.Windows.Forms.Panel()
        Me.cbxTimerHHMM5 = New System.Windows.Forms.CheckBox()
        Me.nudTimerHHMM5_Hour = New System.Windows.Forms.NumericUpDown()
        Me.nudTimerHHMM5_Min = New System.Windows.Forms.NumericUpDown()
        Me.nudTimerHHMM6_Hour = New System.Windows.Forms.NumericUpDown()
        Me.nudTimerHHMM6_Min = New System.Windows.Forms.NumericUpDown()
        Me.cbxTimerHHMM6 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cbxTimerHHMM3 = New System.Windows.Forms.CheckBox()
        Me.nudTimerHHMM3_Hour = New System.Windows.Forms.NumericUpDown()
        Me.nudTimerHHMM3_Min = New System.Windows.Forms.NumericUpDown()
        Me.nudTimerHHMM4_Hour = New System.Windows.Forms.NumericUpDown()
        Me.nudTimerHHMM4_Min = New System.Windows.Forms.NumericUpDown()
        Me.cbxTimerHHMM4 = New System.Windows.Forms.CheckBox()
        Me.lblDateNow = New System.Windows.Forms.Label()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.pnlSoundSetting = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.gbxSound_TimerHHMM = New System.Windows.Forms.GroupBox()
        Me.cbxSoundEntry_TimerHHMM5 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_TimerHHMM6 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_TimerHHMM3 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_TimerHHMM4 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_TimerHHMM1 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_TimerHHMM2 = New System.Windows.Forms.CheckBox()
        Me.GbxTimerMM = New System.Windows.Forms.GroupBox()
        Me.cbxSoundEntry_TimerMM5 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_TimerMM6 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_TimerMM3 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_TimerMM4 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_TimerMM1 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_TimerMM2 = New System.Windows.Forms.CheckBox()
        Me.gbxTimerCountDown = New System.Windows.Forms.GroupBox()
        Me.cbxSoundEntry_CountDownTimer5 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_CountDownTimer6 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_CountDownTimer3 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_CountDownTimer4 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_CountDownTimer1 = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_CountDownTimer2 = New System.Windows.Forms.CheckBox()
        Me.gbxSound_TrackBar = New System.Windows.Forms.GroupBox()
        Me.cbxSoundEntry_TrackBarStart = New System.Windows.Forms.CheckBox()
        Me.cbxSoundEntry_TrackBarEnd = New System.Windows.Forms.CheckBox()
        Me.btnSoundEntry = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnSoundEntryCancel = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlMeasure = New System.Windows.Forms.Panel()
        Me.tbxMeasure_DelLog = New System.Windows.Forms.Button()
        Me.tbxStopWatchLog4 = New System.Windows.Forms.TextBox()
        Me.btnStopWatchLog4 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.tbxStopWatchLog3 = New System.Windows.Forms.TextBox()
        Me.btnStopWatchLog3 = New System.Windows.Forms.Button()
        Me.tbxStopWatchLog2 = New System.Windows.Forms.TextBox()
        Me.btnStopWatchLog2 = New System.Windows.Forms.Button()
        Me.tbxStopWatchLog1 = New System.Windows.Forms.TextBox()
        Me.btnWriteLogFile = New System.Windows.Forms.Button()
        Me.btnStopWatchLog1 = New System.Windows.Forms.Button()
        Me.tbxStopWatchLog = New System.Windows.Forms.TextBox()
        Me.lblTimeMeasure = New System.Windows.Forms.Label()
        Me.btnStopWatchReset = New System.Windows.Forms.Button()
        Me.btnStopWatchStart = New System.Windows.Forms.Button()
        Me.pnlMesureStart = New System.Windows.Forms.Panel()
        Me.pnlStartTypeAuto = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblStartTypeSS = New System.Windows.Forms.Label()
        Me.nudStartTypeSS = New System.Windows.Forms.NumericUpDown()
        Me.lblStartTypeMM = New System.Windows.Forms.Label()
        Me.nudStartTypeMM = New System.Windows.Forms.NumericUpDown()
        Me.lblStartTypeHH = New System.Windows.Forms.Label()
        Me.nudStartTypeHH = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.rbtnStartType_Normal = New System.Windows.Forms.RadioButton()
        Me.rbtnStartType_Delay = New System.Windows.Forms.RadioButton()
        Me.rbtnStartType_Auto = New System.Windows.Forms.RadioButton()
        Me.pnlStartTypeDelay = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblStartTypeDelay = New System.Windows.Forms.Label()
        Me.nudStartTypeDelay = New System.Windows.Forms.NumericUpDown()
        Me.btnUP = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.pnlDateTime = New System.Windows.Forms.Panel()
        Me.btnEnd = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.btnSetting = New System.Windows.Forms.Button()
        Me.lblTraclBar_Title = New System.Windows.Forms.Label()
        Me.pnlscheduleTimer = New System.Windows.Forms.Panel()
        Me.lblMesScheduleFile = New System.Windows.Forms.Label()
        Me.btnReadSchedule = New System.Windows.Forms.Button()
        Me.btnWriteSchedule = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.lblscheduleTime = New System.Windows.Forms.Label()
        Me.btnSchedule_Stop = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.rtbxScheduleList = New System.Windows.Forms.RichTextBox()
        Me.btnSchedule_DelAll = New System.Windows.Forms.Button()
        Me.btnSchedule_Start = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlscheduleTimer_Dataentry = New System.Windows.Forms.Panel()
        Me.btnSchedule_Del = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.btnSchedule_Sound = New System.Windows.Forms.Button()
        Me.btnScheduleDown = New System.Windows.Forms.Button()
        Me.btnSchedule_Entry = New System.Windows.Forms.Button()
        Me.btnScheduleUP = New System.Windows.Forms.Button()
        Me.tbxSchedule_Mes = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.nudSchedule_MM = New System.Windows.Forms.NumericUpDown()
        Me.nudSchedule_SS = New System.Windows.Forms.NumericUpDown()
        Me.nudSchedule_HH = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlScheduleSetting = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.nudMakerR_Schedule = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.nudMakerB_Schedule = New System.Windows.Forms.NumericUpDown()
        Me.nudMakerG_Schedule = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.nudFontR_Schedule = New System.Windows.Forms.NumericUpDown()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.nudFontB_Schedule = New System.Windows.Forms.NumericUpDown()
        Me.nudFontG_Schedule = New System.Windows.Forms.NumericUpDown()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lbxStyle_Schedule = New System.Windows.Forms.ListBox()
        Me.nudFontSize_Schedule = New System.Windows.Forms.NumericUpDown()
        Me.lbxFont_Schedule = New System.Windows.Forms.ListBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.pnlDateTime_Setting = New System.Windows.Forms.Panel()
        Me.gbxalaermMsg = New System.Windows.Forms.GroupBox()
        Me.nudMsg_Alarm_BackR = New System.Windows.Forms.NumericUpDown()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.nudMsg_Alarm_BackB = New System.Windows.Forms.NumericUpDown()
        Me.nudMsg_Alarm_BackG = New System.Windows.Forms.NumericUpDown()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.cbxFormPopUp_Alarm = New System.Windows.Forms.CheckBox()
        Me.gbxTypeDispTime = New System.Windows.Forms.GroupBox()
        Me.rbtnDispTimeNow_Mode11 = New System.Windows.Forms.RadioButton()
        Me.rbtnDispTimeNow_Mode0 = New System.Windows.Forms.RadioButton()
        Me.rbtnDispTimeNow_Mode13 = New System.Windows.Forms.RadioButton()
        Me.rbtnDispTimeNow_Mode1 = New System.Windows.Forms.RadioButton()
        Me.rbtnDispTimeNow_Mode12 = New System.Windows.Forms.RadioButton()
        Me.rbtnDispTimeNow_Mode2 = New System.Windows.Forms.RadioButton()
        Me.rbtnDispTimeNow_Mode3 = New System.Windows.Forms.RadioButton()
        Me.rbtnDispTimeNow_Mode10 = New System.Windows.Forms.RadioButton()
        Me.gbxCommon_setting = New System.Windows.Forms.GroupBox()
        Me.nudFontR_Time = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.nudFontB_Time = New System.Windows.Forms.NumericUpDown()
        Me.nudFontG_Time = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.lbxStyle_Time = New System.Windows.Forms.ListBox()
        Me.nudFontSize_Time = New System.Windows.Forms.NumericUpDown()
        Me.lbxFont_Time = New System.Windows.Forms.ListBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        CType(Me.nudTimerHHMM1_Hour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerHHMM1_Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerHHMM2_Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerHHMM2_Hour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerMM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerMM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerMM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerMM4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTraclBar.SuspendLayout()
        Me.pnlTrackBarSub.SuspendLayout()
        CType(Me.nudStartDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTrackBarVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCountDownTimer_Set.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown1_Repeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2_Repeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3_Repeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4_Repeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5_Repeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6_Repeat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nudCountDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCountDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCountDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCountDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCountDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCountDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTimerCountDown.SuspendLayout()
        Me.pnlTimerMM.SuspendLayout()
        CType(Me.nudTimerMM6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerMM5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTimerHHMM.SuspendLayout()
        CType(Me.nudTimerHHMM5_Hour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerHHMM5_Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerHHMM6_Hour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerHHMM6_Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerHHMM3_Hour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerHHMM3_Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerHHMM4_Hour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimerHHMM4_Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSoundSetting.SuspendLayout()
        Me.gbxSound_TimerHHMM.SuspendLayout()
        Me.GbxTimerMM.SuspendLayout()
        Me.gbxTimerCountDown.SuspendLayout()
        Me.gbxSound_TrackBar.SuspendLayout()
        Me.pnlMeasure.SuspendLayout()
        Me.pnlMesureStart.SuspendLayout()
        Me.pnlStartTypeAuto.SuspendLayout()
        CType(Me.nudStartTypeSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudStartTypeMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudStartTypeHH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.pnlStartTypeDelay.SuspendLayout()
        CType(Me.nudStartTypeDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDateTime.SuspendLayout()
        Me.pnlscheduleTimer.SuspendLayout()
        Me.pnlscheduleTimer_Dataentry.SuspendLayout()
        CType(Me.nudSchedule_MM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSchedule_SS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSchedule_HH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlScheduleSetting.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.nudMakerR_Schedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMakerB_Schedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMakerG_Schedule, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.nudFontR_Schedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFontB_Schedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFontG_Schedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFontSize_Schedule, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDateTime_Setting.SuspendLayout()
        Me.gbxalaermMsg.SuspendLayout()
        CType(Me.nudMsg_Alarm_BackR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMsg_Alarm_BackB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMsg_Alarm_BackG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxTypeDispTime.SuspendLayout()
        Me.gbxCommon_setting.SuspendLayout()
        CType(Me.nudFontR_Time, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFontB_Time, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFontG_Time, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFontSize_Time, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lblTimeNow.Font = New System.Drawing.Font("MS UI Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTimeNow.Location = New System.Drawing.Point(9, 10)
        Me.lblTimeNow.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTimeNow.Name = "lblTimeNow"
        Me.lblTimeNow.Size = New System.Drawing.Size(240, 37)
        Me.lblTimeNow.TabIndex = 0
        Me.lblTimeNow.Text = "Time"
        Me.lblTimeNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbxTimerHHMM1.AutoSize = True
        Me.cbxTimerHHMM1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxTimerHHMM1.ForeColor = System.Drawing.Color.Red
        Me.cbxTimerHHMM1.Location = New System.Drawing.Point(19, 51)
        Me.cbxTimerHHMM1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxTimerHHMM1.Name = "cbxTimerHHMM1"
        Me.cbxTimerHHMM1.Size = New System.Drawing.Size(66, 17)
        Me.cbxTimerHHMM1.TabIndex = 1
        Me.cbxTimerHHMM1.Text = "Timer1"
        Me.cbxTimerHHMM1.UseVisualStyleBackColor = True
        Me.nudTimerHHMM1_Hour.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerHHMM1_Hour.ForeColor = System.Drawing.Color.Red
        Me.nudTimerHHMM1_Hour.Location = New System.Drawing.Point(93, 47)
        Me.nudTimerHHMM1_Hour.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerHHMM1_Hour.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nudTimerHHMM1_Hour.Name = "nudTimerHHMM1_Hour"
        Me.nudTimerHHMM1_Hour.Size = New System.Drawing.Size(59, 23)
        Me.nudTimerHHMM1_Hour.TabIndex = 2
        Me.nudTimerHHMM1_Hour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerHHMM1_Min.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerHHMM1_Min.ForeColor = System.Drawing.Color.Red
        Me.nudTimerHHMM1_Min.Location = New System.Drawing.Point(169, 47)
        Me.nudTimerHHMM1_Min.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerHHMM1_Min.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudTimerHHMM1_Min.Name = "nudTimerHHMM1_Min"
        Me.nudTimerHHMM1_Min.Size = New System.Drawing.Size(59, 23)
        Me.nudTimerHHMM1_Min.TabIndex = 3
        Me.nudTimerHHMM1_Min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerHHMM2_Min.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerHHMM2_Min.ForeColor = System.Drawing.Color.Green
        Me.nudTimerHHMM2_Min.Location = New System.Drawing.Point(400, 47)
        Me.nudTimerHHMM2_Min.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerHHMM2_Min.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudTimerHHMM2_Min.Name = "nudTimerHHMM2_Min"
        Me.nudTimerHHMM2_Min.Size = New System.Drawing.Size(59, 23)
        Me.nudTimerHHMM2_Min.TabIndex = 6
        Me.nudTimerHHMM2_Min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerHHMM2_Hour.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerHHMM2_Hour.ForeColor = System.Drawing.Color.Green
        Me.nudTimerHHMM2_Hour.Location = New System.Drawing.Point(325, 48)
        Me.nudTimerHHMM2_Hour.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerHHMM2_Hour.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nudTimerHHMM2_Hour.Name = "nudTimerHHMM2_Hour"
        Me.nudTimerHHMM2_Hour.Size = New System.Drawing.Size(59, 23)
        Me.nudTimerHHMM2_Hour.TabIndex = 5
        Me.nudTimerHHMM2_Hour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerMM1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerMM1.ForeColor = System.Drawing.Color.Red
        Me.nudTimerMM1.Location = New System.Drawing.Point(114, 34)
        Me.nudTimerMM1.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerMM1.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudTimerMM1.Name = "nudTimerMM1"
        Me.nudTimerMM1.Size = New System.Drawing.Size(80, 20)
        Me.nudTimerMM1.TabIndex = 8
        Me.nudTimerMM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerMM2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerMM2.ForeColor = System.Drawing.Color.Blue
        Me.nudTimerMM2.Location = New System.Drawing.Point(361, 34)
        Me.nudTimerMM2.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerMM2.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudTimerMM2.Name = "nudTimerMM2"
        Me.nudTimerMM2.Size = New System.Drawing.Size(80, 20)
        Me.nudTimerMM2.TabIndex = 10
        Me.nudTimerMM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerMM2.Value = New Decimal(New Integer() {15, 0, 0, 0})
        Me.cbxTimerHHMM2.AutoSize = True
        Me.cbxTimerHHMM2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxTimerHHMM2.ForeColor = System.Drawing.Color.Green
        Me.cbxTimerHHMM2.Location = New System.Drawing.Point(251, 51)
        Me.cbxTimerHHMM2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxTimerHHMM2.Name = "cbxTimerHHMM2"
        Me.cbxTimerHHMM2.Size = New System.Drawing.Size(66, 17)
        Me.cbxTimerHHMM2.TabIndex = 12
        Me.cbxTimerHHMM2.Text = "Timer2"
        Me.cbxTimerHHMM2.UseVisualStyleBackColor = True
        Me.cbxTimerMM1.AutoSize = True
        Me.cbxTimerMM1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxTimerMM1.ForeColor = System.Drawing.Color.Red
        Me.cbxTimerMM1.Location = New System.Drawing.Point(29, 34)
        Me.cbxTimerMM1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxTimerMM1.Name = "cbxTimerMM1"
        Me.cbxTimerMM1.Size = New System.Drawing.Size(66, 17)
        Me.cbxTimerMM1.TabIndex = 13
        Me.cbxTimerMM1.Text = "Timer1"
        Me.cbxTimerMM1.UseVisualStyleBackColor = True
        Me.cbxTimerMM2.AutoSize = True
        Me.cbxTimerMM2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxTimerMM2.ForeColor = System.Drawing.Color.Blue
        Me.cbxTimerMM2.Location = New System.Drawing.Point(283, 34)
        Me.cbxTimerMM2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxTimerMM2.Name = "cbxTimerMM2"
        Me.cbxTimerMM2.Size = New System.Drawing.Size(66, 17)
        Me.cbxTimerMM2.TabIndex = 14
        Me.cbxTimerMM2.Text = "Timer2"
        Me.cbxTimerMM2.UseVisualStyleBackColor = True
        Me.cbxTimerMM4.AutoSize = True
        Me.cbxTimerMM4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxTimerMM4.Location = New System.Drawing.Point(283, 70)
        Me.cbxTimerMM4.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxTimerMM4.Name = "cbxTimerMM4"
        Me.cbxTimerMM4.Size = New System.Drawing.Size(66, 17)
        Me.cbxTimerMM4.TabIndex = 20
        Me.cbxTimerMM4.Text = "Timer4"
        Me.cbxTimerMM4.UseVisualStyleBackColor = True
        Me.cbxTimerMM3.AutoSize = True
        Me.cbxTimerMM3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxTimerMM3.ForeColor = System.Drawing.Color.Green
        Me.cbxTimerMM3.Location = New System.Drawing.Point(29, 70)
        Me.cbxTimerMM3.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxTimerMM3.Name = "cbxTimerMM3"
        Me.cbxTimerMM3.Size = New System.Drawing.Size(66, 17)
        Me.cbxTimerMM3.TabIndex = 19
        Me.cbxTimerMM3.Text = "Timer3"
        Me.cbxTimerMM3.UseVisualStyleBackColor = True
        Me.nudTimerMM3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerMM3.ForeColor = System.Drawing.Color.Green
        Me.nudTimerMM3.Location = New System.Drawing.Point(114, 70)
        Me.nudTimerMM3.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerMM3.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudTimerMM3.Name = "nudTimerMM3"
        Me.nudTimerMM3.Size = New System.Drawing.Size(80, 20)
        Me.nudTimerMM3.TabIndex = 17
        Me.nudTimerMM3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerMM3.Value = New Decimal(New Integer() {45, 0, 0, 0})
        Me.nudTimerMM4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerMM4.Location = New System.Drawing.Point(361, 70)
        Me.nudTimerMM4.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerMM4.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudTimerMM4.Name = "nudTimerMM4"
        Me.nudTimerMM4.Size = New System.Drawing.Size(80, 20)
        Me.nudTimerMM4.TabIndex = 15
        Me.nudTimerMM4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerMM4.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(121, 31)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "時"
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(191, 31)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "分"
        Me.btnCountDown3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCountDown3.Location = New System.Drawing.Point(249, 26)
        Me.btnCountDown3.Name = "btnCountDown3"
        Me.btnCountDown3.Size = New System.Drawing.Size(SCHEDULE_DATAMAX, 38)
        Me.btnCountDown3.TabIndex = 23
        Me.btnCountDown3.Text = "5分"
        Me.btnCountDown3.UseVisualStyleBackColor = True
        Me.btnCountDown4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCountDown4.Location = New System.Drawing.Point(29, 70)
        Me.btnCountDown4.Name = "btnCountDown4"
        Me.btnCountDown4.Size = New System.Drawing.Size(SCHEDULE_DATAMAX, 38)
        Me.btnCountDown4.TabIndex = 24
        Me.btnCountDown4.Text = "10分"
        Me.btnCountDown4.UseVisualStyleBackColor = True
        Me.btnCountDown5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCountDown5.Location = New System.Drawing.Point(139, 70)
        Me.btnCountDown5.Name = "btnCountDown5"
        Me.btnCountDown5.Size = New System.Drawing.Size(SCHEDULE_DATAMAX, 38)
        Me.btnCountDown5.TabIndex = 25
        Me.btnCountDown5.Text = "15分"
        Me.btnCountDown5.UseVisualStyleBackColor = True
        Me.btnCountDown6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCountDown6.Location = New System.Drawing.Point(250, 70)
        Me.btnCountDown6.Name = "btnCountDown6"
        Me.btnCountDown6.Size = New System.Drawing.Size(SCHEDULE_DATAMAX, 38)
        Me.btnCountDown6.TabIndex = 26
        Me.btnCountDown6.Text = "30分"
        Me.btnCountDown6.UseVisualStyleBackColor = True
        Me.btnCountDown1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCountDown1.Location = New System.Drawing.Point(29, 26)
        Me.btnCountDown1.Name = "btnCountDown1"
        Me.btnCountDown1.Size = New System.Drawing.Size(SCHEDULE_DATAMAX, 38)
        Me.btnCountDown1.TabIndex = 29
        Me.btnCountDown1.Text = "1分"
        Me.btnCountDown1.UseVisualStyleBackColor = True
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 8)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "[時分タイマー]"
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 6)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "[毎時タイマー]"
        Me.TrackBar1.Location = New System.Drawing.Point(69, 70)
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(303, 45)
        Me.TrackBar1.TabIndex = 32
        Me.lblTrackBarMin.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTrackBarMin.Location = New System.Drawing.Point(61, 102)
        Me.lblTrackBarMin.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTrackBarMin.Name = "lblTrackBarMin"
        Me.lblTrackBarMin.Size = New System.Drawing.Size(39, 19)
        Me.lblTrackBarMin.TabIndex = 34
        Me.lblTrackBarMin.Text = "***"
        Me.lblTrackBarMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTrackBarMax.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTrackBarMax.Location = New System.Drawing.Point(339, 102)
        Me.lblTrackBarMax.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTrackBarMax.Name = "lblTrackBarMax"
        Me.lblTrackBarMax.Size = New System.Drawing.Size(39, 19)
        Me.lblTrackBarMax.TabIndex = 35
        Me.lblTrackBarMax.Text = "***"
        Me.lblTrackBarMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTrackBar050.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTrackBar050.Location = New System.Drawing.Point(210, 105)
        Me.lblTrackBar050.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTrackBar050.Name = "lblTrackBar050"
        Me.lblTrackBar050.Size = New System.Drawing.Size(29, 13)
        Me.lblTrackBar050.TabIndex = 36
        Me.lblTrackBar050.Text = "***"
        Me.lblTrackBar050.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pnlTraclBar.Controls.Add(Me.btnResetTrackBar)
        Me.pnlTraclBar.Controls.Add(Me.tbxTrackBar_nokori)
        Me.pnlTraclBar.Controls.Add(Me.Label22)
        Me.pnlTraclBar.Controls.Add(Me.lblTrackBarUNIT)
        Me.pnlTraclBar.Controls.Add(Me.btnStartTrackBar)
        Me.pnlTraclBar.Controls.Add(Me.pnlTrackBarSub)
        Me.pnlTraclBar.Controls.Add(Me.lblTrackBar050)
        Me.pnlTraclBar.Controls.Add(Me.lblTrackBarMax)
        Me.pnlTraclBar.Controls.Add(Me.lblTrackBarMin)
        Me.pnlTraclBar.Controls.Add(Me.TrackBar1)
        Me.pnlTraclBar.Location = New System.Drawing.Point(489, 360)
        Me.pnlTraclBar.Name = "pnlTraclBar"
        Me.pnlTraclBar.Size = New System.Drawing.Size(470, 126)
        Me.pnlTraclBar.TabIndex = 37
        Me.btnResetTrackBar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnResetTrackBar.Location = New System.Drawing.Point(4, 96)
        Me.btnResetTrackBar.Name = "btnResetTrackBar"
        Me.btnResetTrackBar.Size = New System.Drawing.Size(59, 26)
        Me.btnResetTrackBar.TabIndex = 45
        Me.btnResetTrackBar.Text = "リセット"
        Me.btnResetTrackBar.UseVisualStyleBackColor = True
        Me.tbxTrackBar_nokori.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxTrackBar_nokori.Location = New System.Drawing.Point(404, 56)
        Me.tbxTrackBar_nokori.Name = "tbxTrackBar_nokori"
        Me.tbxTrackBar_nokori.Size = New System.Drawing.Size(58, 20)
        Me.tbxTrackBar_nokori.TabIndex = 43
        Me.tbxTrackBar_nokori.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(379, 58)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 13)
        Me.Label22.TabIndex = 54
        Me.Label22.Text = "残り"
        Me.lblTrackBarUNIT.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTrackBarUNIT.Location = New System.Drawing.Point(371, 102)
        Me.lblTrackBarUNIT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTrackBarUNIT.Name = "lblTrackBarUNIT"
        Me.lblTrackBarUNIT.Size = New System.Drawing.Size(39, 19)
        Me.lblTrackBarUNIT.TabIndex = 39
        Me.lblTrackBarUNIT.Text = "(分)"
        Me.lblTrackBarUNIT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStartTrackBar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStartTrackBar.Location = New System.Drawing.Point(4, 56)
        Me.btnStartTrackBar.Name = "btnStartTrackBar"
        Me.btnStartTrackBar.Size = New System.Drawing.Size(59, 37)
        Me.btnStartTrackBar.TabIndex = 38
        Me.btnStartTrackBar.Text = "スタート"
        Me.btnStartTrackBar.UseVisualStyleBackColor = True
        Me.pnlTrackBarSub.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlTrackBarSub.Controls.Add(Me.rbtnTrackBarSec)
        Me.pnlTrackBarSub.Controls.Add(Me.lblDelayStart)
        Me.pnlTrackBarSub.Controls.Add(Me.rbtnTrackBarMinit)
        Me.pnlTrackBarSub.Controls.Add(Me.nudStartDelay)
        Me.pnlTrackBarSub.Controls.Add(Me.lblDelayTimeUnit)
        Me.pnlTrackBarSub.Controls.Add(Me.lblTimerTime)
        Me.pnlTrackBarSub.Controls.Add(Me.nudTrackBarVal)
        Me.pnlTrackBarSub.Location = New System.Drawing.Point(0, 0)
        Me.pnlTrackBarSub.Name = "pnlTrackBarSub"
        Me.pnlTrackBarSub.Size = New System.Drawing.Size(470, 51)
        Me.pnlTrackBarSub.TabIndex = 41
        Me.rbtnTrackBarSec.AutoSize = True
        Me.rbtnTrackBarSec.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnTrackBarSec.Location = New System.Drawing.Point(411, 26)
        Me.rbtnTrackBarSec.Name = "rbtnTrackBarSec"
        Me.rbtnTrackBarSec.Size = New System.Drawing.Size(46, 17)
        Me.rbtnTrackBarSec.TabIndex = 54
        Me.rbtnTrackBarSec.TabStop = True
        Me.rbtnTrackBarSec.Text = "(秒)"
        Me.rbtnTrackBarSec.UseVisualStyleBackColor = True
        Me.lblDelayStart.AutoSize = True
        Me.lblDelayStart.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDelayStart.Location = New System.Drawing.Point(10, 18)
        Me.lblDelayStart.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDelayStart.Name = "lblDelayStart"
        Me.lblDelayStart.Size = New System.Drawing.Size(72, 13)
        Me.lblDelayStart.TabIndex = 50
        Me.lblDelayStart.Text = "遅延スタート"
        Me.rbtnTrackBarMinit.AutoSize = True
        Me.rbtnTrackBarMinit.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnTrackBarMinit.Location = New System.Drawing.Point(411, 7)
        Me.rbtnTrackBarMinit.Name = "rbtnTrackBarMinit"
        Me.rbtnTrackBarMinit.Size = New System.Drawing.Size(46, 17)
        Me.rbtnTrackBarMinit.TabIndex = 55
        Me.rbtnTrackBarMinit.TabStop = True
        Me.rbtnTrackBarMinit.Text = "(分)"
        Me.rbtnTrackBarMinit.UseVisualStyleBackColor = True
        Me.nudStartDelay.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudStartDelay.Location = New System.Drawing.Point(89, 13)
        Me.nudStartDelay.Margin = New System.Windows.Forms.Padding(4)
        Me.nudStartDelay.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudStartDelay.Name = "nudStartDelay"
        Me.nudStartDelay.Size = New System.Drawing.Size(60, 23)
        Me.nudStartDelay.TabIndex = 48
        Me.nudStartDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblDelayTimeUnit.AutoSize = True
        Me.lblDelayTimeUnit.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDelayTimeUnit.Location = New System.Drawing.Point(159, 15)
        Me.lblDelayTimeUnit.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDelayTimeUnit.Name = "lblDelayTimeUnit"
        Me.lblDelayTimeUnit.Size = New System.Drawing.Size(34, 13)
        Me.lblDelayTimeUnit.TabIndex = 49
        Me.lblDelayTimeUnit.Text = "（秒）"
        Me.lblTimerTime.AutoSize = True
        Me.lblTimerTime.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTimerTime.Location = New System.Drawing.Point(217, 18)
        Me.lblTimerTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTimerTime.Name = "lblTimerTime"
        Me.lblTimerTime.Size = New System.Drawing.Size(72, 13)
        Me.lblTimerTime.TabIndex = 53
        Me.lblTimerTime.Text = "タイマー時間"
        Me.nudTrackBarVal.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTrackBarVal.Location = New System.Drawing.Point(311, 13)
        Me.nudTrackBarVal.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTrackBarVal.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudTrackBarVal.Name = "nudTrackBarVal"
        Me.nudTrackBarVal.Size = New System.Drawing.Size(80, 23)
        Me.nudTrackBarVal.TabIndex = 51
        Me.nudTrackBarVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.btnCountDown2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCountDown2.Location = New System.Drawing.Point(139, 26)
        Me.btnCountDown2.Name = "btnCountDown2"
        Me.btnCountDown2.Size = New System.Drawing.Size(SCHEDULE_DATAMAX, 38)
        Me.btnCountDown2.TabIndex = 38
        Me.btnCountDown2.Text = "3分"
        Me.btnCountDown2.UseVisualStyleBackColor = True
        Me.pnlCountDownTimer_Set.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlCountDownTimer_Set.Controls.Add(Me.GroupBox2)
        Me.pnlCountDownTimer_Set.Controls.Add(Me.GroupBox1)
        Me.pnlCountDownTimer_Set.Controls.Add(Me.Label32)
        Me.pnlCountDownTimer_Set.Location = New System.Drawing.Point(1060, 10)
        Me.pnlCountDownTimer_Set.Name = "pnlCountDownTimer_Set"
        Me.pnlCountDownTimer_Set.Size = New System.Drawing.Size(470, 241)
        Me.pnlCountDownTimer_Set.TabIndex = 39
        Me.GroupBox2.Controls.Add(Me.NumericUpDown1_Repeat)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown2_Repeat)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown3_Repeat)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown4_Repeat)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown5_Repeat)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown6_Repeat)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(27, 129)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(390, 105)
        Me.GroupBox2.TabIndex = 83
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "実行回数"
        Me.NumericUpDown1_Repeat.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown1_Repeat.Location = New System.Drawing.Point(18, 34)
        Me.NumericUpDown1_Repeat.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown1_Repeat.Name = "NumericUpDown1_Repeat"
        Me.NumericUpDown1_Repeat.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown1_Repeat.TabIndex = 40
        Me.NumericUpDown1_Repeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1_Repeat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2_Repeat.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown2_Repeat.Location = New System.Drawing.Point(92, 34)
        Me.NumericUpDown2_Repeat.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown2_Repeat.Name = "NumericUpDown2_Repeat"
        Me.NumericUpDown2_Repeat.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown2_Repeat.TabIndex = 41
        Me.NumericUpDown2_Repeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown2_Repeat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3_Repeat.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown3_Repeat.Location = New System.Drawing.Point(168, 34)
        Me.NumericUpDown3_Repeat.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown3_Repeat.Name = "NumericUpDown3_Repeat"
        Me.NumericUpDown3_Repeat.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown3_Repeat.TabIndex = 42
        Me.NumericUpDown3_Repeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown3_Repeat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4_Repeat.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown4_Repeat.Location = New System.Drawing.Point(18, 78)
        Me.NumericUpDown4_Repeat.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown4_Repeat.Name = "NumericUpDown4_Repeat"
        Me.NumericUpDown4_Repeat.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown4_Repeat.TabIndex = 43
        Me.NumericUpDown4_Repeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown4_Repeat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5_Repeat.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown5_Repeat.Location = New System.Drawing.Point(92, 78)
        Me.NumericUpDown5_Repeat.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown5_Repeat.Name = "NumericUpDown5_Repeat"
        Me.NumericUpDown5_Repeat.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown5_Repeat.TabIndex = 44
        Me.NumericUpDown5_Repeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown5_Repeat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(165, 63)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "Timer6"
        Me.NumericUpDown6_Repeat.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown6_Repeat.Location = New System.Drawing.Point(167, 80)
        Me.NumericUpDown6_Repeat.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown6_Repeat.Name = "NumericUpDown6_Repeat"
        Me.NumericUpDown6_Repeat.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown6_Repeat.TabIndex = 45
        Me.NumericUpDown6_Repeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown6_Repeat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(91, 61)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "Timer5"
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(18, 18)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 13)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "Timer1"
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(18, 61)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 13)
        Me.Label15.TabIndex = 51
        Me.Label15.Text = "Timer4"
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(91, 18)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 13)
        Me.Label16.TabIndex = 49
        Me.Label16.Text = "Timer2"
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(164, 18)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 13)
        Me.Label28.TabIndex = 50
        Me.Label28.Text = "Timer3"
        Me.GroupBox1.Controls.Add(Me.nudCountDown1)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.nudCountDown2)
        Me.GroupBox1.Controls.Add(Me.rbtnCountDownrbtnSec)
        Me.GroupBox1.Controls.Add(Me.nudCountDown3)
        Me.GroupBox1.Controls.Add(Me.rbtnCountDownrbtnMin)
        Me.GroupBox1.Controls.Add(Me.nudCountDown4)
        Me.GroupBox1.Controls.Add(Me.nudCountDown5)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.nudCountDown6)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(27, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(390, 105)
        Me.GroupBox1.TabIndex = 82
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "カウントダウン時間"
        Me.nudCountDown1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudCountDown1.Location = New System.Drawing.Point(18, 34)
        Me.nudCountDown1.Margin = New System.Windows.Forms.Padding(4)
        Me.nudCountDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudCountDown1.Name = "nudCountDown1"
        Me.nudCountDown1.Size = New System.Drawing.Size(60, 20)
        Me.nudCountDown1.TabIndex = 40
        Me.nudCountDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(288, 31)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.TabIndex = 81
        Me.Label19.Text = "単位："
        Me.nudCountDown2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudCountDown2.Location = New System.Drawing.Point(92, 34)
        Me.nudCountDown2.Margin = New System.Windows.Forms.Padding(4)
        Me.nudCountDown2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudCountDown2.Name = "nudCountDown2"
        Me.nudCountDown2.Size = New System.Drawing.Size(60, 20)
        Me.nudCountDown2.TabIndex = 41
        Me.nudCountDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rbtnCountDownrbtnSec.AutoSize = True
        Me.rbtnCountDownrbtnSec.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnCountDownrbtnSec.Location = New System.Drawing.Point(291, 86)
        Me.rbtnCountDownrbtnSec.Name = "rbtnCountDownrbtnSec"
        Me.rbtnCountDownrbtnSec.Size = New System.Drawing.Size(46, 17)
        Me.rbtnCountDownrbtnSec.TabIndex = 79
        Me.rbtnCountDownrbtnSec.TabStop = True
        Me.rbtnCountDownrbtnSec.Text = "(秒)"
        Me.rbtnCountDownrbtnSec.UseVisualStyleBackColor = True
        Me.nudCountDown3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudCountDown3.Location = New System.Drawing.Point(168, 34)
        Me.nudCountDown3.Margin = New System.Windows.Forms.Padding(4)
        Me.nudCountDown3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudCountDown3.Name = "nudCountDown3"
        Me.nudCountDown3.Size = New System.Drawing.Size(60, 20)
        Me.nudCountDown3.TabIndex = 42
        Me.nudCountDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rbtnCountDownrbtnMin.AutoSize = True
        Me.rbtnCountDownrbtnMin.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnCountDownrbtnMin.Location = New System.Drawing.Point(291, 57)
        Me.rbtnCountDownrbtnMin.Name = "rbtnCountDownrbtnMin"
        Me.rbtnCountDownrbtnMin.Size = New System.Drawing.Size(46, 17)
        Me.rbtnCountDownrbtnMin.TabIndex = 80
        Me.rbtnCountDownrbtnMin.TabStop = True
        Me.rbtnCountDownrbtnMin.Text = "(分)"
        Me.rbtnCountDownrbtnMin.UseVisualStyleBackColor = True
        Me.nudCountDown4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudCountDown4.Location = New System.Drawing.Point(18, 78)
        Me.nudCountDown4.Margin = New System.Windows.Forms.Padding(4)
        Me.nudCountDown4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudCountDown4.Name = "nudCountDown4"
        Me.nudCountDown4.Size = New System.Drawing.Size(60, 20)
        Me.nudCountDown4.TabIndex = 43
        Me.nudCountDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudCountDown5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudCountDown5.Location = New System.Drawing.Point(92, 78)
        Me.nudCountDown5.Margin = New System.Windows.Forms.Padding(4)
        Me.nudCountDown5.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudCountDown5.Name = "nudCountDown5"
        Me.nudCountDown5.Size = New System.Drawing.Size(60, 20)
        Me.nudCountDown5.TabIndex = 44
        Me.nudCountDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(165, 63)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 13)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "Timer6"
        Me.nudCountDown6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudCountDown6.Location = New System.Drawing.Point(168, 80)
        Me.nudCountDown6.Margin = New System.Windows.Forms.Padding(4)
        Me.nudCountDown6.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudCountDown6.Name = "nudCountDown6"
        Me.nudCountDown6.Size = New System.Drawing.Size(60, 20)
        Me.nudCountDown6.TabIndex = 45
        Me.nudCountDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(91, 61)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 13)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "Timer5"
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(18, 18)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 13)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "Timer1"
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(18, 61)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Timer4"
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(91, 18)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Timer2"
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(164, 18)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 13)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Timer3"
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(7, 8)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(147, 13)
        Me.Label32.TabIndex = 78
        Me.Label32.Text = "[カウントダウンタイマー設定]"
        Me.btnCountDownReset.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCountDownReset.Location = New System.Drawing.Point(384, 70)
        Me.btnCountDownReset.Name = "btnCountDownReset"
        Me.btnCountDownReset.Size = New System.Drawing.Size(70, 38)
        Me.btnCountDownReset.TabIndex = 40
        Me.btnCountDownReset.Text = "リセット"
        Me.btnCountDownReset.UseVisualStyleBackColor = True
        Me.pnlTimerCountDown.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlTimerCountDown.Controls.Add(Me.Label31)
        Me.pnlTimerCountDown.Controls.Add(Me.btnCountDown1)
        Me.pnlTimerCountDown.Controls.Add(Me.btnCountDownReset)
        Me.pnlTimerCountDown.Controls.Add(Me.btnCountDown3)
        Me.pnlTimerCountDown.Controls.Add(Me.btnCountDown4)
        Me.pnlTimerCountDown.Controls.Add(Me.btnCountDown5)
        Me.pnlTimerCountDown.Controls.Add(Me.btnCountDown2)
        Me.pnlTimerCountDown.Controls.Add(Me.btnCountDown6)
        Me.pnlTimerCountDown.Location = New System.Drawing.Point(1060, 256)
        Me.pnlTimerCountDown.Name = "pnlTimerCountDown"
        Me.pnlTimerCountDown.Size = New System.Drawing.Size(470, 118)
        Me.pnlTimerCountDown.TabIndex = 42
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(14, 7)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(121, 13)
        Me.Label31.TabIndex = 77
        Me.Label31.Text = "[カウントダウンタイマー]"
        Me.pnlTimerMM.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlTimerMM.Controls.Add(Me.nudTimerMM6)
        Me.pnlTimerMM.Controls.Add(Me.nudTimerMM5)
        Me.pnlTimerMM.Controls.Add(Me.cbxTimerMM6)
        Me.pnlTimerMM.Controls.Add(Me.cbxTimerMM5)
        Me.pnlTimerMM.Controls.Add(Me.Label21)
        Me.pnlTimerMM.Controls.Add(Me.Label20)
        Me.pnlTimerMM.Controls.Add(Me.nudTimerMM1)
        Me.pnlTimerMM.Controls.Add(Me.cbxTimerMM1)
        Me.pnlTimerMM.Controls.Add(Me.nudTimerMM2)
        Me.pnlTimerMM.Controls.Add(Me.cbxTimerMM2)
        Me.pnlTimerMM.Controls.Add(Me.nudTimerMM4)
        Me.pnlTimerMM.Controls.Add(Me.Label4)
        Me.pnlTimerMM.Controls.Add(Me.nudTimerMM3)
        Me.pnlTimerMM.Controls.Add(Me.cbxTimerMM4)
        Me.pnlTimerMM.Controls.Add(Me.cbxTimerMM3)
        Me.pnlTimerMM.Location = New System.Drawing.Point(1060, 326)
        Me.pnlTimerMM.Name = "pnlTimerMM"
        Me.pnlTimerMM.Size = New System.Drawing.Size(470, 149)
        Me.pnlTimerMM.TabIndex = 43
        Me.nudTimerMM6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerMM6.ForeColor = System.Drawing.Color.PaleVioletRed
        Me.nudTimerMM6.Location = New System.Drawing.Point(361, 104)
        Me.nudTimerMM6.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerMM6.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudTimerMM6.Name = "nudTimerMM6"
        Me.nudTimerMM6.Size = New System.Drawing.Size(80, 20)
        Me.nudTimerMM6.TabIndex = 46
        Me.nudTimerMM6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerMM6.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudTimerMM5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerMM5.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.nudTimerMM5.Location = New System.Drawing.Point(114, 104)
        Me.nudTimerMM5.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerMM5.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudTimerMM5.Name = "nudTimerMM5"
        Me.nudTimerMM5.Size = New System.Drawing.Size(80, 20)
        Me.nudTimerMM5.TabIndex = 47
        Me.nudTimerMM5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerMM5.Value = New Decimal(New Integer() {45, 0, 0, 0})
        Me.cbxTimerMM6.AutoSize = True
        Me.cbxTimerMM6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxTimerMM6.ForeColor = System.Drawing.Color.PaleVioletRed
        Me.cbxTimerMM6.Location = New System.Drawing.Point(283, 104)
        Me.cbxTimerMM6.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxTimerMM6.Name = "cbxTimerMM6"
        Me.cbxTimerMM6.Size = New System.Drawing.Size(66, 17)
        Me.cbxTimerMM6.TabIndex = 49
        Me.cbxTimerMM6.Text = "Timer6"
        Me.cbxTimerMM6.UseVisualStyleBackColor = True
        Me.cbxTimerMM5.AutoSize = True
        Me.cbxTimerMM5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxTimerMM5.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.cbxTimerMM5.Location = New System.Drawing.Point(29, 104)
        Me.cbxTimerMM5.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxTimerMM5.Name = "cbxTimerMM5"
        Me.cbxTimerMM5.Size = New System.Drawing.Size(66, 17)
        Me.cbxTimerMM5.TabIndex = 48
        Me.cbxTimerMM5.Text = "Timer5"
        Me.cbxTimerMM5.UseVisualStyleBackColor = True
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(391, 17)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 13)
        Me.Label21.TabIndex = 45
        Me.Label21.Text = "（分）"
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(136, 17)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 13)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "（分）"
        Me.pnlTimerHHMM.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlTimerHHMM.Controls.Add(Me.cbxTimerHHMM5)
        Me.pnlTimerHHMM.Controls.Add(Me.nudTimerHHMM5_Hour)
        Me.pnlTimerHHMM.Controls.Add(Me.nudTimerHHMM5_Min)
        Me.pnlTimerHHMM.Controls.Add(Me.nudTimerHHMM6_Hour)
        Me.pnlTimerHHMM.Controls.Add(Me.nudTimerHHMM6_Min)
        Me.pnlTimerHHMM.Controls.Add(Me.cbxTimerHHMM6)
        Me.pnlTimerHHMM.Controls.Add(Me.Label17)
        Me.pnlTimerHHMM.Controls.Add(Me.Label18)
        Me.pnlTimerHHMM.Controls.Add(Me.cbxTimerHHMM3)
        Me.pnlTimerHHMM.Controls.Add(Me.nudTimerHHMM3_Hour)
        Me.pnlTimerHHMM.Controls.Add(Me.nudTimerHHMM3_Min)
        Me.pnlTimerHHMM.Controls.Add(Me.nudTimerHHMM4_Hour)
        Me.pnlTimerHHMM.Controls.Add(Me.nudTimerHHMM4_Min)
        Me.pnlTimerHHMM.Controls.Add(Me.cbxTimerHHMM4)
        Me.pnlTimerHHMM.Controls.Add(Me.Label3)
        Me.pnlTimerHHMM.Controls.Add(Me.cbxTimerHHMM1)
        Me.pnlTimerHHMM.Controls.Add(Me.nudTimerHHMM1_Hour)
        Me.pnlTimerHHMM.Controls.Add(Me.nudTimerHHMM1_Min)
        Me.pnlTimerHHMM.Controls.Add(Me.nudTimerHHMM2_Hour)
        Me.pnlTimerHHMM.Controls.Add(Me.nudTimerHHMM2_Min)
        Me.pnlTimerHHMM.Controls.Add(Me.cbxTimerHHMM2)
        Me.pnlTimerHHMM.Controls.Add(Me.Label2)
        Me.pnlTimerHHMM.Controls.Add(Me.Label1)
        Me.pnlTimerHHMM.Location = New System.Drawing.Point(8, 462)
        Me.pnlTimerHHMM.Name = "pnlTimerHHMM"
        Me.pnlTimerHHMM.Size = New System.Drawing.Size(467, 152)
        Me.pnlTimerHHMM.TabIndex = 44
        Me.cbxTimerHHMM5.AutoSize = True
        Me.cbxTimerHHMM5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxTimerHHMM5.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.cbxTimerHHMM5.Location = New System.Drawing.Point(18, 115)
        Me.cbxTimerHHMM5.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxTimerHHMM5.Name = "cbxTimerHHMM5"
        Me.cbxTimerHHMM5.Size = New System.Drawing.Size(66, 17)
        Me.cbxTimerHHMM5.TabIndex = 39
        Me.cbxTimerHHMM5.Text = "Timer5"
        Me.cbxTimerHHMM5.UseVisualStyleBackColor = True
        Me.nudTimerHHMM5_Hour.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerHHMM5_Hour.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.nudTimerHHMM5_Hour.Location = New System.Drawing.Point(92, 111)
        Me.nudTimerHHMM5_Hour.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerHHMM5_Hour.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nudTimerHHMM5_Hour.Name = "nudTimerHHMM5_Hour"
        Me.nudTimerHHMM5_Hour.Size = New System.Drawing.Size(59, 23)
        Me.nudTimerHHMM5_Hour.TabIndex = 40
        Me.nudTimerHHMM5_Hour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerHHMM5_Min.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerHHMM5_Min.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.nudTimerHHMM5_Min.Location = New System.Drawing.Point(168, 113)
        Me.nudTimerHHMM5_Min.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerHHMM5_Min.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudTimerHHMM5_Min.Name = "nudTimerHHMM5_Min"
        Me.nudTimerHHMM5_Min.Size = New System.Drawing.Size(59, 23)
        Me.nudTimerHHMM5_Min.TabIndex = 41
        Me.nudTimerHHMM5_Min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerHHMM6_Hour.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerHHMM6_Hour.ForeColor = System.Drawing.Color.PaleVioletRed
        Me.nudTimerHHMM6_Hour.Location = New System.Drawing.Point(324, 113)
        Me.nudTimerHHMM6_Hour.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerHHMM6_Hour.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nudTimerHHMM6_Hour.Name = "nudTimerHHMM6_Hour"
        Me.nudTimerHHMM6_Hour.Size = New System.Drawing.Size(59, 23)
        Me.nudTimerHHMM6_Hour.TabIndex = 42
        Me.nudTimerHHMM6_Hour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerHHMM6_Min.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerHHMM6_Min.ForeColor = System.Drawing.Color.PaleVioletRed
        Me.nudTimerHHMM6_Min.Location = New System.Drawing.Point(399, 112)
        Me.nudTimerHHMM6_Min.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerHHMM6_Min.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudTimerHHMM6_Min.Name = "nudTimerHHMM6_Min"
        Me.nudTimerHHMM6_Min.Size = New System.Drawing.Size(59, 23)
        Me.nudTimerHHMM6_Min.TabIndex = 43
        Me.nudTimerHHMM6_Min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cbxTimerHHMM6.AutoSize = True
        Me.cbxTimerHHMM6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxTimerHHMM6.ForeColor = System.Drawing.Color.PaleVioletRed
        Me.cbxTimerHHMM6.Location = New System.Drawing.Point(250, 116)
        Me.cbxTimerHHMM6.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxTimerHHMM6.Name = "cbxTimerHHMM6"
        Me.cbxTimerHHMM6.Size = New System.Drawing.Size(66, 17)
        Me.cbxTimerHHMM6.TabIndex = 44
        Me.cbxTimerHHMM6.Text = "Timer6"
        Me.cbxTimerHHMM6.UseVisualStyleBackColor = True
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(421, 31)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 13)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "分"
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(352, 31)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 13)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "時"
        Me.cbxTimerHHMM3.AutoSize = True
        Me.cbxTimerHHMM3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxTimerHHMM3.ForeColor = System.Drawing.Color.Blue
        Me.cbxTimerHHMM3.Location = New System.Drawing.Point(19, 85)
        Me.cbxTimerHHMM3.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxTimerHHMM3.Name = "cbxTimerHHMM3"
        Me.cbxTimerHHMM3.Size = New System.Drawing.Size(66, 17)
        Me.cbxTimerHHMM3.TabIndex = 31
        Me.cbxTimerHHMM3.Text = "Timer3"
        Me.cbxTimerHHMM3.UseVisualStyleBackColor = True
        Me.nudTimerHHMM3_Hour.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerHHMM3_Hour.ForeColor = System.Drawing.Color.Blue
        Me.nudTimerHHMM3_Hour.Location = New System.Drawing.Point(93, 81)
        Me.nudTimerHHMM3_Hour.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerHHMM3_Hour.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nudTimerHHMM3_Hour.Name = "nudTimerHHMM3_Hour"
        Me.nudTimerHHMM3_Hour.Size = New System.Drawing.Size(59, 23)
        Me.nudTimerHHMM3_Hour.TabIndex = 32
        Me.nudTimerHHMM3_Hour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerHHMM3_Min.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerHHMM3_Min.ForeColor = System.Drawing.Color.Blue
        Me.nudTimerHHMM3_Min.Location = New System.Drawing.Point(169, 83)
        Me.nudTimerHHMM3_Min.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerHHMM3_Min.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudTimerHHMM3_Min.Name = "nudTimerHHMM3_Min"
        Me.nudTimerHHMM3_Min.Size = New System.Drawing.Size(59, 23)
        Me.nudTimerHHMM3_Min.TabIndex = 33
        Me.nudTimerHHMM3_Min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerHHMM4_Hour.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerHHMM4_Hour.Location = New System.Drawing.Point(325, 83)
        Me.nudTimerHHMM4_Hour.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerHHMM4_Hour.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nudTimerHHMM4_Hour.Name = "nudTimerHHMM4_Hour"
        Me.nudTimerHHMM4_Hour.Size = New System.Drawing.Size(59, 23)
        Me.nudTimerHHMM4_Hour.TabIndex = 34
        Me.nudTimerHHMM4_Hour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTimerHHMM4_Min.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTimerHHMM4_Min.Location = New System.Drawing.Point(400, 82)
        Me.nudTimerHHMM4_Min.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTimerHHMM4_Min.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudTimerHHMM4_Min.Name = "nudTimerHHMM4_Min"
        Me.nudTimerHHMM4_Min.Size = New System.Drawing.Size(59, 23)
        Me.nudTimerHHMM4_Min.TabIndex = 35
        Me.nudTimerHHMM4_Min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cbxTimerHHMM4.AutoSize = True
        Me.cbxTimerHHMM4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxTimerHHMM4.Location = New System.Drawing.Point(251, 86)
        Me.cbxTimerHHMM4.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxTimerHHMM4.Name = "cbxTimerHHMM4"
        Me.cbxTimerHHMM4.Size = New System.Drawing.Size(66, 17)
        Me.cbxTimerHHMM4.TabIndex = 36
        Me.cbxTimerHHMM4.Text = "Timer4"
        Me.cbxTimerHHMM4.UseVisualStyleBackColor = True
        Me.lblDateNow.AutoSize = True
        Me.lblDateNow.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDateNow.Location = New System.Drawing.Point(1, 19)
        Me.lblDateNow.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDateNow.Name = "lblDateNow"
        Me.lblDateNow.Size = New System.Drawing.Size(82, 33)
        Me.lblDateNow.TabIndex = 45
        Me.lblDateNow.Text = "Date"
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(21, 660)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(85, 51)
        Me.AxWindowsMediaPlayer1.TabIndex = 48
        Me.pnlSoundSetting.AllowDrop = True
        Me.pnlSoundSetting.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlSoundSetting.Controls.Add(Me.Label33)
        Me.pnlSoundSetting.Controls.Add(Me.Label30)
        Me.pnlSoundSetting.Controls.Add(Me.gbxSound_TimerHHMM)
        Me.pnlSoundSetting.Controls.Add(Me.GbxTimerMM)
        Me.pnlSoundSetting.Controls.Add(Me.gbxTimerCountDown)
        Me.pnlSoundSetting.Controls.Add(Me.gbxSound_TrackBar)
        Me.pnlSoundSetting.Controls.Add(Me.btnSoundEntry)
        Me.pnlSoundSetting.Controls.Add(Me.Label24)
        Me.pnlSoundSetting.Controls.Add(Me.btnSoundEntryCancel)
        Me.pnlSoundSetting.Location = New System.Drawing.Point(492, 12)
        Me.pnlSoundSetting.Name = "pnlSoundSetting"
        Me.pnlSoundSetting.Size = New System.Drawing.Size(562, 325)
        Me.pnlSoundSetting.TabIndex = 49
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(1, 12)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(118, 13)
        Me.Label33.TabIndex = 78
        Me.Label33.Text = "[サウンドファイル設定]"
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 121)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(443, 29)
        Me.Label30.TabIndex = 58
        Me.Label30.Text = "使用するタイマーアクションにチェックを入れて、登録ボタンでサウンドファイルを指定してください。(ファイルは、ドラッグ＆ドロップでも登録できます。)"
        Me.gbxSound_TimerHHMM.Controls.Add(Me.cbxSoundEntry_TimerHHMM5)
        Me.gbxSound_TimerHHMM.Controls.Add(Me.cbxSoundEntry_TimerHHMM6)
        Me.gbxSound_TimerHHMM.Controls.Add(Me.cbxSoundEntry_TimerHHMM3)
        Me.gbxSound_TimerHHMM.Controls.Add(Me.cbxSoundEntry_TimerHHMM4)
        Me.gbxSound_TimerHHMM.Controls.Add(Me.cbxSoundEntry_TimerHHMM1)
        Me.gbxSound_TimerHHMM.Controls.Add(Me.cbxSoundEntry_TimerHHMM2)
        Me.gbxSound_TimerHHMM.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxSound_TimerHHMM.Location = New System.Drawing.Point(24, 158)
        Me.gbxSound_TimerHHMM.Name = "gbxSound_TimerHHMM"
        Me.gbxSound_TimerHHMM.Size = New System.Drawing.Size(207, 84)
        Me.gbxSound_TimerHHMM.TabIndex = 56
        Me.gbxSound_TimerHHMM.TabStop = False
        Me.gbxSound_TimerHHMM.Text = "時分タイマー"
        Me.cbxSoundEntry_TimerHHMM5.AutoSize = True
        Me.cbxSoundEntry_TimerHHMM5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_TimerHHMM5.Location = New System.Drawing.Point(9, 59)
        Me.cbxSoundEntry_TimerHHMM5.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_TimerHHMM5.Name = "cbxSoundEntry_TimerHHMM5"
        Me.cbxSoundEntry_TimerHHMM5.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_TimerHHMM5.TabIndex = 62
        Me.cbxSoundEntry_TimerHHMM5.Text = "タイマー5"
        Me.cbxSoundEntry_TimerHHMM5.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_TimerHHMM6.AutoSize = True
        Me.cbxSoundEntry_TimerHHMM6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_TimerHHMM6.Location = New System.Drawing.Point(118, 59)
        Me.cbxSoundEntry_TimerHHMM6.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_TimerHHMM6.Name = "cbxSoundEntry_TimerHHMM6"
        Me.cbxSoundEntry_TimerHHMM6.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_TimerHHMM6.TabIndex = 63
        Me.cbxSoundEntry_TimerHHMM6.Text = "タイマー6"
        Me.cbxSoundEntry_TimerHHMM6.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_TimerHHMM3.AutoSize = True
        Me.cbxSoundEntry_TimerHHMM3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_TimerHHMM3.Location = New System.Drawing.Point(9, 38)
        Me.cbxSoundEntry_TimerHHMM3.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_TimerHHMM3.Name = "cbxSoundEntry_TimerHHMM3"
        Me.cbxSoundEntry_TimerHHMM3.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_TimerHHMM3.TabIndex = 60
        Me.cbxSoundEntry_TimerHHMM3.Text = "タイマー3"
        Me.cbxSoundEntry_TimerHHMM3.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_TimerHHMM4.AutoSize = True
        Me.cbxSoundEntry_TimerHHMM4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_TimerHHMM4.Location = New System.Drawing.Point(118, 38)
        Me.cbxSoundEntry_TimerHHMM4.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_TimerHHMM4.Name = "cbxSoundEntry_TimerHHMM4"
        Me.cbxSoundEntry_TimerHHMM4.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_TimerHHMM4.TabIndex = 61
        Me.cbxSoundEntry_TimerHHMM4.Text = "タイマー4"
        Me.cbxSoundEntry_TimerHHMM4.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_TimerHHMM1.AutoSize = True
        Me.cbxSoundEntry_TimerHHMM1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_TimerHHMM1.Location = New System.Drawing.Point(9, 18)
        Me.cbxSoundEntry_TimerHHMM1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_TimerHHMM1.Name = "cbxSoundEntry_TimerHHMM1"
        Me.cbxSoundEntry_TimerHHMM1.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_TimerHHMM1.TabIndex = 58
        Me.cbxSoundEntry_TimerHHMM1.Text = "タイマー1"
        Me.cbxSoundEntry_TimerHHMM1.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_TimerHHMM2.AutoSize = True
        Me.cbxSoundEntry_TimerHHMM2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_TimerHHMM2.Location = New System.Drawing.Point(118, 18)
        Me.cbxSoundEntry_TimerHHMM2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_TimerHHMM2.Name = "cbxSoundEntry_TimerHHMM2"
        Me.cbxSoundEntry_TimerHHMM2.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_TimerHHMM2.TabIndex = 59
        Me.cbxSoundEntry_TimerHHMM2.Text = "タイマー2"
        Me.cbxSoundEntry_TimerHHMM2.UseVisualStyleBackColor = True
        Me.GbxTimerMM.Controls.Add(Me.cbxSoundEntry_TimerMM5)
        Me.GbxTimerMM.Controls.Add(Me.cbxSoundEntry_TimerMM6)
        Me.GbxTimerMM.Controls.Add(Me.cbxSoundEntry_TimerMM3)
        Me.GbxTimerMM.Controls.Add(Me.cbxSoundEntry_TimerMM4)
        Me.GbxTimerMM.Controls.Add(Me.cbxSoundEntry_TimerMM1)
        Me.GbxTimerMM.Controls.Add(Me.cbxSoundEntry_TimerMM2)
        Me.GbxTimerMM.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GbxTimerMM.Location = New System.Drawing.Point(339, 161)
        Me.GbxTimerMM.Name = "GbxTimerMM"
        Me.GbxTimerMM.Size = New System.Drawing.Size(185, 103)
        Me.GbxTimerMM.TabIndex = 57
        Me.GbxTimerMM.TabStop = False
        Me.GbxTimerMM.Text = "毎時タイマー"
        Me.cbxSoundEntry_TimerMM5.AutoSize = True
        Me.cbxSoundEntry_TimerMM5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_TimerMM5.Location = New System.Drawing.Point(9, 67)
        Me.cbxSoundEntry_TimerMM5.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_TimerMM5.Name = "cbxSoundEntry_TimerMM5"
        Me.cbxSoundEntry_TimerMM5.Size = New System.Drawing.Size(74, 17)
        Me.cbxSoundEntry_TimerMM5.TabIndex = 62
        Me.cbxSoundEntry_TimerMM5.Text = "タイマー５"
        Me.cbxSoundEntry_TimerMM5.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_TimerMM6.AutoSize = True
        Me.cbxSoundEntry_TimerMM6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_TimerMM6.Location = New System.Drawing.Point(104, 67)
        Me.cbxSoundEntry_TimerMM6.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_TimerMM6.Name = "cbxSoundEntry_TimerMM6"
        Me.cbxSoundEntry_TimerMM6.Size = New System.Drawing.Size(74, 17)
        Me.cbxSoundEntry_TimerMM6.TabIndex = 63
        Me.cbxSoundEntry_TimerMM6.Text = "タイマー６"
        Me.cbxSoundEntry_TimerMM6.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_TimerMM3.AutoSize = True
        Me.cbxSoundEntry_TimerMM3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_TimerMM3.Location = New System.Drawing.Point(9, 44)
        Me.cbxSoundEntry_TimerMM3.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_TimerMM3.Name = "cbxSoundEntry_TimerMM3"
        Me.cbxSoundEntry_TimerMM3.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_TimerMM3.TabIndex = 60
        Me.cbxSoundEntry_TimerMM3.Text = "タイマー3"
        Me.cbxSoundEntry_TimerMM3.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_TimerMM4.AutoSize = True
        Me.cbxSoundEntry_TimerMM4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_TimerMM4.Location = New System.Drawing.Point(104, 44)
        Me.cbxSoundEntry_TimerMM4.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_TimerMM4.Name = "cbxSoundEntry_TimerMM4"
        Me.cbxSoundEntry_TimerMM4.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_TimerMM4.TabIndex = 61
        Me.cbxSoundEntry_TimerMM4.Text = "タイマー4"
        Me.cbxSoundEntry_TimerMM4.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_TimerMM1.AutoSize = True
        Me.cbxSoundEntry_TimerMM1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_TimerMM1.Location = New System.Drawing.Point(9, 20)
        Me.cbxSoundEntry_TimerMM1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_TimerMM1.Name = "cbxSoundEntry_TimerMM1"
        Me.cbxSoundEntry_TimerMM1.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_TimerMM1.TabIndex = 58
        Me.cbxSoundEntry_TimerMM1.Text = "タイマー1"
        Me.cbxSoundEntry_TimerMM1.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_TimerMM2.AutoSize = True
        Me.cbxSoundEntry_TimerMM2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_TimerMM2.Location = New System.Drawing.Point(104, 20)
        Me.cbxSoundEntry_TimerMM2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_TimerMM2.Name = "cbxSoundEntry_TimerMM2"
        Me.cbxSoundEntry_TimerMM2.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_TimerMM2.TabIndex = 59
        Me.cbxSoundEntry_TimerMM2.Text = "タイマー2"
        Me.cbxSoundEntry_TimerMM2.UseVisualStyleBackColor = True
        Me.gbxTimerCountDown.Controls.Add(Me.cbxSoundEntry_CountDownTimer5)
        Me.gbxTimerCountDown.Controls.Add(Me.cbxSoundEntry_CountDownTimer6)
        Me.gbxTimerCountDown.Controls.Add(Me.cbxSoundEntry_CountDownTimer3)
        Me.gbxTimerCountDown.Controls.Add(Me.cbxSoundEntry_CountDownTimer4)
        Me.gbxTimerCountDown.Controls.Add(Me.cbxSoundEntry_CountDownTimer1)
        Me.gbxTimerCountDown.Controls.Add(Me.cbxSoundEntry_CountDownTimer2)
        Me.gbxTimerCountDown.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxTimerCountDown.Location = New System.Drawing.Point(9, 228)
        Me.gbxTimerCountDown.Name = "gbxTimerCountDown"
        Me.gbxTimerCountDown.Size = New System.Drawing.Size(259, 80)
        Me.gbxTimerCountDown.TabIndex = 55
        Me.gbxTimerCountDown.TabStop = False
        Me.gbxTimerCountDown.Text = "カウントダウンタイマー"
        Me.cbxSoundEntry_CountDownTimer5.AutoSize = True
        Me.cbxSoundEntry_CountDownTimer5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_CountDownTimer5.Location = New System.Drawing.Point(89, 47)
        Me.cbxSoundEntry_CountDownTimer5.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_CountDownTimer5.Name = "cbxSoundEntry_CountDownTimer5"
        Me.cbxSoundEntry_CountDownTimer5.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_CountDownTimer5.TabIndex = 60
        Me.cbxSoundEntry_CountDownTimer5.Text = "タイマー5"
        Me.cbxSoundEntry_CountDownTimer5.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_CountDownTimer6.AutoSize = True
        Me.cbxSoundEntry_CountDownTimer6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_CountDownTimer6.Location = New System.Drawing.Point(169, 47)
        Me.cbxSoundEntry_CountDownTimer6.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_CountDownTimer6.Name = "cbxSoundEntry_CountDownTimer6"
        Me.cbxSoundEntry_CountDownTimer6.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_CountDownTimer6.TabIndex = 61
        Me.cbxSoundEntry_CountDownTimer6.Text = "タイマー6"
        Me.cbxSoundEntry_CountDownTimer6.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_CountDownTimer3.AutoSize = True
        Me.cbxSoundEntry_CountDownTimer3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_CountDownTimer3.Location = New System.Drawing.Point(169, 23)
        Me.cbxSoundEntry_CountDownTimer3.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_CountDownTimer3.Name = "cbxSoundEntry_CountDownTimer3"
        Me.cbxSoundEntry_CountDownTimer3.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_CountDownTimer3.TabIndex = 58
        Me.cbxSoundEntry_CountDownTimer3.Text = "タイマー3"
        Me.cbxSoundEntry_CountDownTimer3.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_CountDownTimer4.AutoSize = True
        Me.cbxSoundEntry_CountDownTimer4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_CountDownTimer4.Location = New System.Drawing.Point(9, 47)
        Me.cbxSoundEntry_CountDownTimer4.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_CountDownTimer4.Name = "cbxSoundEntry_CountDownTimer4"
        Me.cbxSoundEntry_CountDownTimer4.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_CountDownTimer4.TabIndex = 59
        Me.cbxSoundEntry_CountDownTimer4.Text = "タイマー4"
        Me.cbxSoundEntry_CountDownTimer4.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_CountDownTimer1.AutoSize = True
        Me.cbxSoundEntry_CountDownTimer1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_CountDownTimer1.Location = New System.Drawing.Point(9, 23)
        Me.cbxSoundEntry_CountDownTimer1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_CountDownTimer1.Name = "cbxSoundEntry_CountDownTimer1"
        Me.cbxSoundEntry_CountDownTimer1.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_CountDownTimer1.TabIndex = 56
        Me.cbxSoundEntry_CountDownTimer1.Text = "タイマー1"
        Me.cbxSoundEntry_CountDownTimer1.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_CountDownTimer2.AutoSize = True
        Me.cbxSoundEntry_CountDownTimer2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_CountDownTimer2.Location = New System.Drawing.Point(89, 23)
        Me.cbxSoundEntry_CountDownTimer2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_CountDownTimer2.Name = "cbxSoundEntry_CountDownTimer2"
        Me.cbxSoundEntry_CountDownTimer2.Size = New System.Drawing.Size(72, 17)
        Me.cbxSoundEntry_CountDownTimer2.TabIndex = 57
        Me.cbxSoundEntry_CountDownTimer2.Text = "タイマー2"
        Me.cbxSoundEntry_CountDownTimer2.UseVisualStyleBackColor = True
        Me.gbxSound_TrackBar.BackColor = System.Drawing.SystemColors.Info
        Me.gbxSound_TrackBar.Controls.Add(Me.cbxSoundEntry_TrackBarStart)
        Me.gbxSound_TrackBar.Controls.Add(Me.cbxSoundEntry_TrackBarEnd)
        Me.gbxSound_TrackBar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxSound_TrackBar.Location = New System.Drawing.Point(4, 26)
        Me.gbxSound_TrackBar.Name = "gbxSound_TrackBar"
        Me.gbxSound_TrackBar.Size = New System.Drawing.Size(227, 66)
        Me.gbxSound_TrackBar.TabIndex = 54
        Me.gbxSound_TrackBar.TabStop = False
        Me.gbxSound_TrackBar.Text = "スタート遅延　タイマー"
        Me.cbxSoundEntry_TrackBarStart.AllowDrop = True
        Me.cbxSoundEntry_TrackBarStart.AutoSize = True
        Me.cbxSoundEntry_TrackBarStart.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_TrackBarStart.Location = New System.Drawing.Point(14, 16)
        Me.cbxSoundEntry_TrackBarStart.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_TrackBarStart.Name = "cbxSoundEntry_TrackBarStart"
        Me.cbxSoundEntry_TrackBarStart.Size = New System.Drawing.Size(78, 17)
        Me.cbxSoundEntry_TrackBarStart.TabIndex = 50
        Me.cbxSoundEntry_TrackBarStart.Text = "スタート時"
        Me.cbxSoundEntry_TrackBarStart.UseVisualStyleBackColor = True
        Me.cbxSoundEntry_TrackBarEnd.AllowDrop = True
        Me.cbxSoundEntry_TrackBarEnd.AutoSize = True
        Me.cbxSoundEntry_TrackBarEnd.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSoundEntry_TrackBarEnd.Location = New System.Drawing.Point(14, 39)
        Me.cbxSoundEntry_TrackBarEnd.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxSoundEntry_TrackBarEnd.Name = "cbxSoundEntry_TrackBarEnd"
        Me.cbxSoundEntry_TrackBarEnd.Size = New System.Drawing.Size(65, 17)
        Me.cbxSoundEntry_TrackBarEnd.TabIndex = 51
        Me.cbxSoundEntry_TrackBarEnd.Text = "終了時"
        Me.cbxSoundEntry_TrackBarEnd.UseVisualStyleBackColor = True
        Me.btnSoundEntry.AllowDrop = True
        Me.btnSoundEntry.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSoundEntry.Location = New System.Drawing.Point(346, 12)
        Me.btnSoundEntry.Name = "btnSoundEntry"
        Me.btnSoundEntry.Size = New System.Drawing.Size(111, 39)
        Me.btnSoundEntry.TabIndex = 53
        Me.btnSoundEntry.Text = "ファイル登録"
        Me.btnSoundEntry.UseVisualStyleBackColor = True
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(59, 94)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(27, 19)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "   "
        Me.btnSoundEntryCancel.AllowDrop = True
        Me.btnSoundEntryCancel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSoundEntryCancel.Location = New System.Drawing.Point(347, 59)
        Me.btnSoundEntryCancel.Name = "btnSoundEntryCancel"
        Me.btnSoundEntryCancel.Size = New System.Drawing.Size(111, 39)
        Me.btnSoundEntryCancel.TabIndex = 50
        Me.btnSoundEntryCancel.Text = "登録を取り消す"
        Me.btnSoundEntryCancel.UseVisualStyleBackColor = True
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.pnlMeasure.Controls.Add(Me.tbxMeasure_DelLog)
        Me.pnlMeasure.Controls.Add(Me.tbxStopWatchLog4)
        Me.pnlMeasure.Controls.Add(Me.btnStopWatchLog4)
        Me.pnlMeasure.Controls.Add(Me.Label34)
        Me.pnlMeasure.Controls.Add(Me.tbxStopWatchLog3)
        Me.pnlMeasure.Controls.Add(Me.btnStopWatchLog3)
        Me.pnlMeasure.Controls.Add(Me.tbxStopWatchLog2)
        Me.pnlMeasure.Controls.Add(Me.btnStopWatchLog2)
        Me.pnlMeasure.Controls.Add(Me.tbxStopWatchLog1)
        Me.pnlMeasure.Controls.Add(Me.btnWriteLogFile)
        Me.pnlMeasure.Controls.Add(Me.btnStopWatchLog1)
        Me.pnlMeasure.Controls.Add(Me.tbxStopWatchLog)
        Me.pnlMeasure.Controls.Add(Me.lblTimeMeasure)
        Me.pnlMeasure.Controls.Add(Me.btnStopWatchReset)
        Me.pnlMeasure.Controls.Add(Me.btnStopWatchStart)
        Me.pnlMeasure.Location = New System.Drawing.Point(8, 75)
        Me.pnlMeasure.Name = "pnlMeasure"
        Me.pnlMeasure.Size = New System.Drawing.Size(470, 278)
        Me.pnlMeasure.TabIndex = 50
        Me.tbxMeasure_DelLog.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxMeasure_DelLog.Location = New System.Drawing.Point(362, 164)
        Me.tbxMeasure_DelLog.Name = "tbxMeasure_DelLog"
        Me.tbxMeasure_DelLog.Size = New System.Drawing.Size(62, 37)
        Me.tbxMeasure_DelLog.TabIndex = 80
        Me.tbxMeasure_DelLog.Text = "ログ表示消去"
        Me.tbxMeasure_DelLog.UseVisualStyleBackColor = True
        Me.tbxStopWatchLog4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxStopWatchLog4.Location = New System.Drawing.Point(203, 246)
        Me.tbxStopWatchLog4.Name = "tbxStopWatchLog4"
        Me.tbxStopWatchLog4.Size = New System.Drawing.Size(135, 20)
        Me.tbxStopWatchLog4.TabIndex = 79
        Me.btnStopWatchLog4.AutoSize = True
        Me.btnStopWatchLog4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStopWatchLog4.Location = New System.Drawing.Point(143, 243)
        Me.btnStopWatchLog4.Name = "btnStopWatchLog4"
        Me.btnStopWatchLog4.Size = New System.Drawing.Size(54, 31)
        Me.btnStopWatchLog4.TabIndex = 78
        Me.btnStopWatchLog4.Text = "記録4"
        Me.btnStopWatchLog4.UseVisualStyleBackColor = True
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(19, 7)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(123, 56)
        Me.Label34.TabIndex = 77
        Me.Label34.Text = "時間計測"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tbxStopWatchLog3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxStopWatchLog3.Location = New System.Drawing.Point(203, 216)
        Me.tbxStopWatchLog3.Name = "tbxStopWatchLog3"
        Me.tbxStopWatchLog3.Size = New System.Drawing.Size(135, 20)
        Me.tbxStopWatchLog3.TabIndex = 60
        Me.btnStopWatchLog3.AutoSize = True
        Me.btnStopWatchLog3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStopWatchLog3.Location = New System.Drawing.Point(143, 213)
        Me.btnStopWatchLog3.Name = "btnStopWatchLog3"
        Me.btnStopWatchLog3.Size = New System.Drawing.Size(54, 31)
        Me.btnStopWatchLog3.TabIndex = 59
        Me.btnStopWatchLog3.Text = "記録3"
        Me.btnStopWatchLog3.UseVisualStyleBackColor = True
        Me.tbxStopWatchLog2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxStopWatchLog2.Location = New System.Drawing.Point(203, 188)
        Me.tbxStopWatchLog2.Name = "tbxStopWatchLog2"
        Me.tbxStopWatchLog2.Size = New System.Drawing.Size(135, 20)
        Me.tbxStopWatchLog2.TabIndex = 58
        Me.btnStopWatchLog2.AutoSize = True
        Me.btnStopWatchLog2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStopWatchLog2.Location = New System.Drawing.Point(143, 183)
        Me.btnStopWatchLog2.Name = "btnStopWatchLog2"
        Me.btnStopWatchLog2.Size = New System.Drawing.Size(54, 31)
        Me.btnStopWatchLog2.TabIndex = 57
        Me.btnStopWatchLog2.Text = "記録2"
        Me.btnStopWatchLog2.UseVisualStyleBackColor = True
        Me.tbxStopWatchLog1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxStopWatchLog1.Location = New System.Drawing.Point(203, 156)
        Me.tbxStopWatchLog1.Name = "tbxStopWatchLog1"
        Me.tbxStopWatchLog1.Size = New System.Drawing.Size(135, 20)
        Me.tbxStopWatchLog1.TabIndex = 56
        Me.btnWriteLogFile.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnWriteLogFile.Location = New System.Drawing.Point(362, 216)
        Me.btnWriteLogFile.Name = "btnWriteLogFile"
        Me.btnWriteLogFile.Size = New System.Drawing.Size(62, 37)
        Me.btnWriteLogFile.TabIndex = 55
        Me.btnWriteLogFile.Text = "ファイル出力"
        Me.btnWriteLogFile.UseVisualStyleBackColor = True
        Me.btnStopWatchLog1.AutoSize = True
        Me.btnStopWatchLog1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStopWatchLog1.Location = New System.Drawing.Point(143, 153)
        Me.btnStopWatchLog1.Name = "btnStopWatchLog1"
        Me.btnStopWatchLog1.Size = New System.Drawing.Size(54, 31)
        Me.btnStopWatchLog1.TabIndex = 54
        Me.btnStopWatchLog1.Text = "記録１"
        Me.btnStopWatchLog1.UseVisualStyleBackColor = True
        Me.tbxStopWatchLog.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxStopWatchLog.Location = New System.Drawing.Point(11, 66)
        Me.tbxStopWatchLog.Multiline = True
        Me.tbxStopWatchLog.Name = "tbxStopWatchLog"
        Me.tbxStopWatchLog.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbxStopWatchLog.Size = New System.Drawing.Size(438, 76)
        Me.tbxStopWatchLog.TabIndex = 53
        Me.lblTimeMeasure.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTimeMeasure.Location = New System.Drawing.Point(151, 7)
        Me.lblTimeMeasure.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTimeMeasure.Name = "lblTimeMeasure"
        Me.lblTimeMeasure.Size = New System.Drawing.Size(209, 56)
        Me.lblTimeMeasure.TabIndex = 52
        Me.lblTimeMeasure.Text = "Time"
        Me.lblTimeMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStopWatchReset.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStopWatchReset.Location = New System.Drawing.Point(21, 225)
        Me.btnStopWatchReset.Name = "btnStopWatchReset"
        Me.btnStopWatchReset.Size = New System.Drawing.Size(77, 37)
        Me.btnStopWatchReset.TabIndex = 47
        Me.btnStopWatchReset.Text = "STOP"
        Me.btnStopWatchReset.UseVisualStyleBackColor = True
        Me.btnStopWatchStart.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStopWatchStart.Location = New System.Drawing.Point(21, 164)
        Me.btnStopWatchStart.Name = "btnStopWatchStart"
        Me.btnStopWatchStart.Size = New System.Drawing.Size(77, 56)
        Me.btnStopWatchStart.TabIndex = 46
        Me.btnStopWatchStart.Text = "START"
        Me.btnStopWatchStart.UseVisualStyleBackColor = True
        Me.pnlMesureStart.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlMesureStart.Controls.Add(Me.pnlStartTypeAuto)
        Me.pnlMesureStart.Controls.Add(Me.GroupBox5)
        Me.pnlMesureStart.Controls.Add(Me.pnlStartTypeDelay)
        Me.pnlMesureStart.Location = New System.Drawing.Point(8, 359)
        Me.pnlMesureStart.Name = "pnlMesureStart"
        Me.pnlMesureStart.Size = New System.Drawing.Size(470, 96)
        Me.pnlMesureStart.TabIndex = 53
        Me.pnlStartTypeAuto.Controls.Add(Me.Label25)
        Me.pnlStartTypeAuto.Controls.Add(Me.lblStartTypeSS)
        Me.pnlStartTypeAuto.Controls.Add(Me.nudStartTypeSS)
        Me.pnlStartTypeAuto.Controls.Add(Me.lblStartTypeMM)
        Me.pnlStartTypeAuto.Controls.Add(Me.nudStartTypeMM)
        Me.pnlStartTypeAuto.Controls.Add(Me.lblStartTypeHH)
        Me.pnlStartTypeAuto.Controls.Add(Me.nudStartTypeHH)
        Me.pnlStartTypeAuto.Location = New System.Drawing.Point(139, 64)
        Me.pnlStartTypeAuto.Name = "pnlStartTypeAuto"
        Me.pnlStartTypeAuto.Size = New System.Drawing.Size(319, 31)
        Me.pnlStartTypeAuto.TabIndex = 57
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(4, 9)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(33, 13)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "時刻"
        Me.lblStartTypeSS.AutoSize = True
        Me.lblStartTypeSS.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStartTypeSS.Location = New System.Drawing.Point(253, 9)
        Me.lblStartTypeSS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblStartTypeSS.Name = "lblStartTypeSS"
        Me.lblStartTypeSS.Size = New System.Drawing.Size(20, 13)
        Me.lblStartTypeSS.TabIndex = 62
        Me.lblStartTypeSS.Text = "秒"
        Me.nudStartTypeSS.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudStartTypeSS.Location = New System.Drawing.Point(199, 7)
        Me.nudStartTypeSS.Margin = New System.Windows.Forms.Padding(4)
        Me.nudStartTypeSS.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudStartTypeSS.Name = "nudStartTypeSS"
        Me.nudStartTypeSS.Size = New System.Drawing.Size(44, 20)
        Me.nudStartTypeSS.TabIndex = 61
        Me.nudStartTypeSS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblStartTypeMM.AutoSize = True
        Me.lblStartTypeMM.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStartTypeMM.Location = New System.Drawing.Point(179, 9)
        Me.lblStartTypeMM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblStartTypeMM.Name = "lblStartTypeMM"
        Me.lblStartTypeMM.Size = New System.Drawing.Size(20, 13)
        Me.lblStartTypeMM.TabIndex = 60
        Me.lblStartTypeMM.Text = "分"
        Me.nudStartTypeMM.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudStartTypeMM.Location = New System.Drawing.Point(123, 7)
        Me.nudStartTypeMM.Margin = New System.Windows.Forms.Padding(4)
        Me.nudStartTypeMM.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudStartTypeMM.Name = "nudStartTypeMM"
        Me.nudStartTypeMM.Size = New System.Drawing.Size(44, 20)
        Me.nudStartTypeMM.TabIndex = 59
        Me.nudStartTypeMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblStartTypeHH.AutoSize = True
        Me.lblStartTypeHH.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStartTypeHH.Location = New System.Drawing.Point(101, 12)
        Me.lblStartTypeHH.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblStartTypeHH.Name = "lblStartTypeHH"
        Me.lblStartTypeHH.Size = New System.Drawing.Size(20, 13)
        Me.lblStartTypeHH.TabIndex = 58
        Me.lblStartTypeHH.Text = "時"
        Me.nudStartTypeHH.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudStartTypeHH.Location = New System.Drawing.Point(49, 7)
        Me.nudStartTypeHH.Margin = New System.Windows.Forms.Padding(4)
        Me.nudStartTypeHH.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nudStartTypeHH.Name = "nudStartTypeHH"
        Me.nudStartTypeHH.Size = New System.Drawing.Size(44, 20)
        Me.nudStartTypeHH.TabIndex = 57
        Me.nudStartTypeHH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox5.Controls.Add(Me.rbtnStartType_Normal)
        Me.GroupBox5.Controls.Add(Me.rbtnStartType_Delay)
        Me.GroupBox5.Controls.Add(Me.rbtnStartType_Auto)
        Me.GroupBox5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(4, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(127, 88)
        Me.GroupBox5.TabIndex = 54
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "スタート方法"
        Me.rbtnStartType_Normal.AutoSize = True
        Me.rbtnStartType_Normal.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnStartType_Normal.Location = New System.Drawing.Point(21, 13)
        Me.rbtnStartType_Normal.Name = "rbtnStartType_Normal"
        Me.rbtnStartType_Normal.Size = New System.Drawing.Size(51, 17)
        Me.rbtnStartType_Normal.TabIndex = 56
        Me.rbtnStartType_Normal.TabStop = True
        Me.rbtnStartType_Normal.Text = "通常"
        Me.rbtnStartType_Normal.UseVisualStyleBackColor = True
        Me.rbtnStartType_Delay.AutoSize = True
        Me.rbtnStartType_Delay.Location = New System.Drawing.Point(21, 37)
        Me.rbtnStartType_Delay.Name = "rbtnStartType_Delay"
        Me.rbtnStartType_Delay.Size = New System.Drawing.Size(90, 17)
        Me.rbtnStartType_Delay.TabIndex = 55
        Me.rbtnStartType_Delay.TabStop = True
        Me.rbtnStartType_Delay.Text = "遅延スタート"
        Me.rbtnStartType_Delay.UseVisualStyleBackColor = True
        Me.rbtnStartType_Auto.AutoSize = True
        Me.rbtnStartType_Auto.Location = New System.Drawing.Point(21, 61)
        Me.rbtnStartType_Auto.Name = "rbtnStartType_Auto"
        Me.rbtnStartType_Auto.Size = New System.Drawing.Size(94, 17)
        Me.rbtnStartType_Auto.TabIndex = 54
        Me.rbtnStartType_Auto.TabStop = True
        Me.rbtnStartType_Auto.Text = "オートスタート"
        Me.rbtnStartType_Auto.UseVisualStyleBackColor = True
        Me.pnlStartTypeDelay.Controls.Add(Me.Label23)
        Me.pnlStartTypeDelay.Controls.Add(Me.lblStartTypeDelay)
        Me.pnlStartTypeDelay.Controls.Add(Me.nudStartTypeDelay)
        Me.pnlStartTypeDelay.Location = New System.Drawing.Point(139, 31)
        Me.pnlStartTypeDelay.Name = "pnlStartTypeDelay"
        Me.pnlStartTypeDelay.Size = New System.Drawing.Size(319, 31)
        Me.pnlStartTypeDelay.TabIndex = 56
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(141, 10)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 13)
        Me.Label23.TabIndex = 63
        Me.Label23.Text = "秒"
        Me.lblStartTypeDelay.AutoSize = True
        Me.lblStartTypeDelay.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStartTypeDelay.Location = New System.Drawing.Point(4, 10)
        Me.lblStartTypeDelay.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblStartTypeDelay.Name = "lblStartTypeDelay"
        Me.lblStartTypeDelay.Size = New System.Drawing.Size(72, 13)
        Me.lblStartTypeDelay.TabIndex = 58
        Me.lblStartTypeDelay.Text = "スタート遅延"
        Me.nudStartTypeDelay.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudStartTypeDelay.Increment = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudStartTypeDelay.Location = New System.Drawing.Point(79, 7)
        Me.nudStartTypeDelay.Margin = New System.Windows.Forms.Padding(4)
        Me.nudStartTypeDelay.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.nudStartTypeDelay.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudStartTypeDelay.Name = "nudStartTypeDelay"
        Me.nudStartTypeDelay.Size = New System.Drawing.Size(60, 20)
        Me.nudStartTypeDelay.TabIndex = 57
        Me.nudStartTypeDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudStartTypeDelay.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.btnUP.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUP.Location = New System.Drawing.Point(254, 9)
        Me.btnUP.Name = "btnUP"
        Me.btnUP.Size = New System.Drawing.Size(40, 40)
        Me.btnUP.TabIndex = 74
        Me.btnUP.Text = "▲"
        Me.btnUP.UseVisualStyleBackColor = True
        Me.btnDown.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDown.Location = New System.Drawing.Point(300, 9)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(40, 40)
        Me.btnDown.TabIndex = 75
        Me.btnDown.Text = "▼"
        Me.btnDown.UseVisualStyleBackColor = True
        Me.pnlDateTime.Controls.Add(Me.btnEnd)
        Me.pnlDateTime.Controls.Add(Me.btnHelp)
        Me.pnlDateTime.Controls.Add(Me.btnSetting)
        Me.pnlDateTime.Controls.Add(Me.btnDown)
        Me.pnlDateTime.Controls.Add(Me.lblTimeNow)
        Me.pnlDateTime.Controls.Add(Me.btnUP)
        Me.pnlDateTime.Controls.Add(Me.lblDateNow)
        Me.pnlDateTime.Location = New System.Drawing.Point(1, 1)
        Me.pnlDateTime.Name = "pnlDateTime"
        Me.pnlDateTime.Size = New System.Drawing.Size(470, 56)
        Me.pnlDateTime.TabIndex = 76
        Me.btnEnd.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEnd.Location = New System.Drawing.Point(398, 10)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(45, 40)
        Me.btnEnd.TabIndex = 78
        Me.btnEnd.Text = "終了"
        Me.btnEnd.UseVisualStyleBackColor = True
        Me.btnHelp.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHelp.Location = New System.Drawing.Point(445, 9)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(20, 40)
        Me.btnHelp.TabIndex = 77
        Me.btnHelp.Text = "?"
        Me.btnHelp.UseVisualStyleBackColor = True
        Me.btnSetting.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSetting.Location = New System.Drawing.Point(349, 10)
        Me.btnSetting.Name = "btnSetting"
        Me.btnSetting.Size = New System.Drawing.Size(45, 40)
        Me.btnSetting.TabIndex = 76
        Me.btnSetting.Text = "設定"
        Me.btnSetting.UseVisualStyleBackColor = True
        Me.lblTraclBar_Title.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblTraclBar_Title.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTraclBar_Title.Location = New System.Drawing.Point(515, 321)
        Me.lblTraclBar_Title.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTraclBar_Title.Name = "lblTraclBar_Title"
        Me.lblTraclBar_Title.Size = New System.Drawing.Size(470, 51)
        Me.lblTraclBar_Title.TabIndex = 77
        Me.lblTraclBar_Title.Text = "スタート待機中"
        Me.lblTraclBar_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pnlscheduleTimer.Controls.Add(Me.lblMesScheduleFile)
        Me.pnlscheduleTimer.Controls.Add(Me.btnReadSchedule)
        Me.pnlscheduleTimer.Controls.Add(Me.btnWriteSchedule)
        Me.pnlscheduleTimer.Controls.Add(Me.Label52)
        Me.pnlscheduleTimer.Controls.Add(Me.lblscheduleTime)
        Me.pnlscheduleTimer.Controls.Add(Me.btnSchedule_Stop)
        Me.pnlscheduleTimer.Controls.Add(Me.Label40)
        Me.pnlscheduleTimer.Controls.Add(Me.Label39)
        Me.pnlscheduleTimer.Controls.Add(Me.rtbxScheduleList)
        Me.pnlscheduleTimer.Controls.Add(Me.btnSchedule_DelAll)
        Me.pnlscheduleTimer.Controls.Add(Me.btnSchedule_Start)
        Me.pnlscheduleTimer.Controls.Add(Me.Label6)
        Me.pnlscheduleTimer.Controls.Add(Me.pnlscheduleTimer_Dataentry)
        Me.pnlscheduleTimer.Location = New System.Drawing.Point(500, 507)
        Me.pnlscheduleTimer.Name = "pnlscheduleTimer"
        Me.pnlscheduleTimer.Size = New System.Drawing.Size(470, 432)
        Me.pnlscheduleTimer.TabIndex = 78
        Me.lblMesScheduleFile.AutoSize = True
        Me.lblMesScheduleFile.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMesScheduleFile.Location = New System.Drawing.Point(185, 391)
        Me.lblMesScheduleFile.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMesScheduleFile.Name = "lblMesScheduleFile"
        Me.lblMesScheduleFile.Size = New System.Drawing.Size(75, 13)
        Me.lblMesScheduleFile.TabIndex = 110
        Me.lblMesScheduleFile.Text = "動作メセージ"
        Me.btnReadSchedule.AllowDrop = True
        Me.btnReadSchedule.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReadSchedule.Location = New System.Drawing.Point(6, 394)
        Me.btnReadSchedule.Name = "btnReadSchedule"
        Me.btnReadSchedule.Size = New System.Drawing.Size(135, 22)
        Me.btnReadSchedule.TabIndex = 109
        Me.btnReadSchedule.Text = "スケジュール読み込み"
        Me.btnReadSchedule.UseVisualStyleBackColor = True
        Me.btnWriteSchedule.AllowDrop = True
        Me.btnWriteSchedule.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnWriteSchedule.Location = New System.Drawing.Point(6, 368)
        Me.btnWriteSchedule.Name = "btnWriteSchedule"
        Me.btnWriteSchedule.Size = New System.Drawing.Size(135, 22)
        Me.btnWriteSchedule.TabIndex = 108
        Me.btnWriteSchedule.Text = "スケジュール保存"
        Me.btnWriteSchedule.UseVisualStyleBackColor = True
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(112, 137)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(67, 13)
        Me.Label52.TabIndex = 107
        Me.Label52.Text = "[予定時刻]"
        Me.lblscheduleTime.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblscheduleTime.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblscheduleTime.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblscheduleTime.Location = New System.Drawing.Point(0, 209)
        Me.lblscheduleTime.Name = "lblscheduleTime"
        Me.lblscheduleTime.Size = New System.Drawing.Size(470, 92)
        Me.lblscheduleTime.TabIndex = 106
        Me.lblscheduleTime.Text = "スケジュール経過時間"
        Me.lblscheduleTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSchedule_Stop.AllowDrop = True
        Me.btnSchedule_Stop.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSchedule_Stop.Location = New System.Drawing.Point(357, 386)
        Me.btnSchedule_Stop.Name = "btnSchedule_Stop"
        Me.btnSchedule_Stop.Size = New System.Drawing.Size(72, 39)
        Me.btnSchedule_Stop.TabIndex = 105
        Me.btnSchedule_Stop.Text = "停止"
        Me.btnSchedule_Stop.UseVisualStyleBackColor = True
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(197, 137)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(65, 13)
        Me.Label40.TabIndex = 104
        Me.Label40.Text = "[メッセージ]"
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(12, 137)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(67, 13)
        Me.Label39.TabIndex = 103
        Me.Label39.Text = "[経過時間]"
        Me.rtbxScheduleList.Location = New System.Drawing.Point(1, 156)
        Me.rtbxScheduleList.Name = "rtbxScheduleList"
        Me.rtbxScheduleList.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbxScheduleList.Size = New System.Drawing.Size(465, 181)
        Me.rtbxScheduleList.TabIndex = 79
        Me.rtbxScheduleList.Text = ""
        Me.btnSchedule_DelAll.AllowDrop = True
        Me.btnSchedule_DelAll.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSchedule_DelAll.Location = New System.Drawing.Point(6, 343)
        Me.btnSchedule_DelAll.Name = "btnSchedule_DelAll"
        Me.btnSchedule_DelAll.Size = New System.Drawing.Size(135, 22)
        Me.btnSchedule_DelAll.TabIndex = 101
        Me.btnSchedule_DelAll.Text = "スケジュール消去"
        Me.btnSchedule_DelAll.UseVisualStyleBackColor = True
        Me.btnSchedule_Start.AllowDrop = True
        Me.btnSchedule_Start.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSchedule_Start.Location = New System.Drawing.Point(357, 343)
        Me.btnSchedule_Start.Name = "btnSchedule_Start"
        Me.btnSchedule_Start.Size = New System.Drawing.Size(72, 39)
        Me.btnSchedule_Start.TabIndex = SCHEDULE_DATAMAX
        Me.btnSchedule_Start.Text = "実行"
        Me.btnSchedule_Start.UseVisualStyleBackColor = True
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 8)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "[スケジュール]"
        Me.pnlscheduleTimer_Dataentry.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlscheduleTimer_Dataentry.Controls.Add(Me.btnSchedule_Del)
        Me.pnlscheduleTimer_Dataentry.Controls.Add(Me.Label38)
        Me.pnlscheduleTimer_Dataentry.Controls.Add(Me.Label29)
        Me.pnlscheduleTimer_Dataentry.Controls.Add(Me.btnSchedule_Sound)
        Me.pnlscheduleTimer_Dataentry.Controls.Add(Me.btnScheduleDown)
        Me.pnlscheduleTimer_Dataentry.Controls.Add(Me.btnSchedule_Entry)
        Me.pnlscheduleTimer_Dataentry.Controls.Add(Me.btnScheduleUP)
        Me.pnlscheduleTimer_Dataentry.Controls.Add(Me.tbxSchedule_Mes)
        Me.pnlscheduleTimer_Dataentry.Controls.Add(Me.Label37)
        Me.pnlscheduleTimer_Dataentry.Controls.Add(Me.nudSchedule_MM)
        Me.pnlscheduleTimer_Dataentry.Controls.Add(Me.nudSchedule_SS)
        Me.pnlscheduleTimer_Dataentry.Controls.Add(Me.nudSchedule_HH)
        Me.pnlscheduleTimer_Dataentry.Controls.Add(Me.Label35)
        Me.pnlscheduleTimer_Dataentry.Controls.Add(Me.Label36)
        Me.pnlscheduleTimer_Dataentry.Location = New System.Drawing.Point(0, 31)
        Me.pnlscheduleTimer_Dataentry.Name = "pnlscheduleTimer_Dataentry"
        Me.pnlscheduleTimer_Dataentry.Size = New System.Drawing.Size(470, 92)
        Me.pnlscheduleTimer_Dataentry.TabIndex = 98
        Me.btnSchedule_Del.AllowDrop = True
        Me.btnSchedule_Del.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSchedule_Del.Location = New System.Drawing.Point(403, 9)
        Me.btnSchedule_Del.Name = "btnSchedule_Del"
        Me.btnSchedule_Del.Size = New System.Drawing.Size(60, 45)
        Me.btnSchedule_Del.TabIndex = 103
        Me.btnSchedule_Del.Text = "削除"
        Me.btnSchedule_Del.UseVisualStyleBackColor = True
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(65, 70)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(57, 13)
        Me.Label38.TabIndex = 102
        Me.Label38.Text = "メッセージ"
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(65, 41)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(59, 13)
        Me.Label29.TabIndex = 80
        Me.Label29.Text = "経過時間"
        Me.btnSchedule_Sound.AllowDrop = True
        Me.btnSchedule_Sound.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSchedule_Sound.Location = New System.Drawing.Point(342, 60)
        Me.btnSchedule_Sound.Name = "btnSchedule_Sound"
        Me.btnSchedule_Sound.Size = New System.Drawing.Size(120, 26)
        Me.btnSchedule_Sound.TabIndex = SCHEDULE_DATAMAX
        Me.btnSchedule_Sound.Text = "サウンドファイル登録"
        Me.btnSchedule_Sound.UseVisualStyleBackColor = True
        Me.btnScheduleDown.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScheduleDown.Location = New System.Drawing.Point(5, 7)
        Me.btnScheduleDown.Name = "btnScheduleDown"
        Me.btnScheduleDown.Size = New System.Drawing.Size(40, 40)
        Me.btnScheduleDown.TabIndex = 101
        Me.btnScheduleDown.Text = "▲"
        Me.btnScheduleDown.UseVisualStyleBackColor = True
        Me.btnSchedule_Entry.AllowDrop = True
        Me.btnSchedule_Entry.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSchedule_Entry.Location = New System.Drawing.Point(343, 9)
        Me.btnSchedule_Entry.Name = "btnSchedule_Entry"
        Me.btnSchedule_Entry.Size = New System.Drawing.Size(60, 45)
        Me.btnSchedule_Entry.TabIndex = 99
        Me.btnSchedule_Entry.Text = "登録"
        Me.btnSchedule_Entry.UseVisualStyleBackColor = True
        Me.btnScheduleUP.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScheduleUP.Location = New System.Drawing.Point(5, 49)
        Me.btnScheduleUP.Name = "btnScheduleUP"
        Me.btnScheduleUP.Size = New System.Drawing.Size(40, 40)
        Me.btnScheduleUP.TabIndex = SCHEDULE_DATAMAX
        Me.btnScheduleUP.Text = "▼"
        Me.btnScheduleUP.UseVisualStyleBackColor = True
        Me.tbxSchedule_Mes.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxSchedule_Mes.Location = New System.Drawing.Point(143, 65)
        Me.tbxSchedule_Mes.Name = "tbxSchedule_Mes"
        Me.tbxSchedule_Mes.Size = New System.Drawing.Size(193, 20)
        Me.tbxSchedule_Mes.TabIndex = 80
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(304, 18)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(20, 13)
        Me.Label37.TabIndex = 97
        Me.Label37.Text = "秒"
        Me.nudSchedule_MM.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudSchedule_MM.Location = New System.Drawing.Point(210, 35)
        Me.nudSchedule_MM.Margin = New System.Windows.Forms.Padding(4)
        Me.nudSchedule_MM.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSchedule_MM.Name = "nudSchedule_MM"
        Me.nudSchedule_MM.Size = New System.Drawing.Size(59, 23)
        Me.nudSchedule_MM.TabIndex = 93
        Me.nudSchedule_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudSchedule_SS.DecimalPlaces = 1
        Me.nudSchedule_SS.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudSchedule_SS.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudSchedule_SS.Location = New System.Drawing.Point(277, 35)
        Me.nudSchedule_SS.Margin = New System.Windows.Forms.Padding(4)
        Me.nudSchedule_SS.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSchedule_SS.Name = "nudSchedule_SS"
        Me.nudSchedule_SS.Size = New System.Drawing.Size(59, 23)
        Me.nudSchedule_SS.TabIndex = 96
        Me.nudSchedule_SS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudSchedule_HH.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudSchedule_HH.Location = New System.Drawing.Point(143, 35)
        Me.nudSchedule_HH.Margin = New System.Windows.Forms.Padding(4)
        Me.nudSchedule_HH.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nudSchedule_HH.Name = "nudSchedule_HH"
        Me.nudSchedule_HH.Size = New System.Drawing.Size(59, 23)
        Me.nudSchedule_HH.TabIndex = 92
        Me.nudSchedule_HH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(228, 16)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(20, 13)
        Me.Label35.TabIndex = 95
        Me.Label35.Text = "分"
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(159, 16)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(20, 13)
        Me.Label36.TabIndex = 94
        Me.Label36.Text = "時"
        Me.pnlScheduleSetting.Controls.Add(Me.GroupBox6)
        Me.pnlScheduleSetting.Controls.Add(Me.GroupBox4)
        Me.pnlScheduleSetting.Controls.Add(Me.Label41)
        Me.pnlScheduleSetting.Location = New System.Drawing.Point(1060, 498)
        Me.pnlScheduleSetting.Name = "pnlScheduleSetting"
        Me.pnlScheduleSetting.Size = New System.Drawing.Size(470, 294)
        Me.pnlScheduleSetting.TabIndex = 79
        Me.GroupBox6.Controls.Add(Me.nudMakerR_Schedule)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.nudMakerB_Schedule)
        Me.GroupBox6.Controls.Add(Me.nudMakerG_Schedule)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(10, 165)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(214, 74)
        Me.GroupBox6.TabIndex = 93
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "マーカー色"
        Me.nudMakerR_Schedule.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudMakerR_Schedule.Location = New System.Drawing.Point(18, 38)
        Me.nudMakerR_Schedule.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudMakerR_Schedule.Name = "nudMakerR_Schedule"
        Me.nudMakerR_Schedule.Size = New System.Drawing.Size(44, 20)
        Me.nudMakerR_Schedule.TabIndex = 80
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(16, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(15, 13)
        Me.Label26.TabIndex = 81
        Me.Label26.Text = "R"
        Me.nudMakerB_Schedule.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudMakerB_Schedule.Location = New System.Drawing.Point(133, 38)
        Me.nudMakerB_Schedule.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudMakerB_Schedule.Name = "nudMakerB_Schedule"
        Me.nudMakerB_Schedule.Size = New System.Drawing.Size(44, 20)
        Me.nudMakerB_Schedule.TabIndex = 77
        Me.nudMakerB_Schedule.Value = New Decimal(New Integer() {180, 0, 0, 0})
        Me.nudMakerG_Schedule.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudMakerG_Schedule.Location = New System.Drawing.Point(78, 38)
        Me.nudMakerG_Schedule.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudMakerG_Schedule.Name = "nudMakerG_Schedule"
        Me.nudMakerG_Schedule.Size = New System.Drawing.Size(44, 20)
        Me.nudMakerG_Schedule.TabIndex = 76
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(134, 23)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(15, 13)
        Me.Label27.TabIndex = 79
        Me.Label27.Text = "B"
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(76, 23)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(16, 13)
        Me.Label53.TabIndex = 78
        Me.Label53.Text = "G"
        Me.GroupBox4.Controls.Add(Me.nudFontR_Schedule)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.nudFontB_Schedule)
        Me.GroupBox4.Controls.Add(Me.nudFontG_Schedule)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.lbxStyle_Schedule)
        Me.GroupBox4.Controls.Add(Me.nudFontSize_Schedule)
        Me.GroupBox4.Controls.Add(Me.lbxFont_Schedule)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(10, 33)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(299, 126)
        Me.GroupBox4.TabIndex = 92
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "フォント"
        Me.nudFontR_Schedule.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudFontR_Schedule.Location = New System.Drawing.Point(79, 90)
        Me.nudFontR_Schedule.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFontR_Schedule.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFontR_Schedule.Name = "nudFontR_Schedule"
        Me.nudFontR_Schedule.Size = New System.Drawing.Size(44, 20)
        Me.nudFontR_Schedule.TabIndex = 96
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(77, 75)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(15, 13)
        Me.Label49.TabIndex = 97
        Me.Label49.Text = "R"
        Me.nudFontB_Schedule.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudFontB_Schedule.Location = New System.Drawing.Point(194, 90)
        Me.nudFontB_Schedule.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFontB_Schedule.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFontB_Schedule.Name = "nudFontB_Schedule"
        Me.nudFontB_Schedule.Size = New System.Drawing.Size(44, 20)
        Me.nudFontB_Schedule.TabIndex = 93
        Me.nudFontG_Schedule.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudFontG_Schedule.Location = New System.Drawing.Point(139, 90)
        Me.nudFontG_Schedule.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFontG_Schedule.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFontG_Schedule.Name = "nudFontG_Schedule"
        Me.nudFontG_Schedule.Size = New System.Drawing.Size(44, 20)
        Me.nudFontG_Schedule.TabIndex = 92
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(195, 75)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(15, 13)
        Me.Label50.TabIndex = 95
        Me.Label50.Text = "B"
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(137, 75)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(16, 13)
        Me.Label51.TabIndex = 94
        Me.Label51.Text = "G"
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(187, 47)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(46, 13)
        Me.Label47.TabIndex = 87
        Me.Label47.Text = "[サイズ]"
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(16, 84)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(28, 13)
        Me.Label45.TabIndex = 91
        Me.Label45.Text = "[色]"
        Me.lbxStyle_Schedule.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbxStyle_Schedule.FormattingEnabled = True
        Me.lbxStyle_Schedule.ItemHeight = 15
        Me.lbxStyle_Schedule.Location = New System.Drawing.Point(77, 47)
        Me.lbxStyle_Schedule.Margin = New System.Windows.Forms.Padding(4)
        Me.lbxStyle_Schedule.Name = "lbxStyle_Schedule"
        Me.lbxStyle_Schedule.Size = New System.Drawing.Size(103, 19)
        Me.lbxStyle_Schedule.TabIndex = 85
        Me.nudFontSize_Schedule.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudFontSize_Schedule.Location = New System.Drawing.Point(240, 44)
        Me.nudFontSize_Schedule.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFontSize_Schedule.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudFontSize_Schedule.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudFontSize_Schedule.Name = "nudFontSize_Schedule"
        Me.nudFontSize_Schedule.Size = New System.Drawing.Size(44, 20)
        Me.nudFontSize_Schedule.TabIndex = 83
        Me.nudFontSize_Schedule.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFontSize_Schedule.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.lbxFont_Schedule.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbxFont_Schedule.FormattingEnabled = True
        Me.lbxFont_Schedule.ItemHeight = 15
        Me.lbxFont_Schedule.Location = New System.Drawing.Point(77, 23)
        Me.lbxFont_Schedule.Margin = New System.Windows.Forms.Padding(4)
        Me.lbxFont_Schedule.Name = "lbxFont_Schedule"
        Me.lbxFont_Schedule.Size = New System.Drawing.Size(205, 19)
        Me.lbxFont_Schedule.TabIndex = 84
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(11, 47)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(54, 13)
        Me.Label46.TabIndex = 88
        Me.Label46.Text = "[スタイル]"
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(11, 23)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(52, 13)
        Me.Label48.TabIndex = 86
        Me.Label48.Text = "[フォント]"
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(4, 9)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(177, 13)
        Me.Label41.TabIndex = 31
        Me.Label41.Text = "[スケジュール　全画面表示設定]"
        Me.pnlDateTime_Setting.Controls.Add(Me.gbxalaermMsg)
        Me.pnlDateTime_Setting.Controls.Add(Me.gbxTypeDispTime)
        Me.pnlDateTime_Setting.Controls.Add(Me.gbxCommon_setting)
        Me.pnlDateTime_Setting.Location = New System.Drawing.Point(19, 633)
        Me.pnlDateTime_Setting.Name = "pnlDateTime_Setting"
        Me.pnlDateTime_Setting.Size = New System.Drawing.Size(510, 461)
        Me.pnlDateTime_Setting.TabIndex = 80
        Me.gbxalaermMsg.Controls.Add(Me.nudMsg_Alarm_BackR)
        Me.gbxalaermMsg.Controls.Add(Me.Label58)
        Me.gbxalaermMsg.Controls.Add(Me.nudMsg_Alarm_BackB)
        Me.gbxalaermMsg.Controls.Add(Me.nudMsg_Alarm_BackG)
        Me.gbxalaermMsg.Controls.Add(Me.Label59)
        Me.gbxalaermMsg.Controls.Add(Me.Label60)
        Me.gbxalaermMsg.Controls.Add(Me.Label61)
        Me.gbxalaermMsg.Controls.Add(Me.cbxFormPopUp_Alarm)
        Me.gbxalaermMsg.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxalaermMsg.Location = New System.Drawing.Point(16, 357)
        Me.gbxalaermMsg.Name = "gbxalaermMsg"
        Me.gbxalaermMsg.Size = New System.Drawing.Size(390, 86)
        Me.gbxalaermMsg.TabIndex = 96
        Me.gbxalaermMsg.TabStop = False
        Me.gbxalaermMsg.Text = "アラーム時の表示"
        Me.nudMsg_Alarm_BackR.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudMsg_Alarm_BackR.Location = New System.Drawing.Point(97, 57)
        Me.nudMsg_Alarm_BackR.Margin = New System.Windows.Forms.Padding(4)
        Me.nudMsg_Alarm_BackR.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudMsg_Alarm_BackR.Name = "nudMsg_Alarm_BackR"
        Me.nudMsg_Alarm_BackR.Size = New System.Drawing.Size(44, 20)
        Me.nudMsg_Alarm_BackR.TabIndex = 103
        Me.nudMsg_Alarm_BackR.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(95, 42)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(15, 13)
        Me.Label58.TabIndex = 104
        Me.Label58.Text = "R"
        Me.nudMsg_Alarm_BackB.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudMsg_Alarm_BackB.Location = New System.Drawing.Point(212, 57)
        Me.nudMsg_Alarm_BackB.Margin = New System.Windows.Forms.Padding(4)
        Me.nudMsg_Alarm_BackB.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudMsg_Alarm_BackB.Name = "nudMsg_Alarm_BackB"
        Me.nudMsg_Alarm_BackB.Size = New System.Drawing.Size(44, 20)
        Me.nudMsg_Alarm_BackB.TabIndex = SCHEDULE_DATAMAX
        Me.nudMsg_Alarm_BackG.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudMsg_Alarm_BackG.Location = New System.Drawing.Point(157, 57)
        Me.nudMsg_Alarm_BackG.Margin = New System.Windows.Forms.Padding(4)
        Me.nudMsg_Alarm_BackG.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudMsg_Alarm_BackG.Name = "nudMsg_Alarm_BackG"
        Me.nudMsg_Alarm_BackG.Size = New System.Drawing.Size(44, 20)
        Me.nudMsg_Alarm_BackG.TabIndex = 99
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(213, 42)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(15, 13)
        Me.Label59.TabIndex = 102
        Me.Label59.Text = "B"
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(155, 42)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(16, 13)
        Me.Label60.TabIndex = 101
        Me.Label60.Text = "G"
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(34, 51)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(54, 13)
        Me.Label61.TabIndex = 98
        Me.Label61.Text = "[背景色]"
        Me.cbxFormPopUp_Alarm.AutoSize = True
        Me.cbxFormPopUp_Alarm.Location = New System.Drawing.Point(42, 22)
        Me.cbxFormPopUp_Alarm.Name = "cbxFormPopUp_Alarm"
        Me.cbxFormPopUp_Alarm.Size = New System.Drawing.Size(147, 17)
        Me.cbxFormPopUp_Alarm.TabIndex = 0
        Me.cbxFormPopUp_Alarm.Text = "アラーム時にポップアップ"
        Me.cbxFormPopUp_Alarm.UseVisualStyleBackColor = True
        Me.gbxTypeDispTime.Controls.Add(Me.rbtnDispTimeNow_Mode11)
        Me.gbxTypeDispTime.Controls.Add(Me.rbtnDispTimeNow_Mode0)
        Me.gbxTypeDispTime.Controls.Add(Me.rbtnDispTimeNow_Mode13)
        Me.gbxTypeDispTime.Controls.Add(Me.rbtnDispTimeNow_Mode1)
        Me.gbxTypeDispTime.Controls.Add(Me.rbtnDispTimeNow_Mode12)
        Me.gbxTypeDispTime.Controls.Add(Me.rbtnDispTimeNow_Mode2)
        Me.gbxTypeDispTime.Controls.Add(Me.rbtnDispTimeNow_Mode3)
        Me.gbxTypeDispTime.Controls.Add(Me.rbtnDispTimeNow_Mode10)
        Me.gbxTypeDispTime.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxTypeDispTime.Location = New System.Drawing.Point(16, 14)
        Me.gbxTypeDispTime.Name = "gbxTypeDispTime"
        Me.gbxTypeDispTime.Size = New System.Drawing.Size(379, 207)
        Me.gbxTypeDispTime.TabIndex = 95
        Me.gbxTypeDispTime.TabStop = False
        Me.gbxTypeDispTime.Text = "時刻の時刻形式"
        Me.rbtnDispTimeNow_Mode11.AutoSize = True
        Me.rbtnDispTimeNow_Mode11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnDispTimeNow_Mode11.Location = New System.Drawing.Point(36, 129)
        Me.rbtnDispTimeNow_Mode11.Name = "rbtnDispTimeNow_Mode11"
        Me.rbtnDispTimeNow_Mode11.Size = New System.Drawing.Size(178, 17)
        Me.rbtnDispTimeNow_Mode11.TabIndex = 5
        Me.rbtnDispTimeNow_Mode11.TabStop = True
        Me.rbtnDispTimeNow_Mode11.Text = "12時間制　HH時MM分SS秒"
        Me.rbtnDispTimeNow_Mode11.UseVisualStyleBackColor = True
        Me.rbtnDispTimeNow_Mode0.AutoSize = True
        Me.rbtnDispTimeNow_Mode0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnDispTimeNow_Mode0.Location = New System.Drawing.Point(36, 25)
        Me.rbtnDispTimeNow_Mode0.Name = "rbtnDispTimeNow_Mode0"
        Me.rbtnDispTimeNow_Mode0.Size = New System.Drawing.Size(145, 17)
        Me.rbtnDispTimeNow_Mode0.TabIndex = 0
        Me.rbtnDispTimeNow_Mode0.TabStop = True
        Me.rbtnDispTimeNow_Mode0.Text = "24時間制　HH:MM:SS"
        Me.rbtnDispTimeNow_Mode0.UseVisualStyleBackColor = True
        Me.rbtnDispTimeNow_Mode13.AutoSize = True
        Me.rbtnDispTimeNow_Mode13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnDispTimeNow_Mode13.Location = New System.Drawing.Point(36, 170)
        Me.rbtnDispTimeNow_Mode13.Name = "rbtnDispTimeNow_Mode13"
        Me.rbtnDispTimeNow_Mode13.Size = New System.Drawing.Size(240, 17)
        Me.rbtnDispTimeNow_Mode13.TabIndex = 7
        Me.rbtnDispTimeNow_Mode13.TabStop = True
        Me.rbtnDispTimeNow_Mode13.Text = "12時間制　HH時MM分SS秒　（漢数字）"
        Me.rbtnDispTimeNow_Mode13.UseVisualStyleBackColor = True
        Me.rbtnDispTimeNow_Mode1.AutoSize = True
        Me.rbtnDispTimeNow_Mode1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnDispTimeNow_Mode1.Location = New System.Drawing.Point(36, 47)
        Me.rbtnDispTimeNow_Mode1.Name = "rbtnDispTimeNow_Mode1"
        Me.rbtnDispTimeNow_Mode1.Size = New System.Drawing.Size(178, 17)
        Me.rbtnDispTimeNow_Mode1.TabIndex = 1
        Me.rbtnDispTimeNow_Mode1.TabStop = True
        Me.rbtnDispTimeNow_Mode1.Text = "24時間制　HH時MM分SS秒"
        Me.rbtnDispTimeNow_Mode1.UseVisualStyleBackColor = True
        Me.rbtnDispTimeNow_Mode12.AutoSize = True
        Me.rbtnDispTimeNow_Mode12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnDispTimeNow_Mode12.Location = New System.Drawing.Point(36, 149)
        Me.rbtnDispTimeNow_Mode12.Name = "rbtnDispTimeNow_Mode12"
        Me.rbtnDispTimeNow_Mode12.Size = New System.Drawing.Size(207, 17)
        Me.rbtnDispTimeNow_Mode12.TabIndex = 6
        Me.rbtnDispTimeNow_Mode12.TabStop = True
        Me.rbtnDispTimeNow_Mode12.Text = "12時間制　HH:MM:SS　（漢数字）"
        Me.rbtnDispTimeNow_Mode12.UseVisualStyleBackColor = True
        Me.rbtnDispTimeNow_Mode2.AutoSize = True
        Me.rbtnDispTimeNow_Mode2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnDispTimeNow_Mode2.Location = New System.Drawing.Point(36, 67)
        Me.rbtnDispTimeNow_Mode2.Name = "rbtnDispTimeNow_Mode2"
        Me.rbtnDispTimeNow_Mode2.Size = New System.Drawing.Size(207, 17)
        Me.rbtnDispTimeNow_Mode2.TabIndex = 2
        Me.rbtnDispTimeNow_Mode2.TabStop = True
        Me.rbtnDispTimeNow_Mode2.Text = "24時間制　HH:MM:SS　（漢数字）"
        Me.rbtnDispTimeNow_Mode2.UseVisualStyleBackColor = True
        Me.rbtnDispTimeNow_Mode3.AutoSize = True
        Me.rbtnDispTimeNow_Mode3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnDispTimeNow_Mode3.Location = New System.Drawing.Point(36, 87)
        Me.rbtnDispTimeNow_Mode3.Name = "rbtnDispTimeNow_Mode3"
        Me.rbtnDispTimeNow_Mode3.Size = New System.Drawing.Size(240, 17)
        Me.rbtnDispTimeNow_Mode3.TabIndex = 3
        Me.rbtnDispTimeNow_Mode3.TabStop = True
        Me.rbtnDispTimeNow_Mode3.Text = "24時間制　HH時MM分SS秒　（漢数字）"
        Me.rbtnDispTimeNow_Mode3.UseVisualStyleBackColor = True
        Me.rbtnDispTimeNow_Mode10.AutoSize = True
        Me.rbtnDispTimeNow_Mode10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnDispTimeNow_Mode10.Location = New System.Drawing.Point(36, 111)
        Me.rbtnDispTimeNow_Mode10.Name = "rbtnDispTimeNow_Mode10"
        Me.rbtnDispTimeNow_Mode10.Size = New System.Drawing.Size(145, 17)
        Me.rbtnDispTimeNow_Mode10.TabIndex = 4
        Me.rbtnDispTimeNow_Mode10.TabStop = True
        Me.rbtnDispTimeNow_Mode10.Text = "12時間制　HH:MM:SS"
        Me.rbtnDispTimeNow_Mode10.UseVisualStyleBackColor = True
        Me.gbxCommon_setting.Controls.Add(Me.nudFontR_Time)
        Me.gbxCommon_setting.Controls.Add(Me.Label42)
        Me.gbxCommon_setting.Controls.Add(Me.nudFontB_Time)
        Me.gbxCommon_setting.Controls.Add(Me.nudFontG_Time)
        Me.gbxCommon_setting.Controls.Add(Me.Label43)
        Me.gbxCommon_setting.Controls.Add(Me.Label44)
        Me.gbxCommon_setting.Controls.Add(Me.Label54)
        Me.gbxCommon_setting.Controls.Add(Me.Label55)
        Me.gbxCommon_setting.Controls.Add(Me.lbxStyle_Time)
        Me.gbxCommon_setting.Controls.Add(Me.nudFontSize_Time)
        Me.gbxCommon_setting.Controls.Add(Me.lbxFont_Time)
        Me.gbxCommon_setting.Controls.Add(Me.Label56)
        Me.gbxCommon_setting.Controls.Add(Me.Label57)
        Me.gbxCommon_setting.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxCommon_setting.Location = New System.Drawing.Point(16, 227)
        Me.gbxCommon_setting.Name = "gbxCommon_setting"
        Me.gbxCommon_setting.Size = New System.Drawing.Size(387, 126)
        Me.gbxCommon_setting.TabIndex = 94
        Me.gbxCommon_setting.TabStop = False
        Me.gbxCommon_setting.Text = "フォント"
        Me.nudFontR_Time.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudFontR_Time.Location = New System.Drawing.Point(79, 90)
        Me.nudFontR_Time.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFontR_Time.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFontR_Time.Name = "nudFontR_Time"
        Me.nudFontR_Time.Size = New System.Drawing.Size(44, 20)
        Me.nudFontR_Time.TabIndex = 96
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(77, 75)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(15, 13)
        Me.Label42.TabIndex = 97
        Me.Label42.Text = "R"
        Me.nudFontB_Time.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudFontB_Time.Location = New System.Drawing.Point(194, 90)
        Me.nudFontB_Time.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFontB_Time.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFontB_Time.Name = "nudFontB_Time"
        Me.nudFontB_Time.Size = New System.Drawing.Size(44, 20)
        Me.nudFontB_Time.TabIndex = 93
        Me.nudFontG_Time.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudFontG_Time.Location = New System.Drawing.Point(139, 90)
        Me.nudFontG_Time.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFontG_Time.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFontG_Time.Name = "nudFontG_Time"
        Me.nudFontG_Time.Size = New System.Drawing.Size(44, 20)
        Me.nudFontG_Time.TabIndex = 92
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(195, 75)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(15, 13)
        Me.Label43.TabIndex = 95
        Me.Label43.Text = "B"
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(137, 75)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 13)
        Me.Label44.TabIndex = 94
        Me.Label44.Text = "G"
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(187, 47)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(46, 13)
        Me.Label54.TabIndex = 87
        Me.Label54.Text = "[サイズ]"
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(16, 84)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(28, 13)
        Me.Label55.TabIndex = 91
        Me.Label55.Text = "[色]"
        Me.lbxStyle_Time.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbxStyle_Time.FormattingEnabled = True
        Me.lbxStyle_Time.ItemHeight = 15
        Me.lbxStyle_Time.Location = New System.Drawing.Point(77, 47)
        Me.lbxStyle_Time.Margin = New System.Windows.Forms.Padding(4)
        Me.lbxStyle_Time.Name = "lbxStyle_Time"
        Me.lbxStyle_Time.Size = New System.Drawing.Size(103, 19)
        Me.lbxStyle_Time.TabIndex = 85
        Me.nudFontSize_Time.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudFontSize_Time.Location = New System.Drawing.Point(240, 44)
        Me.nudFontSize_Time.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFontSize_Time.Maximum = New Decimal(New Integer() {36, 0, 0, 0})
        Me.nudFontSize_Time.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudFontSize_Time.Name = "nudFontSize_Time"
        Me.nudFontSize_Time.Size = New System.Drawing.Size(44, 20)
        Me.nudFontSize_Time.TabIndex = 83
        Me.nudFontSize_Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFontSize_Time.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.lbxFont_Time.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbxFont_Time.FormattingEnabled = True
        Me.lbxFont_Time.ItemHeight = 15
        Me.lbxFont_Time.Location = New System.Drawing.Point(77, 23)
        Me.lbxFont_Time.Margin = New System.Windows.Forms.Padding(4)
        Me.lbxFont_Time.Name = "lbxFont_Time"
        Me.lbxFont_Time.Size = New System.Drawing.Size(205, 19)
        Me.lbxFont_Time.TabIndex = 84
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(11, 47)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(54, 13)
        Me.Label56.TabIndex = 88
        Me.Label56.Text = "[スタイル]"
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(11, 23)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(52, 13)
        Me.Label57.TabIndex = 86
        Me.Label57.Text = "[フォント]"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1546, 717)
        Me.Controls.Add(Me.pnlDateTime_Setting)
        Me.Controls.Add(Me.pnlScheduleSetting)
        Me.Controls.Add(Me.pnlscheduleTimer)
        Me.Controls.Add(Me.lblTraclBar_Title)
        Me.Controls.Add(Me.pnlTimerHHMM)
        Me.Controls.Add(Me.pnlDateTime)
        Me.Controls.Add(Me.pnlMesureStart)
        Me.Controls.Add(Me.pnlMeasure)
        Me.Controls.Add(Me.pnlSoundSetting)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.pnlTimerMM)
        Me.Controls.Add(Me.pnlTimerCountDown)
        Me.Controls.Add(Me.pnlCountDownTimer_Set)
        Me.Controls.Add(Me.pnlTraclBar)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.nudTimerHHMM1_Hour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerHHMM1_Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerHHMM2_Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerHHMM2_Hour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerMM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerMM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerMM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerMM4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTraclBar.ResumeLayout(False)
        Me.pnlTraclBar.PerformLayout()
        Me.pnlTrackBarSub.ResumeLayout(False)
        Me.pnlTrackBarSub.PerformLayout()
        CType(Me.nudStartDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTrackBarVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCountDownTimer_Set.ResumeLayout(False)
        Me.pnlCountDownTimer_Set.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown1_Repeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_Repeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3_Repeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4_Repeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5_Repeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6_Repeat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nudCountDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCountDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCountDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCountDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCountDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCountDown6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTimerCountDown.ResumeLayout(False)
        Me.pnlTimerCountDown.PerformLayout()
        Me.pnlTimerMM.ResumeLayout(False)
        Me.pnlTimerMM.PerformLayout()
        CType(Me.nudTimerMM6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerMM5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTimerHHMM.ResumeLayout(False)
        Me.pnlTimerHHMM.PerformLayout()
        CType(Me.nudTimerHHMM5_Hour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerHHMM5_Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerHHMM6_Hour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerHHMM6_Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerHHMM3_Hour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerHHMM3_Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerHHMM4_Hour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimerHHMM4_Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSoundSetting.ResumeLayout(False)
        Me.pnlSoundSetting.PerformLayout()
        Me.gbxSound_TimerHHMM.ResumeLayout(False)
        Me.gbxSound_TimerHHMM.PerformLayout()
        Me.GbxTimerMM.ResumeLayout(False)
        Me.GbxTimerMM.PerformLayout()
        Me.gbxTimerCountDown.ResumeLayout(False)
        Me.gbxTimerCountDown.PerformLayout()
        Me.gbxSound_TrackBar.ResumeLayout(False)
        Me.gbxSound_TrackBar.PerformLayout()
        Me.pnlMeasure.ResumeLayout(False)
        Me.pnlMeasure.PerformLayout()
        Me.pnlMesureStart.ResumeLayout(False)
        Me.pnlStartTypeAuto.ResumeLayout(False)
        Me.pnlStartTypeAuto.PerformLayout()
        CType(Me.nudStartTypeSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudStartTypeMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudStartTypeHH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.pnlStartTypeDelay.ResumeLayout(False)
        Me.pnlStartTypeDelay.PerformLayout()
        CType(Me.nudStartTypeDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDateTime.ResumeLayout(False)
        Me.pnlDateTime.PerformLayout()
        Me.pnlscheduleTimer.ResumeLayout(False)
        Me.pnlscheduleTimer.PerformLayout()
        Me.pnlscheduleTimer_Dataentry.ResumeLayout(False)
        Me.pnlscheduleTimer_Dataentry.PerformLayout()
        CType(Me.nudSchedule_MM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSchedule_SS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSchedule_HH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlScheduleSetting.ResumeLayout(False)
        Me.pnlScheduleSetting.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.nudMakerR_Schedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMakerB_Schedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMakerG_Schedule, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.nudFontR_Schedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFontB_Schedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFontG_Schedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFontSize_Schedule, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDateTime_Setting.ResumeLayout(False)
        Me.gbxalaermMsg.ResumeLayout(False)
        Me.gbxalaermMsg.PerformLayout()
        CType(Me.nudMsg_Alarm_BackR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMsg_Alarm_BackB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMsg_Alarm_BackG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxTypeDispTime.ResumeLayout(False)
        Me.gbxTypeDispTime.PerformLayout()
        Me.gbxCommon_setting.ResumeLayout(False)
        Me.gbxCommon_setting.PerformLayout()
        CType(Me.nudFontR_Time, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFontB_Time, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFontG_Time, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFontSize_Time, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTimeNow As Label
    Friend WithEvents cbxTimerHHMM1 As CheckBox
    Friend WithEvents nudTimerHHMM1_Hour As NumericUpDown
    Friend WithEvents nudTimerHHMM1_Min As NumericUpDown
    Friend WithEvents nudTimerHHMM2_Min As NumericUpDown
    Friend WithEvents nudTimerHHMM2_Hour As NumericUpDown
    Friend WithEvents nudTimerMM1 As NumericUpDown
    Friend WithEvents nudTimerMM2 As NumericUpDown
    Friend WithEvents cbxTimerHHMM2 As CheckBox
    Friend WithEvents cbxTimerMM1 As CheckBox
    Friend WithEvents cbxTimerMM2 As CheckBox
    Friend WithEvents cbxTimerMM4 As CheckBox
    Friend WithEvents cbxTimerMM3 As CheckBox
    Friend WithEvents nudTimerMM3 As NumericUpDown
    Friend WithEvents nudTimerMM4 As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents btnCountDown3 As Button
    Friend WithEvents btnCountDown4 As Button
    Friend WithEvents btnCountDown5 As Button
    Friend WithEvents btnCountDown6 As Button
    Friend WithEvents btnCountDown1 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TrackBar1 As TrackBar
    Friend WithEvents lblTrackBarMin As Label
    Friend WithEvents lblTrackBarMax As Label
    Friend WithEvents lblTrackBar050 As Label
    Friend WithEvents pnlTraclBar As Panel
    Friend WithEvents btnStartTrackBar As Button
    Friend WithEvents btnCountDown2 As Button
    Friend WithEvents lblTrackBarUNIT As Label
    Friend WithEvents pnlCountDownTimer_Set As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents nudCountDown6 As NumericUpDown
    Friend WithEvents nudCountDown5 As NumericUpDown
    Friend WithEvents nudCountDown4 As NumericUpDown
    Friend WithEvents nudCountDown3 As NumericUpDown
    Friend WithEvents nudCountDown2 As NumericUpDown
    Friend WithEvents nudCountDown1 As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents btnCountDownReset As Button
    Friend WithEvents pnlTrackBarSub As Panel
    Friend WithEvents rbtnTrackBarMinit As RadioButton
    Friend WithEvents rbtnTrackBarSec As RadioButton
    Friend WithEvents lblTimerTime As Label
    Friend WithEvents nudTrackBarVal As NumericUpDown
    Friend WithEvents lblDelayStart As Label
    Friend WithEvents lblDelayTimeUnit As Label
    Friend WithEvents nudStartDelay As NumericUpDown
    Friend WithEvents tbxTrackBar_nokori As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents pnlTimerCountDown As Panel
    Friend WithEvents pnlTimerMM As Panel
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents pnlTimerHHMM As Panel
    Friend WithEvents btnResetTrackBar As Button
    Friend WithEvents lblDateNow As Label
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents pnlSoundSetting As Panel
    Friend WithEvents cbxSoundEntry_TrackBarEnd As CheckBox
    Friend WithEvents btnSoundEntryCancel As Button
    Friend WithEvents cbxSoundEntry_TrackBarStart As CheckBox
    Friend WithEvents GbxTimerMM As GroupBox
    Friend WithEvents cbxSoundEntry_TimerMM3 As CheckBox
    Friend WithEvents cbxSoundEntry_TimerMM4 As CheckBox
    Friend WithEvents cbxSoundEntry_TimerMM1 As CheckBox
    Friend WithEvents cbxSoundEntry_TimerMM2 As CheckBox
    Friend WithEvents gbxSound_TimerHHMM As GroupBox
    Friend WithEvents cbxSoundEntry_TimerHHMM1 As CheckBox
    Friend WithEvents cbxSoundEntry_TimerHHMM2 As CheckBox
    Friend WithEvents gbxTimerCountDown As GroupBox
    Friend WithEvents cbxSoundEntry_CountDownTimer5 As CheckBox
    Friend WithEvents cbxSoundEntry_CountDownTimer6 As CheckBox
    Friend WithEvents cbxSoundEntry_CountDownTimer3 As CheckBox
    Friend WithEvents cbxSoundEntry_CountDownTimer4 As CheckBox
    Friend WithEvents cbxSoundEntry_CountDownTimer1 As CheckBox
    Friend WithEvents cbxSoundEntry_CountDownTimer2 As CheckBox
    Friend WithEvents gbxSound_TrackBar As GroupBox
    Friend WithEvents btnSoundEntry As Button
    Friend WithEvents Label24 As Label
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents pnlMeasure As Panel
    Friend WithEvents btnStopWatchReset As Button
    Friend WithEvents btnStopWatchStart As Button
    Friend WithEvents lblTimeMeasure As Label
    Friend WithEvents btnStopWatchLog1 As Button
    Friend WithEvents tbxStopWatchLog As TextBox
    Friend WithEvents btnWriteLogFile As Button
    Friend WithEvents tbxStopWatchLog3 As TextBox
    Friend WithEvents btnStopWatchLog3 As Button
    Friend WithEvents tbxStopWatchLog2 As TextBox
    Friend WithEvents btnStopWatchLog2 As Button
    Friend WithEvents tbxStopWatchLog1 As TextBox
    Friend WithEvents pnlMesureStart As Panel
    Friend WithEvents pnlStartTypeAuto As Panel
    Friend WithEvents lblStartTypeSS As Label
    Friend WithEvents nudStartTypeSS As NumericUpDown
    Friend WithEvents lblStartTypeMM As Label
    Friend WithEvents nudStartTypeMM As NumericUpDown
    Friend WithEvents lblStartTypeHH As Label
    Friend WithEvents nudStartTypeHH As NumericUpDown
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents rbtnStartType_Normal As RadioButton
    Friend WithEvents rbtnStartType_Delay As RadioButton
    Friend WithEvents rbtnStartType_Auto As RadioButton
    Friend WithEvents pnlStartTypeDelay As Panel
    Friend WithEvents Label23 As Label
    Friend WithEvents lblStartTypeDelay As Label
    Friend WithEvents nudStartTypeDelay As NumericUpDown
    Friend WithEvents Label25 As Label
    Friend WithEvents cbxTimerHHMM3 As CheckBox
    Friend WithEvents nudTimerHHMM3_Hour As NumericUpDown
    Friend WithEvents nudTimerHHMM3_Min As NumericUpDown
    Friend WithEvents nudTimerHHMM4_Hour As NumericUpDown
    Friend WithEvents nudTimerHHMM4_Min As NumericUpDown
    Friend WithEvents cbxTimerHHMM4 As CheckBox
    Friend WithEvents cbxSoundEntry_TimerHHMM3 As CheckBox
    Friend WithEvents cbxSoundEntry_TimerHHMM4 As CheckBox
    Friend WithEvents Label30 As Label
    Friend WithEvents btnUP As Button
    Friend WithEvents btnDown As Button
    Friend WithEvents pnlDateTime As Panel
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents btnSetting As Button
    Friend WithEvents lblTraclBar_Title As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents rbtnCountDownrbtnSec As RadioButton
    Friend WithEvents rbtnCountDownrbtnMin As RadioButton
    Friend WithEvents Label19 As Label
    Friend WithEvents btnHelp As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents NumericUpDown1_Repeat As NumericUpDown
    Friend WithEvents NumericUpDown2_Repeat As NumericUpDown
    Friend WithEvents NumericUpDown3_Repeat As NumericUpDown
    Friend WithEvents NumericUpDown4_Repeat As NumericUpDown
    Friend WithEvents NumericUpDown5_Repeat As NumericUpDown
    Friend WithEvents Label12 As Label
    Friend WithEvents NumericUpDown6_Repeat As NumericUpDown
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents tbxStopWatchLog4 As TextBox
    Friend WithEvents btnStopWatchLog4 As Button
    Friend WithEvents pnlscheduleTimer As Panel
    Friend WithEvents tbxSchedule_Mes As TextBox
    Friend WithEvents btnSchedule_DelAll As Button
    Friend WithEvents btnSchedule_Start As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents pnlscheduleTimer_Dataentry As Panel
    Friend WithEvents Label38 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents btnSchedule_Sound As Button
    Friend WithEvents btnScheduleDown As Button
    Friend WithEvents btnSchedule_Entry As Button
    Friend WithEvents btnScheduleUP As Button
    Friend WithEvents Label37 As Label
    Friend WithEvents nudSchedule_MM As NumericUpDown
    Friend WithEvents nudSchedule_SS As NumericUpDown
    Friend WithEvents nudSchedule_HH As NumericUpDown
    Friend WithEvents Label35 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents btnSchedule_Del As Button
    Friend WithEvents rtbxScheduleList As RichTextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Timer4 As Timer
    Friend WithEvents btnSchedule_Stop As Button
    Friend WithEvents lblscheduleTime As Label
    Friend WithEvents pnlScheduleSetting As Panel
    Friend WithEvents Label41 As Label
    Friend WithEvents btnEnd As Button
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label47 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents lbxStyle_Schedule As ListBox
    Friend WithEvents nudFontSize_Schedule As NumericUpDown
    Friend WithEvents lbxFont_Schedule As ListBox
    Friend WithEvents Label46 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents nudFontR_Schedule As NumericUpDown
    Friend WithEvents Label49 As Label
    Friend WithEvents nudFontB_Schedule As NumericUpDown
    Friend WithEvents nudFontG_Schedule As NumericUpDown
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents tbxMeasure_DelLog As Button
    Friend WithEvents btnReadSchedule As Button
    Friend WithEvents btnWriteSchedule As Button
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents lblMesScheduleFile As Label
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents nudMakerR_Schedule As NumericUpDown
    Friend WithEvents Label26 As Label

End Class
