Imports System.IO
Imports Xunit

Public Class ScheduleTests

    ''' <summary>
    ''' Adds one entry the way a user does: hours and minutes are zeroed, so the decimal seconds
    ''' carry the whole offset, tenths included. For example, 1.2 appears in the list as 00:00:01.2.
    ''' </summary>
    Private Shared Sub AddEntry(f As Form1, seconds As Decimal, message As String)
        f.nudSchedule_HH.Value = 0
        f.nudSchedule_MM.Value = 0
        f.nudSchedule_SS.Value = seconds
        f.tbxSchedule_Mes.Text = message
        f.btnSchedule_Entry.PerformClick()
    End Sub

    ''' <summary>
    ''' Splits on CRLF or LF and drops empty pieces, so a trailing or blank line in the rich text
    ''' box never counts as an entry.
    ''' </summary>
    Private Shared Function ListLines(f As Form1) As String()
        Return f.rtbxScheduleList.Text.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub Schedule_BrowseDeleteRunPauseResumeStop_WithFullScreenView()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            ' Every schedule test but the entry-order one selects function 6 before it uses the
            ' schedule controls.
            f.setFunc(6)
            ' The assertions below show the S marker only on the entry added right after this
            ' choice ("one"), not on the two added later. So the chosen sound goes to the next
            ' entry.
            run.Answering(Sub() f.btnSchedule_Sound.PerformClick(), f.OpenFileDialog1, run.NewFile("one.mp3"))
            AddEntry(f, 1.2D, "one")
            AddEntry(f, 0.5D, "half")
            AddEntry(f, 3D, "three")
            ' Browsing loads an entry back into the inputs. Down lands on "one" (1.2 s) and Up
            ' then on the 3 s entry. Delete removes that entry, leaving the 0.5 s and 1.2 s lines
            ' in time order.
            f.btnScheduleDown.PerformClick()
            Assert.Equal("one", f.tbxSchedule_Mes.Text)
            f.btnScheduleUP.PerformClick()
            Assert.Equal(3D, f.nudSchedule_SS.Value)
            f.btnSchedule_Del.PerformClick()
            Dim lines As String() = ListLines(f)
            Assert.Equal(2, lines.Length)
            ' A list line holds the offset to tenths, padding spaces, an optional S sound marker,
            ' dashes, whitespace and the message.
            Assert.Matches("^00:00:00\.5 +---\s+half$", lines(0))
            Assert.Matches("^00:00:01\.2 +S ---\s+one\s*$", lines(1))

            ' Emptying the URL lets the later checks tell whether any sound has been played since.
            f.AxWindowsMediaPlayer1.URL = ""
            ' Taking the time before Start gives the expected clock time of "one": start + 1.2 s,
            ' written into its list line as HH:mm:ss.
            Dim started As DateTime = Now
            f.btnSchedule_Start.PerformClick()
            Assert.True(run.Form2.Visible)
            Assert.Equal("一時停止", f.btnSchedule_Start.Text)
            Assert.Contains(started.AddSeconds(1.2).ToString("HH:mm:ss"), ListLines(f)(1))
            ' After about 0.8 s the 0.5 s entry has passed, so Form2 names "one" as the next
            ' message, with its offset shown as 0:01.2.
            run.Pump(800)
            Assert.Equal("one", run.Form2.lblScheduleNextMes.Text)
            Assert.Equal("0:01.2", run.Form2.lblScheduleNextTime.Text)
            ' Pausing at about 0.8 s and waiting 1 s would pass the 1.2 s mark if time kept
            ' running. The still-empty URL shows that a pause holds the schedule's time.
            f.btnSchedule_Start.PerformClick()
            Assert.Equal("再開", f.btnSchedule_Start.Text)
            run.Pump(1000)
            Assert.Equal("", run.Played)
            ' Resuming for another 0.8 s brings schedule time to about 1.6 s, so "one" plays its
            ' sound. With the 3 s entry deleted, nothing is left and the button returns to its run
            ' text.
            f.btnSchedule_Start.PerformClick()
            run.Pump(800)
            Assert.EndsWith("one.mp3", run.Played)
            Assert.Equal("実行", f.btnSchedule_Start.Text)

            ' Stopping straight after a start restores the run text and disables Stop.
            f.btnSchedule_Start.PerformClick()
            f.btnSchedule_Stop.PerformClick()
            Assert.Equal("実行", f.btnSchedule_Start.Text)
            Assert.False(f.btnSchedule_Stop.Enabled)
            ' Form2's Escape handler is private, so it is invoked by reflection with a made-up
            ' Escape key event to hide the full-screen view.
            GetType(Form2).GetMethod("form2_KeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                Invoke(run.Form2, {run.Form2, New KeyEventArgs(Keys.Escape)})
            Assert.False(run.Form2.Visible)

            f.btnSchedule_DelAll.PerformClick()
            Assert.Equal("", f.rtbxScheduleList.Text)
            Assert.Equal(0S, f.schedule.dataNum)
        End Using
    End Sub

    <Fact>
    Public Sub ScheduleFiles_SaveEncrypted_LoadBack_AndReportAFailedRead()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            f.setFunc(6)
            AddEntry(f, 2D, "first")
            AddEntry(f, 4.5D, "second")
            Dim file As String = Path.Combine(run.Folder, "Dat", "plan.dat")
            ' The save dialog is answered with a path inside the Dat folder. The file must not
            ' contain "second" as plain text, so messages are not stored as written.
            run.Answering(Sub() f.btnWriteSchedule.PerformClick(), f.SaveFileDialog1, file)
            Assert.Equal("保存完了", f.lblMesScheduleFile.Text)
            Assert.DoesNotContain("second", IO.File.ReadAllText(file))

            f.btnSchedule_DelAll.PerformClick()
            ' Reading the saved file back restores both entries, still ordered by time.
            run.Answering(Sub() f.btnReadSchedule.PerformClick(), f.OpenFileDialog1, file)
            Assert.Equal("読み出し完了", f.lblMesScheduleFile.Text)
            Assert.Equal(2S, f.schedule.dataNum)
            Assert.Matches("^00:00:04\.5 .*second$", ListLines(f)(1))

            Dim plain As String = Path.Combine(run.Folder, "Dat", "plain.dat")
            ' This line has the tab layout that loadSchedule accepts in the last test, yet reading
            ' it from a file fails. The file read therefore needs the saved form, not plain lines.
            IO.File.WriteAllText(plain, "0" & vbTab & "0" & vbTab & "20" & vbTab & "20" & vbTab & vbTab & "x" & vbCrLf)
            run.Answering(Sub() f.btnReadSchedule.PerformClick(), f.OpenFileDialog1, plain)
            Assert.Equal("読み出し失敗", f.lblMesScheduleFile.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ScheduleLook_FontColourAndMarker_ReachListAndFullScreenView()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            f.setFunc(6)
            ' Style index 2 gives Italic, as the assertions show. The font name is whatever
            ' listFont holds at index 2.
            f.lbxFont_Schedule.SelectedIndex = 2
            f.lbxStyle_Schedule.SelectedIndex = 2
            f.nudFontSize_Schedule.Value = 16
            f.nudFontR_Schedule.Value = 30
            f.nudFontG_Schedule.Value = 60
            f.nudFontB_Schedule.Value = 90
            f.nudMakerR_Schedule.Value = 200
            f.nudMakerG_Schedule.Value = 100
            f.nudMakerB_Schedule.Value = 0
            AddEntry(f, 30D, "look")
            Dim font As Font = f.rtbxScheduleList.Font
            Assert.Equal(f.listFont(2), font.Name)
            Assert.Equal(FontStyle.Italic, font.Style)
            Assert.Equal(16.0F, font.Size)
            Assert.Equal(Color.FromArgb(30, 60, 90), f.rtbxScheduleList.ForeColor)
            ' The marker colour becomes the list's selection back colour, while the text colour
            ' goes to ForeColor.
            Assert.Equal(Color.FromArgb(200, 100, 0), f.rtbxScheduleList.SelectionBackColor)

            f.btnSchedule_Start.PerformClick()
            ' Form2's label gets the very same Font object as the list, not an equal copy,
            ' together with the same text colour.
            Assert.Same(font, run.Form2.lblScheduleNextMes.Font)
            Assert.Equal(Color.FromArgb(30, 60, 90), run.Form2.lblScheduleNextMes.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub ScheduleEntry_KeepsTimeOrder_EqualTimeAfter_AndRefusesThe100th()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            ' Entries are kept sorted by time, and an entry whose time equals an existing one goes
            ' after it. So adding b(20), a(10), c(20) yields a, b, c.
            AddEntry(f, 20D, "b")
            AddEntry(f, 10D, "a")
            AddEntry(f, 20D, "c")
            Assert.Equal({"a", "b", "c"}, f.schedule.list.Take(3).Select(Function(e) e.mes))
            ' Together with the three above, this loop makes 99 entries, which the next assertion
            ' confirms.
            For i As Integer = 4 To 99
                AddEntry(f, 30D, "x")
            Next
            Assert.Equal(99S, f.schedule.dataNum)
            ' The 100th entry is refused with a single message box. The count stays 99, and a 1 s
            ' entry, which would have sorted first, is not inserted.
            Dim shown As List(Of String) = run.Answering(Sub() AddEntry(f, 1D, "over"))
            Assert.Equal({"登録数　オーバー"}, shown)
            Assert.Equal(99S, f.schedule.dataNum)
            Assert.Equal("a", f.schedule.list(0).mes)
        End Using
    End Sub

    <Fact>
    Public Sub LoadSchedule_StopsAtTheFirstBlankLine()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            ' A blank line comes between the two entries, so loading ends there.
            Dim text As String = "0" & vbTab & "1" & vbTab & "5" & vbTab & "605" & vbTab & vbTab & "kept" & vbCrLf &
                                 vbCrLf &
                                 "0" & vbTab & "2" & vbTab & "0" & vbTab & "1200" & vbTab & vbTab & "dropped" & vbCrLf
            ' loadSchedule still returns True although it stops early. It keeps one entry, and the
            ' next list slot stays with an empty message.
            Assert.True(CBool(run.Call("loadSchedule", text)))
            Assert.Equal(1S, f.schedule.dataNum)
            Assert.Equal("kept", f.schedule.list(0).mes)
            Assert.Equal("", f.schedule.list(1).mes)
        End Using
    End Sub

End Class
