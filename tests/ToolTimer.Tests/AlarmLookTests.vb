Imports Xunit

Public Class AlarmLookTests

    <Fact>
    Public Sub Alarm_FlashesItsBackColour_ThenTheWindowReturnsToItsOwn()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            Dim colours As New List(Of Color)
            ' Records every back colour the window takes, because the alarm colour is shown only
            ' briefly and the final check sees only the restored colour.
            AddHandler f.BackColorChanged, Sub() colours.Add(f.BackColor)
            f.nudMsg_Alarm_BackR.Value = 0
            f.nudMsg_Alarm_BackG.Value = 0
            f.nudMsg_Alarm_BackB.Value = 255
            f.cbxFormPopUp_Alarm.Checked = True
            f.rbtnCountDownrbtnSec.Checked = True
            f.nudCountDown1.Value = 1
            f.btnCountDown1.PerformClick()
            ' Two seconds lets the one-second countdown expire and its flash end before the
            ' window's own colour is checked.
            run.Pump(2000)
            Assert.Contains(Color.FromArgb(0, 0, 255), colours)
            Assert.Equal(SystemColors.ControlLight, f.BackColor)
        End Using
    End Sub

End Class
