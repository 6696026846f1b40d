Imports System.IO

''' <summary>
''' Tests of speaking through form.vox and of the voice list. With the SpeechLib shown here, voices
''' and speech come from espeak-ng, which must be installed.
''' </summary>
Public Class SpeechTests

    <Fact>
    Public Sub TheVoiceListShowsEveryVoice()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   Dim voices = form.vox.GetVoices("", "")
                   Assert.True(voices.Count > 0)
                   Assert.Equal(voices.Count, form.cmbVoices.Items.Count)
                   ' Index 3 needs at least four voices. It checks that the combo box holds each
                   ' description in the order GetVoices gives them.
                   Assert.Equal(voices.Item(3).GetDescription(), form.cmbVoices.Items(3))
               End Sub)
    End Sub

    <Fact>
    Public Sub SpeakThenStopShowsTheReadingTime()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   form.ReadText.Text = "hello"
                   form.StartTalking.PerformClick()
                   Assert.True(form.stopwatch1.IsRunning)
                   form.StopVoice.PerformClick()
                   ' Stopping halts the stopwatch and shows the elapsed reading time in minutes
                   ' and seconds.
                   Assert.Matches("^\d+ minute\(s\) \d+ second\(s\)$", form.stopwatchTimer.Text)
                   Assert.False(form.stopwatch1.IsRunning)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadingASelectionPutsTheCaretBackWhereTheTextWasClicked()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   form.ReadText.Text = "hello world"
                   form.ReadText.Select(4, 0)
                   ' The click records caret position 4. Reading the selection from 6 must then
                   ' put the caret back at 4 with one character selected and set the saved
                   ' strPosition to 0.
                   Ui.Click(form.ReadText)
                   form.ReadText.Select(6, 5)
                   form.SpeakSelectedText.PerformClick()
                   Assert.Equal(4, form.ReadText.SelectionStart)
                   Assert.Equal(1, form.ReadText.SelectionLength)
                   Assert.Equal(0, Global.TTS.My.MySettings.Default.strPosition)
               End Sub)
    End Sub

    <Fact>
    Public Sub CreateVoiceWithNoVoiceChosenSaysSoAndKeepsAVoice()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   form.cmbVoices.SelectedIndex = -1
                   ' With no voice chosen and vox cleared, CreateVoice must show exactly one
                   ' message ending with the suggestion and still leave a voice object.
                   form.vox = Nothing
                   Dim seen = Ui.Answer(AddressOf form.CreateVoice)
                   ' The voice is chosen again before the assertions, so a failure cannot leave
                   ' later tests without a selected voice.
                   form.cmbVoices.SelectedIndex = 0
                   Assert.Single(seen)
                   Assert.EndsWith("Suggestion: try selecting another TTS voice", seen(0))
                   Assert.NotNull(form.vox)
               End Sub)
    End Sub

    <Fact>
    Public Sub SpeakToFileWritesAWaveFile()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   Dim wave = Path.Combine(Ui.Folder, "SpeakToFile.wav")
                   File.Delete(wave)
                   form.ReadText.Text = "hello world"
                   ' Setting the dialog's FileName beforehand lets Answer press OK without typing
                   ' a name.
                   form.SaveFileDialog1.FileName = wave
                   Ui.Answer(Sub() form.SpeakToFile.PerformClick(), DialogResult.OK)
                   Dim bytes = File.ReadAllBytes(wave)
                   ' A WAV file begins with the ASCII tag RIFF, and more than 10000 bytes shows
                   ' that speech was written after the header.
                   Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(bytes, 0, 4))
                   Assert.True(bytes.Length > 10000)
               End Sub)
    End Sub
End Class
