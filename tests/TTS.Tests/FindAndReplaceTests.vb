''' <summary>
''' Checks find and replace on the shared main form's ReadText. Button1 of the FindAndReplace dialog
''' replaces every match and then disposes the dialog, the Find menu item opens that dialog, and
''' Findnext selects the next match from the caret and wraps to the top. Ui.Answer collects the
''' message boxes so their texts can be compared.
''' </summary>
Public Class FindAndReplaceTests

    <Fact>
    Public Sub ReplaceAllThroughTheDialogReachesTheMainForm()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   form.ReadText.Text = "a cat and a cat"
                   Dim dialog As New TTS.FindAndReplace
                   dialog.Show()
                   dialog.FindTXT.Text = "cat"
                   dialog.ReplaceTXT.Text = "dog"
                   ' Replacing cat with dog in "a cat and a cat" makes two replacements, which the
                   ' message reports.
                   Dim seen = Ui.Answer(Sub() dialog.Button1.PerformClick())
                   Assert.Equal("a dog and a dog", form.ReadText.Text)
                   Assert.Equal({"Replace All: 2 occurrence(s) replaced."}, seen)
                   Assert.True(dialog.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub FindCtrlFOpensFindAndReplace()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   form.FindCtrlFToolStripMenuItem.PerformClick()
                   Dim dialog = Application.OpenForms.OfType(Of TTS.FindAndReplace).Single()
                   dialog.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub FindnextWrapsToTheTop()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   form.ReadText.Text = "one two one"
                   form.ReadText.Select(0, 0)
                   ' In "one two one" the first search from the caret at 0 finds 0 itself, the
                   ' next finds 8, and the third wraps back to 0 with three characters selected.
                   form.Findnext("one")
                   Assert.Equal(0, form.ReadText.SelectionStart)
                   form.Findnext("one")
                   Assert.Equal(8, form.ReadText.SelectionStart)
                   form.Findnext("one")
                   Assert.Equal(0, form.ReadText.SelectionStart)
                   Assert.Equal(3, form.ReadText.SelectionLength)
               End Sub)
    End Sub

    <Fact>
    Public Sub FindnextWithNoMatchSaysSo()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   form.ReadText.Text = "one two"
                   Dim seen = Ui.Answer(Sub() form.Findnext("three"))
                   Assert.Equal({"Find: ""three"" was not found."}, seen)
               End Sub)
    End Sub
End Class
