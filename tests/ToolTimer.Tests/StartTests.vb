Imports System.IO
Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub Start_ShowsClockBehindLicenceWarning()
        Dim dir As String = NewWorkFolder()
        Dim shown As New List(Of String)
        Dim f As Form1 = StartForm1(shown)
        Try
            Pump(200)
            Assert.Equal({"ライセンスの異常"}, shown)
            Assert.StartsWith("時計測  ( Ver.0.20)  [異常] ", f.Text)
            Assert.InRange(DateTime.Parse(f.lblTimeNow.Text), Now.AddSeconds(-2), Now)
            Assert.False(f.btnUP.Enabled)
            Assert.False(f.btnDown.Enabled)
            Assert.False(f.btnSetting.Enabled)
            For Each folder As String In {"Sound", "Dat", "Log"}
                Assert.True(Directory.Exists(Path.Combine(dir, folder)), folder)
            Next
        Finally
            f.Close()
        End Try
    End Sub

End Class
