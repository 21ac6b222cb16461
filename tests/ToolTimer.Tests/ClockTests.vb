Imports Xunit

Public Class ClockTests

    <Fact>
    Public Sub ClockMode_AndTimeFont_AppliedOnLeavingSettings()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            ' Selecting function 0 first makes the settings click open the clock's own settings
            ' panel.
            f.setFunc(0)
            f.btnSetting.PerformClick()
            f.rbtnDispTimeNow_Mode11.Checked = True
            f.lbxFont_Time.SelectedIndex = 3
            f.lbxStyle_Time.SelectedIndex = 1
            f.nudFontSize_Time.Value = 20
            f.nudFontR_Time.Value = 10
            f.nudFontG_Time.Value = 20
            f.nudFontB_Time.Value = 30
            ' Leaving settings is what applies the chosen font, style, size and colour to the
            ' clock label.
            f.btnSetting.PerformClick()
            run.Pump(100)
            Assert.Equal(f.listFont(3), f.lblTimeNow.Font.Name)
            Assert.Equal(FontStyle.Bold, f.lblTimeNow.Font.Style)
            Assert.Equal(20.0F, f.lblTimeNow.Font.Size)
            Assert.Equal(Color.FromArgb(10, 20, 30), f.lblTimeNow.ForeColor)
            ' Mode 11 is the twelve-hour form with a 午前/午後 prefix and the hour padded to two
            ' places, so its tens place is a space or 1.
            Assert.Matches("^午[前後][ 1]\d時\d\d分\d\d秒$", f.lblTimeNow.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Num2kanji_SingleDigitHasBlankTens_AndOver99IsEmpty()
        Using run As New ProgramRun()
            ' num2kanji writes one kanji per digit of two digits, with a full-width space for an
            ' empty tens place. So 10 gives 壱零, 59 gives 五九 and 100 gives an empty string.
            Assert.Equal("　五", run.Call("num2kanji", 5S))
            Assert.Equal("壱零", run.Call("num2kanji", 10S))
            Assert.Equal("五九", run.Call("num2kanji", 59S))
            Assert.Equal("", run.Call("num2kanji", 100S))
        End Using
    End Sub

    <Fact>
    Public Sub GetStringDateNow_FormsEachModeWithItsAmPmBranch()
        Using run As New ProgramRun()
            Dim t As DateTime
            Dim texts As New Dictionary(Of Short, String)
            ' Repeats until all eight modes are formed within one second, so every expected text
            ' can be built from the single captured time t.
            Do
                t = Now
                texts.Clear()
                For Each mode As Short In {0S, 1S, 2S, 3S, 10S, 11S, 12S, 13S}
                    texts(mode) = CStr(run.Call("getStringDateNow", mode))
                Next
            Loop Until Now.Second = t.Second
            Dim kanji As Func(Of Integer, String) = Function(n) CStr(run.Call("num2kanji", CShort(n)))
            ' Only hours above 12 drop by 12: 13:05 gives PM 1, while 12:05 stays AM 12. The
            ' expected texts follow that same branch.
            Dim h12 As Integer = If(t.Hour > 12, t.Hour - 12, t.Hour)
            Dim ampm As String = If(t.Hour > 12, "PM", "AM")
            Dim gozen As String = If(t.Hour > 12, "午後", "午前")
            ' Modes 0 to 3 are 24-hour forms with colon or 時分秒 separators, in Arabic numerals or
            ' kanji. Adding 10 gives the twelve-hour form with an AM/PM or 午前/午後 prefix.
            Assert.Equal(String.Format("{0,2}:{1:00}:{2:00}", t.Hour, t.Minute, t.Second), texts(0))
            Assert.Equal(String.Format("{0,2}時{1:00}分{2:00}秒", t.Hour, t.Minute, t.Second), texts(1))
            Assert.Equal(kanji(t.Hour) & ":" & kanji(t.Minute) & ":" & kanji(t.Second), texts(2))
            Assert.Equal(kanji(t.Hour) & "時" & kanji(t.Minute) & "分" & kanji(t.Second) & "秒", texts(3))
            Assert.Equal(String.Format("{0}{1,2}:{2:00}:{3:00}", ampm, h12, t.Minute, t.Second), texts(10))
            Assert.Equal(String.Format("{0}{1,2}時{2:00}分{3:00}秒", gozen, h12, t.Minute, t.Second), texts(11))
            Assert.Equal(gozen & " " & kanji(h12) & ":" & kanji(t.Minute) & ":" & kanji(t.Second), texts(12))
            Assert.Equal(gozen & " " & kanji(h12) & "時" & kanji(t.Minute) & "分" & kanji(t.Second) & "秒", texts(13))
        End Using
    End Sub

End Class
