''' <summary>
''' Checks SSMLOptions, which edits the main form's ReadText according to the name of a markup
''' choice. Editor loads text and a selection, and each test compares the resulting text. With a
''' selection, a choice wraps it in its opening and closing tags; with no selection, only the
''' opening tag goes in at the caret. A Close choice inserts just a closing tag, and Silence inserts
''' the same self-closing tag either way. A button and a menu item are clicked to show they reach
''' the same method, and an unknown name shows a message and leaves the text unchanged.
''' </summary>
Public Class SSMLOptionsTests

    ''' <summary>
    ''' Selects length characters from start, so 6 and 5 in "hello world" pick world.
    ''' </summary>
    Private Shared Function Editor(ByVal text As String, ByVal start As Integer, ByVal length As Integer) As TTS.SimpleTTS
        Dim form = Ui.MainForm()
        form.ReadText.Text = text
        form.ReadText.Select(start, length)
        Return form
    End Function

    <Fact>
    Public Sub ASelectionIsWrappedInTheOpeningAndClosingTags()
        Ui.Run(Sub()
                   Dim form = Editor("hello world", 6, 5)
                   form.SSMLOptions("Volume80")
                   Assert.Equal("hello <volume level=""80"">world</volume>", form.ReadText.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub WithoutASelectionOnlyTheOpeningTagGoesInAtTheCaret()
        Ui.Run(Sub()
                   Dim form = Editor("hello world", 6, 0)
                   form.SSMLOptions("Pitch +2")
                   Assert.Equal("hello <pitch absmiddle=""2"">world", form.ReadText.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ACloseCaseInsertsItsClosingTag()
        Ui.Run(Sub()
                   Dim form = Editor("hello world", 11, 0)
                   form.SSMLOptions("Close rate")
                   Assert.Equal("hello world</rate>", form.ReadText.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SilenceInsertsTheSameTagWithOrWithoutASelection()
        Ui.Run(Sub()
                   Dim form = Editor("hello world", 5, 0)
                   form.SSMLOptions("Silence")
                   Assert.Equal("hello<silence msec=""500""/> world", form.ReadText.Text)
                   form.ReadText.Select(0, 5)
                   form.SSMLOptions("Silence")
                   Assert.StartsWith("<silence msec=""500""/>", form.ReadText.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyTextFromClipboardPastesWhatTheUserCopied()
        Ui.Run(Sub()
                   Dim form = Editor("hello world", 6, 0)
                   ' The clipboard text goes in at the caret, at 6, before world.
                   Clipboard.SetText("big ")
                   form.SSMLOptions("CopyTextFromClipboard")
                   Assert.Equal("hello big world", form.ReadText.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnUnknownStringChangesNothing()
        Ui.Run(Sub()
                   Dim form = Editor("hello world", 6, 5)
                   ' Volume81 differs from the Volume80 used above by one digit, which checks that
                   ' names must match exactly.
                   Dim seen = Ui.Answer(Sub() form.SSMLOptions("Volume81"))
                   Assert.Equal({"TTS: Call to unknown function"}, seen)
                   Assert.Equal("hello world", form.ReadText.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AButtonClickReachesSSMLOptions()
        Ui.Run(Sub()
                   Dim form = Editor("hello world", 0, 5)
                   form.btnSpellIt.PerformClick()
                   Assert.Equal("<spell><say-as interpret-as=""characters"">hello</say-as></spell> world", form.ReadText.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AMenuItemClickReachesSSMLOptions()
        Ui.Run(Sub()
                   Dim form = Editor("hello world", 0, 5)
                   form.ProsodyCountourMakeTheVoiceSoundsLikeAVariationsOfToneToolStripMenuItem.PerformClick()
                   Assert.Equal("<prosody contour=""(5%,+20Hz) (10%,-2st) (40%,+10Hz)"">hello</prosody> world", form.ReadText.Text)
               End Sub)
    End Sub
End Class
