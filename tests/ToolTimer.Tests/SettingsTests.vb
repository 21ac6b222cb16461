Imports System.IO
Imports Xunit

Public Class SettingsTests

    ''' <summary>
    ''' The first run's Dispose closes Form1, which writes the settings. The second run starts in
    ''' the same folder and reads them at startup.
    ''' </summary>
    <Fact>
    Public Sub Settings_WrittenOnClose_AreReadAtTheNextStart()
        Dim folder As String
        Dim sound As String
        Dim hourSound As String
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            folder = run.Folder
            ' Handle calls the handler directly, because the buttons are disabled while the
            ' licence check fails (see StartTests), and PerformClick does nothing on a disabled
            ' button. Two clicks leave funcNo at 2, as the second run confirms.
            run.Handle("btnDown_Click")
            run.Handle("btnDown_Click")
            f.cbxTimerHHMM3.Checked = True
            f.nudTimerHHMM3_Hour.Value = 7
            f.nudTimerMM2.Value = 30
            f.nudCountDown4.Value = 25
            f.NumericUpDown4_Repeat.Value = 3
            f.rbtnCountDownrbtnSec.Checked = True
            f.nudTrackBarVal.Value = 12
            f.rbtnTrackBarSec.Checked = True
            f.tbxStopWatchLog2.Text = "休憩"
            f.rbtnStartType_Delay.Checked = True
            f.nudStartTypeSS.Value = 40
            f.lbxFont_Schedule.SelectedIndex = 4
            f.nudMakerG_Schedule.Value = 5
            f.lbxStyle_Time.SelectedIndex = 2
            f.nudFontB_Time.Value = 9
            f.rbtnDispTimeNow_Mode12.Checked = True
            f.cbxSoundEntry_TrackBarEnd.Checked = True
            ' SoundEntry_sub gives the file to whichever target boxes are checked. One box is
            ' checked at a time so that each sound reaches only its own target.
            sound = run.NewFile("end.mp3")
            run.Call("SoundEntry_sub", sound)
            f.cbxSoundEntry_TrackBarEnd.Checked = False
            f.cbxSoundEntry_TimerMM6.Checked = True
            hourSound = run.NewFile("hour6.mp3")
            run.Call("SoundEntry_sub", hourSound)
            f.cbxFormPopUp_Alarm.Checked = True
            f.nudMsg_Alarm_BackG.Value = 20
        End Using

        Using run As New ProgramRun(folder)
            Dim f As Form1 = run.Form
            Assert.Equal(2S, run.Field("funcNo"))
            ' Function 2 places the countdown panel directly under the date-time panel.
            Assert.Equal(New Point(0, f.pnlDateTime.Height), f.pnlTimerCountDown.Location)
            Assert.True(f.cbxTimerHHMM3.Checked)
            Assert.Equal(7D, f.nudTimerHHMM3_Hour.Value)
            Assert.Equal(30D, f.nudTimerMM2.Value)
            ' With the seconds option on, countdown value 25 becomes the button text "25秒".
            Assert.Equal("25秒", f.btnCountDown4.Text)
            Assert.Equal(3D, f.NumericUpDown4_Repeat.Value)
            Assert.Equal(12D, f.nudTrackBarVal.Value)
            Assert.True(f.rbtnTrackBarSec.Checked)
            Assert.Equal("休憩", f.tbxStopWatchLog2.Text)
            Assert.True(f.rbtnStartType_Delay.Checked)
            Assert.Equal(40D, f.nudStartTypeSS.Value)
            Assert.Equal(4, f.lbxFont_Schedule.SelectedIndex)
            Assert.Equal(5D, f.nudMakerG_Schedule.Value)
            Assert.Equal(FontStyle.Italic, f.lblTimeNow.Font.Style)
            Assert.Equal(9, f.lblTimeNow.ForeColor.B)
            Assert.True(f.rbtnDispTimeNow_Mode12.Checked)
            Assert.True(f.cbxFormPopUp_Alarm.Checked)
            Assert.Equal(20D, f.nudMsg_Alarm_BackG.Value)
            ' Checking a target box plays its stored sound, which is how the saved sound paths are
            ' read back.
            f.cbxSoundEntry_TrackBarEnd.Checked = True
            Assert.Equal(sound, run.Played)
            f.cbxSoundEntry_TimerMM6.Checked = True
            Assert.Equal(hourSound, run.Played)
        End Using
    End Sub

    <Fact>
    Public Sub LoadConf_SkipsUnknownKeys_AndStopsAtABadValueKeepingEarlierLines()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            ' The unknown key is skipped without failing, and the later line still applies.
            Assert.True(CBool(run.Call("loadString_Conf", "Unknown,1" & vbNewLine & "CountDown1,8")))
            Assert.Equal(8D, f.nudCountDown1.Value)
            Dim text As String = "CountDown1,7" & vbNewLine & "CountDown2,x" & vbNewLine & "CountDown3,9"
            ' The bad value "x" makes loading return False and stops there. CountDown1 keeps the 7
            ' read before it, while CountDown2 and CountDown3 keep 3 and 5, the values they held
            ' beforehand.
            Assert.False(CBool(run.Call("loadString_Conf", text)))
            Assert.Equal(7D, f.nudCountDown1.Value)
            Assert.Equal(3D, f.nudCountDown2.Value)
            Assert.Equal(5D, f.nudCountDown3.Value)
        End Using
    End Sub

    <Fact>
    Public Sub Help_ShowsNameVersionContact_AndEndClosesSavingSettings()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            Dim shown As List(Of String) = run.Answering(Sub() f.btnHelp.PerformClick())
            ' The help box shows the name, version and contact lines joined by CRLF.
            Assert.Equal({"時計測" & vbCrLf & "Ver.0.20" & vbCrLf & "contact@clock.example"}, shown)
            ' End closes and disposes Form1, and the settings file tmt.cnf appears in the working
            ' folder.
            f.btnEnd.PerformClick()
            Assert.True(f.IsDisposed)
            Assert.True(File.Exists(Path.Combine(run.Folder, "tmt.cnf")))
        End Using
    End Sub

    <Fact>
    Public Sub LicenceFileDialog_WritesTmtLic_ThatTheCheckStillRefuses()
        Dim folder As String
        Using run As New ProgramRun()
            folder = run.Folder
            Dim dialog As Form_License = Global.ToolTimer.My.MyProject.Forms.Form_License
            ' The licence form writes tmt.lic into the working folder from the auth box and the
            ' trial value 7.
            dialog.cbxLicenseAuth.Checked = True
            dialog.nudLicenseTrial.Value = 7
            dialog.Show()
            dialog.btnMakeLicenseFile.PerformClick()
            dialog.Close()
        End Using
        Dim lic As String = Path.Combine(folder, "tmt.lic")
        Assert.True(File.Exists(lic))

        Using run As New ProgramRun(folder)
            ' Even with that file present, the next start in the folder shows the licence warning
            ' and keeps Setting disabled.
            Assert.Equal({"ライセンスの異常"}, run.Shown)
            Assert.False(run.Form.btnSetting.Enabled)
        End Using
    End Sub

End Class
