Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public LicenseInfo As ToolDcatBase.License
    ''' <summary>
    ''' A Public Const is copied into every assembly that reads it when that assembly is compiled,
    ''' so a changed value reaches those assemblies only after they are rebuilt.
    ''' </summary>
    Public Const password_Conf As String = "CONFIG_PASSWORD_PLACEHOLDER"
    Private meTitle As String
    ''' <summary>
    ''' Short ranges from -32768 to 32767. VB arithmetic is checked by default, so stepping past
    ''' either end throws OverflowException rather than wrapping. The same holds for funcNo and
    ''' countDownTimerNo.
    ''' </summary>
    Private alarmCount As Short
    ''' <summary>
    ''' Color is a structure, so this field is never Nothing. Unset, it holds Color.Empty, and
    ''' IsEmpty is the test for "not chosen yet".
    ''' </summary>
    Private alarmCol As Color

    Private funcNo As Short

    Private dispSetting As Boolean

    ''' <summary>
    ''' Declared without a size, this array is Nothing until ReDim or assignment, and indexing it or
    ''' reading Length before then throws NullReferenceException. The same holds for every array
    ''' declared this way in this class.
    ''' </summary>
    Private infoTimer() As TickGuard

    Public schedule As _schedule
    Private Const SCHEDULE_DATAMAX As Integer = 100

    Public listFont() As String

    ''' <summary>
    ''' Stopwatch reads a monotonic counter, so a change to the system clock does not shift its
    ''' elapsed time, unlike a difference of two DateTime.Now values. The field stays Nothing until
    ''' an instance is created.
    ''' </summary>
    Private sw_Schedule As Stopwatch

    ''' <summary>
    ''' Each Bitmap holds a GDI+ handle. Replacing one without calling Dispose keeps the old handle
    ''' alive until finalization.
    ''' </summary>
    Dim FirstBitmap As Bitmap
    Dim SecondBitmap As Bitmap
    Dim ThirdBitmap As Bitmap

    ''' <summary>
    ''' Boolean fields start False, so the comparison stays off until code sets the flag.
    ''' </summary>
    Private flgTimerHHMM_Enable As Boolean   'TimerHHMM変化点比較有効フラグ
    Private flgTimerHH_Enable As Boolean     'TimerHHMM変化点比較有効フラグ

    Private countDownEndTime() As DateTime

    'タイマー
    Private TimerHHMM() As _TimerHHMM
    Private TimerMM() As _TimerMM


    Private sw_CountDown() As Stopwatch
    Private countDownTimer() As _CountDownTimer

    'トラックバー
    Private sw_TrackBar As Stopwatch
    Private countDownTimerNo As Short

    Dim MainStopwatch As Stopwatch
    ''' <summary>
    ''' Long keeps millisecond counts valid past Integer's limit: 2,147,483,647 ms is about 24.8
    ''' days, while Long covers far longer runs.
    ''' </summary>
    Dim millisec As Long

    ''' <summary>
    ''' A DateTime field starts as DateTime.MinValue, so an elapsed time taken from it before it is
    ''' set comes out huge rather than zero.
    ''' </summary>
    Dim startDt As DateTime
    ''' <summary>
    ''' Starts as TimeSpan.Zero until assigned.
    ''' </summary>
    Dim ElapsedTime As TimeSpan

    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents nudMakerB_Schedule As NumericUpDown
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
    Friend WithEvents cbxSoundEntry_TimerMM5 As CheckBox
    Friend WithEvents cbxSoundEntry_TimerMM6 As CheckBox

End Class
