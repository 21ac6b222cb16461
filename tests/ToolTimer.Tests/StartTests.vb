Imports System.IO
Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub Start_ShowsClockBehindLicenceWarning()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            ' A new empty folder has no licence file, so startup shows the licence warning and
            ' marks the title. It disables navigation and Setting but still shows the current
            ' time, and it creates the Sound, Dat and Log folders.
            run.Pump(200)
            Assert.Equal({"ライセンスの異常"}, run.Shown)
            Assert.StartsWith("時計測  ( Ver.0.20)  [異常] ", f.Text)
            Assert.InRange(DateTime.Parse(f.lblTimeNow.Text), Now.AddSeconds(-2), Now)
            Assert.False(f.btnUP.Enabled)
            Assert.False(f.btnDown.Enabled)
            Assert.False(f.btnSetting.Enabled)
            For Each folder As String In {"Sound", "Dat", "Log"}
                Assert.True(Directory.Exists(Path.Combine(run.Folder, folder)), folder)
            Next
        End Using
    End Sub

End Class
