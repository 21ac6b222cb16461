Partial Class Form1
    Inherits System.Windows.Forms.Form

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
End Class
