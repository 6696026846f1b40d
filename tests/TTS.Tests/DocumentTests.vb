Imports System.IO

''' <summary>
''' Tests of opening, saving, listing and bookmarking documents on the main form. Each test runs
''' through Ui.Run against the form's one default instance, so settings such as the history carry
''' over from test to test unless a test clears them first.
''' </summary>
Public Class DocumentTests

    ''' <summary>
    ''' Writes text to a file of that name in the tests' folder, replacing any earlier file, and
    ''' returns its full path. Each test therefore starts from known file contents.
    ''' </summary>
    Private Shared Function Document(ByVal name As String, ByVal text As String) As String
        Dim path = IO.Path.Combine(Ui.Folder, name)
        File.WriteAllText(path, text)
        Return path
    End Function

    <Fact>
    Public Sub OpeningADocumentShowsItAndKeepsItOnceInTheHistory()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   ' Clearing the history first makes the exact history assertions below hold,
                   ' because the settings object is shared with earlier tests.
                   form.ClearHistory.PerformClick()
                   Dim path = Document("open.txt", "text of a file")
                   ' The same file is opened twice to check that the second open adds no
                   ' duplicate: after both passes, the history and the Recent Documents menu each
                   ' hold the path once.
                   For Each time In {1, 2}
                       form.ReadText.Clear()
                       ' Ui.Answer types path into the file dialog's name box and clicks its
                       ' accept button, so the menu item opens the file with no user present.
                       Ui.Answer(Sub() form.LoadFromTextFileToolStripMenuItem.PerformClick(), DialogResult.OK, path)
                       Assert.Equal("text of a file", form.ReadText.Text)
                       Assert.Equal({path}, Global.TTS.My.MySettings.Default.history.Cast(Of String))
                       Assert.Equal({path}, form.HistoryRecentDocuments.DropDownItems.Cast(Of ToolStripItem).Select(Function(item) item.Text))
                   Next
                   ' Reload rereads the stored settings and drops unsaved in-memory values. The
                   ' check after it therefore shows that the history was saved, not only held in
                   ' memory.
                   Global.TTS.My.MySettings.Default.Reload()
                   Assert.Equal({path}, Global.TTS.My.MySettings.Default.history.Cast(Of String))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheFileListNamesTheHistoryAndOpensItsDocuments()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   form.ClearHistory.PerformClick()
                   ' Adding straight to the history skips the open path, so OpenHistory has to
                   ' build the list from the setting alone.
                   Global.TTS.My.MySettings.Default.history.AddRange({Document("first.txt", "first"), Document("second.txt", "second")})
                   form.OpenHistory()
                   ' Each list entry is the history index and the file name without its folder,
                   ' joined by a semicolon: first.txt at index 0 gives 0;first.txt.
                   Assert.Equal({"0;first.txt", "1;second.txt"}, form.ListBox1.Items.Cast(Of String))
                   form.ListBox1.SelectedIndex = 1
                   ' ListBox has no PerformClick, so Ui.Click raises its Click event. The selected
                   ' entry, index 1, must open second.txt.
                   Ui.Click(form.ListBox1)
                   Assert.Equal("second", form.ReadText.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AMissingDocumentGivesFileNotFound()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   Dim missing = Path.Combine(Ui.Folder, "missing.txt")
                   ' Deleting the file first makes sure it is missing even if an earlier run left
                   ' one behind.
                   File.Delete(missing)
                   form.add_recent_document(missing)
                   ' The path was appended to the menu just before this, so the last drop-down
                   ' item is the one for the missing file.
                   Dim item = form.HistoryRecentDocuments.DropDownItems(form.HistoryRecentDocuments.DropDownItems.Count - 1)
                   ' Answer cancels each dialog and returns its caption and message. Exactly one
                   ' dialog is expected, with the caption Attention and a message starting with
                   ' File not found.
                   Dim seen = Ui.Answer(AddressOf item.PerformClick)
                   Assert.Single(seen)
                   Assert.StartsWith("Attention: File not found ", seen(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub ClearHistoryEmptiesHistoryMenuAndFileList()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   Dim settings = Global.TTS.My.MySettings.Default
                   settings.history.Add(Document("kept.txt", "kept"))
                   ' The self-assignment and Save store a history holding kept.txt. The Reload
                   ' after the clear then reads back what ClearHistory left in the saved settings,
                   ' not the in-memory list.
                   settings.history = settings.history
                   settings.Save()
                   ' The menu and the file list are both filled first, so the clear has something
                   ' to empty in each.
                   form.display_recent_history()
                   form.OpenHistory()
                   form.ClearHistory.PerformClick()
                   settings.Reload()
                   Assert.Empty(settings.history)
                   Assert.Equal(0, form.HistoryRecentDocuments.DropDownItems.Count)
                   Assert.Empty(form.ListBox1.Items)
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedTextAndRichTextOpenAgain()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   Dim plain = Path.Combine(Ui.Folder, "saved.txt")
                   Dim rich = Path.Combine(Ui.Folder, "saved.rtf")
                   File.Delete(plain)
                   File.Delete(rich)
                   form.ReadText.Text = "plain and bold"
                   ' Characters 10 to 13 of "plain and bold" are the word bold. Making them bold
                   ' gives the rich save a format that plain text cannot keep.
                   form.ReadText.Select(10, 4)
                   form.ReadText.SelectionFont = New Font(form.ReadText.Font, FontStyle.Bold)
                   ' The same menu item saves both files, once with the .txt name and once with
                   ' the .rtf name. The checks below expect only the .rtf file to keep the bold
                   ' run.
                   Ui.Answer(Sub() form.SaveTextFileToolStripMenuItem.PerformClick(), DialogResult.OK, plain)
                   Ui.Answer(Sub() form.SaveTextFileToolStripMenuItem.PerformClick(), DialogResult.OK, rich)
                   form.NewToolStripMenuItem.PerformClick()
                   ' An empty list from Answer means opening the file raised no dialog, such as an
                   ' error message.
                   Assert.Empty(Ui.Answer(Sub() form.OpenDocument(plain)))
                   Assert.Equal("plain and bold", form.ReadText.Text)

                   form.NewToolStripMenuItem.PerformClick()
                   ' New must empty the editor, so the next checks see only text that came from
                   ' the rich file.
                   Assert.Equal("", form.ReadText.Text)
                   Assert.Empty(Ui.Answer(Sub() form.OpenDocument(rich)))
                   ' Selecting the same 10 to 13 span, then 0 to 4, checks that the bold is where
                   ' it was saved and did not spread to the word plain.
                   form.ReadText.Select(10, 4)
                   Assert.True(form.ReadText.SelectionFont.Bold)
                   form.ReadText.Select(0, 5)
                   Assert.False(form.ReadText.SelectionFont.Bold)
               End Sub)
    End Sub

    <Fact>
    Public Sub ABookmarkTakesTheCaretBack()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   form.ClearAllBookmarksToolStripMenuItem.PerformClick()
                   form.ReadText.Text = "first line" & vbLf & "second line"
                   ' "first line" is 10 characters and its line feed sits at 10, so the second
                   ' line starts at 11 and offset 14 lies inside it.
                   form.ReadText.Select(14, 0)
                   form.InsertBookmarkToolStripMenuItem.PerformClick()
                   ' The entry joins the caret position and the whole line that holds it, 14 and
                   ' second line, with a semicolon.
                   Assert.Equal({"14;second line"}, form.BookMarks.Items.Cast(Of String))
                   ' Moving the caret away first means the check after the click proves the
                   ' bookmark moved it back to 14.
                   form.ReadText.Select(0, 0)
                   form.BookMarks.SelectedIndex = 0
                   Ui.Click(form.BookMarks)
                   Assert.Equal(14, form.ReadText.SelectionStart)
                   ' The menu item toggles visibility, so the test compares against the state
                   ' before the click rather than a fixed value.
                   Dim shown = form.BookMarks.Visible
                   form.HideShowBookmarksToolStripMenuItem.PerformClick()
                   Assert.NotEqual(shown, form.BookMarks.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheAlignmentItemsAlignTheSelectedParagraph()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   form.ReadText.Text = "a paragraph"
                   form.ReadText.Select(2, 3)
                   ' The items are clicked in the order center, right, left, so each assertion
                   ' sees a change from the alignment before it.
                   form.CenterToolStripMenuItem.PerformClick()
                   Assert.Equal(HorizontalAlignment.Center, form.ReadText.SelectionAlignment)
                   form.TextAlignRightToolStripMenuItem.PerformClick()
                   Assert.Equal(HorizontalAlignment.Right, form.ReadText.SelectionAlignment)
                   form.TextAlignLeftToolStripMenuItem.PerformClick()
                   Assert.Equal(HorizontalAlignment.Left, form.ReadText.SelectionAlignment)
               End Sub)
    End Sub

    <Fact>
    Public Sub GetFilenameFromPathKeepsWhatFollowsTheLastBackslash()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   ' A path keeps only what follows its last backslash, and a bare name with no
                   ' backslash comes back whole.
                   Assert.Equal("a.txt", form.GetFilenameFromPath("C:\docs\a.txt"))
                   Assert.Equal("a.txt", form.GetFilenameFromPath("a.txt"))
               End Sub)
    End Sub
End Class
