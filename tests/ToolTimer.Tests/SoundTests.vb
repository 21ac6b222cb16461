Imports Xunit

Public Class SoundTests

    ''' <summary>
    ''' Builds a FileDrop holding one path and calls the panel's drag-drop handler directly. It
    ''' returns the texts of any message boxes the drop shows.
    ''' </summary>
    Private Shared Function Drop(run As ProgramRun, file As String) As List(Of String)
        Dim data As New DataObject(DataFormats.FileDrop, New String() {file})
        Return run.Answering(Sub() run.Call("pnlSoundSetting_DragDrop", run.Form.pnlSoundSetting, New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)))
    End Function

    <Fact>
    Public Sub SoundEntry_ChosenOrDropped_GoesToCheckedTargets_CancelClears_TogglePreviews()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            f.setFunc(1)
            f.btnSetting.PerformClick()
            f.cbxSoundEntry_TimerHHMM1.Checked = True
            f.cbxSoundEntry_CountDownTimer2.Checked = True
            Dim chosen As String = run.NewFile("chosen.mp3")
            ' The chosen file goes to both checked targets. Unchecking a target previews its
            ' sound, so it is played either way.
            run.Answering(Sub() f.btnSoundEntry.PerformClick(), f.OpenFileDialog1, chosen)
            f.cbxSoundEntry_CountDownTimer2.Checked = False
            Assert.Equal(chosen, run.Played)

            Dim dropped As String = run.NewFile("dropped.MOV")
            ' A .MOV file is accepted with no message, and it goes only to the targets checked at
            ' that moment.
            Assert.Empty(Drop(run, dropped))
            f.cbxSoundEntry_TimerHHMM1.Checked = False
            Assert.Equal(dropped, run.Played)
            f.cbxSoundEntry_CountDownTimer2.Checked = True
            ' CountDownTimer2 was unchecked during the drop, so it kept the chosen file.
            Assert.Equal(chosen, run.Played)

            ' Cancel clears the sound of the targets checked at the time (only CountDownTimer2
            ' here). HHMM1, unchecked then, keeps the dropped file.
            f.btnSoundEntryCancel.PerformClick()
            f.cbxSoundEntry_TimerHHMM1.Checked = True
            Assert.Equal(dropped, run.Played)
            f.cbxSoundEntry_CountDownTimer2.Checked = False
            Assert.Equal("", run.Played)
        End Using
    End Sub

    <Fact>
    Public Sub SoundDrop_OfAnotherExtension_WarnsAndAssignsNothing()
        Using run As New ProgramRun()
            Dim f As Form1 = run.Form
            f.cbxSoundEntry_TimerMM1.Checked = True
            Dim kept As String = run.NewFile("kept.mp3")
            Drop(run, kept)
            ' A .wav drop shows a warning naming the file, and the targets keep kept.mp3.
            Dim shown As List(Of String) = Drop(run, run.NewFile("voice.wav"))
            Assert.Equal({"サウンドファイルとして使用できません。" & vbCrLf & "voice.wav"}, shown)
            f.cbxSoundEntry_TimerMM1.Checked = False
            Assert.Equal(kept, run.Played)
        End Using
    End Sub

End Class
