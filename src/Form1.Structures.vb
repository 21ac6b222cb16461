Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' offsetTicks adds up stopwatch ticks from earlier run spans before each pause, and the total
	''' elapsed is offsetTicks plus the stopwatch's live ElapsedTicks; countDown_sec is stored in
	''' seconds, so a value in minutes is multiplied by 60 first.
	''' </summary>
	Public Structure _CountDownTimer
		Public offsetTicks As ULong
		Public countDown_sec As ULong
		Public flgCountDown As Boolean
		Public flgWait As Boolean
		Public repeatNum As Short
		Public sound As String
	End Structure
	Public Structure _TimerHHMM
		Public sound As String
	End Structure
	Public Structure _TimerMM
		Public sound As String
	End Structure
	Public Structure TickGuard
		''' <summary>
		''' busy stays True while a clock tick is running, so a tick that overlaps it exits at once.
		''' </summary>
		Public busy As Boolean
	End Structure

	Public Structure _schedule
		Public list() As ScheduleEntry
		Public dataNo As Short
		Public dataNum As Short
		Public flgCount As Boolean
		Public flgWait As Boolean
		Public soundFile As String
		Public colForm2Back As Color
		Public colLabelFont As Color
		Public colMaker As Color
		Public fontLabl As Font
	End Structure

	Public Structure ScheduleEntry
		Public hh As Short
		Public mm As Short
		Public ssX10 As Short
		Public total100mSec As ULong
		Public mes As String
		Public soundFile As String
		Public alarmExe As Boolean
		Public scheduleTime As DateTime
	End Structure

	Public Structure _stopWatch
		Public flgCount As Boolean
		Public flgWait As Boolean
		Public flgWaitStart As Boolean
		Public startDateTime As DateTime
		Public flgStartSound As Boolean
		Public pathMviFile As String
	End Structure

	Public Structure TimerTrackBack
		Public flgCountDown As Boolean
		Public flgCountMain As Boolean
		Public flgWait As Boolean
		''' <summary>
		''' Both counts are in 100 ms units, so a 5 s start delay is stored as 50; a delay of 0
		''' makes the main count begin at once.
		''' </summary>
		Public valTimer_CountDelay_100mSec As Long
		Public valTimer_CountMain_100mSec As Long
		Public trackBar_Max As Short
		Public trackBar_Min As Short
		Public soundStart As String
		Public soundEnd As String
	End Structure

End Class
