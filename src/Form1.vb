Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public field, so any code holding this form can read or replace the license object; it
    ''' starts as Nothing.
    ''' </summary>
    Public LicenseInfo As ToolDcatBase.License
    ''' <summary>
    ''' Public Const, so its value is built into each place that references it and can't be changed
    ''' at run time.
    ''' </summary>
    Public Const password_Conf As String = "CONFIG_PASSWORD_PLACEHOLDER"
    Private meTitle As String
    Private alarmCount As Short
    Private alarmCol As Color

    Private funcNo As Short

    Private dispSetting As Boolean

    ''' <summary>
    ''' Like the other arrays declared with empty parentheses here, this is Nothing until the class
    ''' sizes it with ReDim, so indexing it earlier throws NullReferenceException.
    ''' </summary>
    Private infoTimer() As TickGuard

    Public schedule As _schedule
    ''' <summary>
    ''' VB array bounds are inclusive, so an array sized with this as its upper bound has 101 slots,
    ''' 0 to 100.
    ''' </summary>
    Private Const SCHEDULE_DATAMAX As Integer = 100

    Public listFont() As String

    Private sw_Schedule As Stopwatch

    ''' <summary>
    ''' A Dim at class level is Private, so these three bitmaps belong to this form only and start
    ''' as Nothing.
    ''' </summary>
    Dim FirstBitmap As Bitmap
    Dim SecondBitmap As Bitmap
    Dim ThirdBitmap As Bitmap

    Private flgTimerHHMM_Enable As Boolean   'TimerHHMM変化点比較有効フラグ
    Private flgTimerHH_Enable As Boolean     'TimerHHMM変化点比較有効フラグ

    ''' <summary>
    ''' countDownEndTime, sw_CountDown and countDownTimer are separate arrays, so each one needs its
    ''' own sizing before use.
    ''' </summary>
    Private countDownEndTime() As DateTime

    'タイマー
    Private TimerHHMM() As _TimerHHMM
    Private TimerMM() As _TimerMM


    Private sw_CountDown() As Stopwatch
    Private countDownTimer() As _CountDownTimer

    'トラックバー
    Private sw_TrackBar As Stopwatch
    ''' <summary>
    ''' Short holds -32768 to 32767, so any value stored here must stay in that range.
    ''' </summary>
    Private countDownTimerNo As Short

    ''' <summary>
    ''' Like FirstBitmap, these Dim fields are Private to the form.
    ''' </summary>
    Dim MainStopwatch As Stopwatch
    Dim millisec As Long

    Dim startDt As DateTime
    Dim ElapsedTime As TimeSpan

    ''' <summary>
    ''' Container for non-visual components the designer creates; the form's Dispose usually
    ''' disposes them through it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents nudMakerB_Schedule As NumericUpDown
    ''' <summary>
    ''' WithEvents lets handlers bind with Handles clauses, and Friend opens these controls to other
    ''' code in the same assembly.
    ''' </summary>
    Friend WithEvents nudMakerG_Schedule As NumericUpDown
    Friend WithEvents Label27 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents pnlDateTime_Setting As Panel
    Friend WithEvents rbtnDispTimeNow_Mode1 As RadioButton
    Friend WithEvents rbtnDispTimeNow_Mode0 As RadioButton
    Friend WithEvents rbtnDispTimeNow_Mode13 As RadioButton
    Friend WithEvents rbtnDispTimeNow_Mode12 As RadioButton
    Friend WithEvents rbtnDispTimeNow_Mode11 As RadioButton
    Friend WithEvents rbtnDispTimeNow_Mode10 As RadioButton
    Friend WithEvents rbtnDispTimeNow_Mode3 As RadioButton
    Friend WithEvents rbtnDispTimeNow_Mode2 As RadioButton
    ''' <summary>
    ''' The check box and hour and minute NumericUpDowns with the same number, here 5 and 6, go
    ''' together for one HH:MM timer entry.
    ''' </summary>
    Friend WithEvents cbxTimerHHMM5 As CheckBox
    Friend WithEvents nudTimerHHMM5_Hour As NumericUpDown
    Friend WithEvents nudTimerHHMM5_Min As NumericUpDown
    Friend WithEvents nudTimerHHMM6_Hour As NumericUpDown
    Friend WithEvents nudTimerHHMM6_Min As NumericUpDown
    Friend WithEvents cbxTimerHHMM6 As CheckBox
    Friend WithEvents cbxSoundEntry_TimerHHMM5 As CheckBox
    Friend WithEvents cbxSoundEntry_TimerHHMM6 As CheckBox
    Friend WithEvents gbxCommon_setting As GroupBox
    Friend WithEvents nudFontR_Time As NumericUpDown
    Friend WithEvents Label42 As Label
    Friend WithEvents nudFontB_Time As NumericUpDown
    Friend WithEvents nudFontG_Time As NumericUpDown
    Friend WithEvents Label43 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents lbxStyle_Time As ListBox
    Friend WithEvents nudFontSize_Time As NumericUpDown
    Friend WithEvents lbxFont_Time As ListBox
    Friend WithEvents Label56 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents gbxalaermMsg As GroupBox
    Friend WithEvents gbxTypeDispTime As GroupBox
    Friend WithEvents cbxFormPopUp_Alarm As CheckBox
    Friend WithEvents nudMsg_Alarm_BackR As NumericUpDown
    Friend WithEvents Label58 As Label
    Friend WithEvents nudMsg_Alarm_BackB As NumericUpDown
    Friend WithEvents nudMsg_Alarm_BackG As NumericUpDown
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents nudTimerMM6 As NumericUpDown
    Friend WithEvents nudTimerMM5 As NumericUpDown
    Friend WithEvents cbxTimerMM6 As CheckBox
    Friend WithEvents cbxTimerMM5 As CheckBox
    ''' <summary>
    ''' The 5 and 6 sound-entry check boxes match nudTimerMM5 and nudTimerMM6 by their number.
    ''' </summary>
    Friend WithEvents cbxSoundEntry_TimerMM5 As CheckBox
    Friend WithEvents cbxSoundEntry_TimerMM6 As CheckBox

End Class
