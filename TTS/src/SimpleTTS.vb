Imports SpeechLib


Partial Public Class SimpleTTS
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Shown by About_Click and compared numerically with the downloaded version in
    ''' CheckForSoftwareUpdatesToolStripMenuItem_Click, where Val reads "1.40" as 1.4.
    ''' </summary>
    Public softwareVersion As String = "1.40"
    Public AsciiToBinary As New Global.AsciiToBinary.SimpleConverter
    ''' <summary>
    ''' The trailing backslash lets file names be appended directly.
    ''' </summary>
    Public WorkDirectory As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\"
    ''' <summary>
    ''' Keep this below WorkDirectory: field initializers run in declaration order, so moving it up
    ''' would build the path without the folder.
    ''' </summary>
    Public historyIndex As String = WorkDirectory & "history.ndx"

    ''' <summary>
    ''' Only StartTalking_Click starts it and StopVoice_Click stops it. kitchenTimer then shows the
    ''' elapsed time and resets it, so each spoken run is timed from zero.
    ''' </summary>
    Public stopwatch1 As New Stopwatch
    ''' <summary>
    ''' Created with the default voice when the form is built, because SimpleTTS_Load needs a voice
    ''' object to list the installed voices. ChooseVoice later replaces this object before each
    ''' reading.
    ''' </summary>
    Public WithEvents vox As SpVoice = New SpVoiceClass   '  Text2Speech

    ''' <summary>
    ''' Field initializers above have already run when InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components holds only designer-created components. When disposing is False, managed
        ' objects are left alone and only the base class cleans up.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' One entry of the document history, as OpenHistory reads it.
    ''' </summary>
    Structure recentDocuments
        ''' <summary>
        ''' OpenHistory fills one of these per history entry. Because it is a structure, adding it
        ''' to the ArrayList stores a boxed copy, so later changes to the local variable do not
        ''' reach the stored entry.
        ''' </summary>
        Dim documentFullpath As String
        Dim documentFilename As String
        Dim documentIndex As Integer()
    End Structure

    ''' <summary>
    ''' Forces a full collection and blocks until the finalizers it queued have run.
    ''' </summary>
    Sub freeMem()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>
    ''' Opens path into ReadText: an .rtf as rich text, any other file as plain text.
    ''' </summary>
    Sub OpenDocument(ByVal path As String)
        ' Any failure while opening or loading the file jumps to OpenError, which passes this
        ' method's name to ErrorHandling.
        On Error GoTo OpenError
        Dim document As IO.Stream = IO.File.OpenRead(path)
        ' LoadFile replaces the whole editor content. DocumentType decides from the extension
        ' alone whether the stream is read as RTF or as plain text.
        ReadText.LoadFile(document, DocumentType(path))
        document.Close()
        Exit Sub
OpenError:
        ErrorHandling("OpenDocument")
    End Sub

    Private Sub HistoryRecentDocuments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Tag holds the full history string set by display_recent_history or add_recent_document.
        ' Those are the only places this handler is attached, so sender is always one of their
        ' menu items.
        OpenDocument(CStr(CType(sender, ToolStripMenuItem).Tag))
    End Sub

    ''' <summary>
    ''' Each handler below passes a fixed label to SSMLOptions, and several serve both a button and
    ''' a menu item. A label that differs in any character from its case label falls through to the
    ''' "Call to unknown function" message.
    ''' </summary>
    Private Sub InsertEmph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertEmphasizeToolStripMenuItem.Click
        SSMLOptions("Emph")
    End Sub

    Private Sub CloseEmph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseEmph.Click, CloseEmphasizeTagToolStripMenuItem.Click
        SSMLOptions("CloseEmph")
    End Sub

    Private Sub InsertSilence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertSilence.Click, InsertAPauseOf500MmsToolStripMenuItem.Click
        SSMLOptions("Silence")
    End Sub

    Private Sub btnSpellIt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpellIt.Click, SpellWordsToolStripMenuItem1.Click
        SSMLOptions("Spell")
    End Sub

    Private Sub btnCloseSPellIt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseSPellIt.Click, CloseSpellWordsToolStripMenuItem1.Click
        SSMLOptions("CloseSpell")
    End Sub

    Private Sub InCreaseVolume80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InCreaseVolume80.Click, VToolStripMenuItem.Click
        SSMLOptions("Volume80")
    End Sub

    Private Sub IncreaseVolume100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncreaseVolume100.Click, VolumeLevel100ToolStripMenuItem.Click
        SSMLOptions("Volume100")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click, CloseVolumeTagToolStripMenuItem.Click
        SSMLOptions("CloseVolume")
    End Sub

    Private Sub SetPitchPlus2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetPitchPlus2.Click, PitchVoice2higherToneToolStripMenuItem.Click
        SSMLOptions("Pitch +2")
    End Sub

    Private Sub SetPitchMin2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetPitchMin2.Click, PToolStripMenuItem.Click
        SSMLOptions("Pitch -2")
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click, ClosePitchTagToolStripMenuItem.Click
        SSMLOptions("Close pitch")
    End Sub

    Private Sub ReadFaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadFaster.Click, ReadFasterToolStripMenuItem.Click
        SSMLOptions("Read faster")
    End Sub

    Private Sub btnReadSlower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSlower.Click, ReadSlowerToolStripMenuItem.Click
        SSMLOptions("Read slower")
    End Sub

    ''' <summary>
    ''' Only the button closes a rate tag. Both the faster and the slower rate cases open with rate,
    ''' so this one closing label serves both.
    ''' </summary>
    Private Sub ReadFasterClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadFasterClose.Click
        SSMLOptions("Close rate")
    End Sub

    Private Sub InterpretAsNumberlikeSaying911ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterpretAsNumberlikeSaying911ToolStripMenuItem.Click
        SSMLOptions("Say-as number")
    End Sub

    Private Sub InterpretAsFractionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterpretAsFractionToolStripMenuItem.Click
        SSMLOptions("Say-as fraction")
    End Sub

    ''' <summary>
    ''' Numbers and fractions are both wrapped in say-as, so one closing label serves both menu
    ''' items.
    ''' </summary>
    Private Sub CloseInterpretAsNumberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseInterpretAsNumberToolStripMenuItem.Click, CloseInterpretAsFractionToolStripMenuItem.Click
        SSMLOptions("Close say-as")
    End Sub

    Private Sub ProsodyCountourMakeTheVoiceSoundsLikeAVariationsOfToneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProsodyCountourMakeTheVoiceSoundsLikeAVariationsOfToneToolStripMenuItem.Click
        SSMLOptions("Prosody contour")
    End Sub

    Private Sub CloseProsopdyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseProsopdyToolStripMenuItem.Click
        ' The label must keep exactly the spelling of its case label in SSMLOptions. Correcting
        ' only one of the two would send this item to Case Else.
        SSMLOptions("Close prosopdy")
    End Sub

    ''' <summary>
    ''' Replaces every occurrence of find in ReadText and says how many in a message titled caption.
    ''' </summary>
    Public Sub ReplaceAll(ByVal find As String, ByVal replace As String, ByVal caption As String)
        Dim count As Integer = 0
        ' Ordinal comparison matches exact characters, so case and culture play no part in
        ' matching.
        Dim position As Integer = ReadText.Text.IndexOf(find, StringComparison.Ordinal)
        While position >= 0
            ReadText.Select(position, find.Length)
            ' Assigning SelectedText swaps the match inside the control while leaving the
            ' formatting of the surrounding text intact.
            ReadText.SelectedText = replace
            count += 1
            ' The search resumes after the inserted text, so a replacement that contains find is
            ' not matched again. Example: "abab" with "ab" to "x" matches at 0 to give "xab", then
            ' at 1 to give "xx", then stops, so count is 2.
            position = ReadText.Text.IndexOf(find, position + replace.Length, StringComparison.Ordinal)
        End While
        MsgBox(count & " occurrence(s) replaced.", MsgBoxStyle.Information, caption)
    End Sub

    ''' <summary>
    ''' Selects and highlights the next occurrence of find after the selection, starting again at the
    ''' top after the last one.
    ''' </summary>
    Public Sub Findnext(ByVal find As String)
        ' The search starts at the end of the current selection. After a match is selected, that
        ' is the end of the match, so repeated calls step forward.
        Dim position As Integer = ReadText.Text.IndexOf(find, ReadText.SelectionStart + ReadText.SelectionLength, StringComparison.Ordinal)
        ' Past the last match, the search restarts at character 0. This second miss means the text
        ' does not occur anywhere.
        If position < 0 Then position = ReadText.Text.IndexOf(find, StringComparison.Ordinal)
        If position < 0 Then
            MsgBox("""" & find & """ was not found.", MsgBoxStyle.Information, "Find")
            Exit Sub
        End If
        ReadText.Select(position, find.Length)
        ' Nothing in these methods clears the yellow, so every match visited keeps its highlight.
        ReadText.SelectionBackColor = Color.Yellow
        ReadText.ScrollToCaret()
    End Sub

    Private Sub FindCtrlFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindCtrlFToolStripMenuItem.Click
        ' A new modeless instance is opened on each click, so several can be open at once.
        Dim finder As New FindAndReplace
        finder.Show()
    End Sub

    Private Sub SimpleTTS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim voices As SpObjectTokens = vox.GetVoices("", "")
        ' Descriptions are added in token order, so a combo index equals the GetVoices index that
        ' CreateVoice looks up.
        For index As Integer = 0 To voices.Count - 1
            cmbVoices.Items.Add(voices.Item(index).GetDescription())
        Next
        ' Selecting index 0 keeps SelectedIndex off -1, which CreateVoice could not use when there
        ' are voices.
        If cmbVoices.Items.Count > 0 Then cmbVoices.SelectedIndex = 0
        ' The menu and the list box are filled from the same history in the same order.
        ' ListBox1_Click depends on this, because it reads the history position from each list
        ' entry.
        display_recent_history()
        OpenHistory()
    End Sub

    ''' <summary>
    ''' Silences the voice and has CreateVoice build it anew with the voice chosen in cmbVoices.
    ''' </summary>
    Sub ChooseVoice()
        ' Pending speech is purged before the object is dropped. Setting vox to Nothing makes
        ' CreateVoice's Is Nothing test pass, so a fresh voice is built.
        vox.Speak("", SpeechVoiceSpeakFlags.SVSFPurgeBeforeSpeak)
        vox = Nothing
        ' If the chosen voice cannot be set, CreateVoice has already assigned a new object.
        ' Reading then goes on with that object's default voice after the error message.
        CreateVoice()
    End Sub

    Private Sub StartTalking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartTalking.Click
        On Error GoTo SpeakError
        ChooseVoice()
        ' The asynchronous flag returns at once, so the stopwatch starts as speech begins, and the
        ' form stays responsive for Pause, Resume and Stop.
        vox.Speak(ReadText.Text, SpeechVoiceSpeakFlags.SVSFlagsAsync)
        stopwatch1.Start()
        Exit Sub
SpeakError:
        ErrorHandling("StartTalking_Click")
    End Sub

    Private Sub InsertPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertPause.Click
        ' Pausing does not stop stopwatch1, so paused time is counted in the elapsed time.
        vox.Pause()
    End Sub

    Private Sub ResumeVoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResumeVoice.Click
        vox.Resume()
    End Sub

    Private Sub StopVoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopVoice.Click
        ' An empty purge ends current and queued speech. The stopwatch is stopped before
        ' kitchenTimer so that it shows the final time and then resets.
        vox.Speak("", SpeechVoiceSpeakFlags.SVSFPurgeBeforeSpeak)
        stopwatch1.Stop()
        kitchenTimer()
    End Sub

    Private Sub SpeakSelectedText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeakSelectedText.Click
        On Error GoTo SpeakError
        ChooseVoice()
        ' Speech is asynchronous, so the caret is moved while the selection is still being read.
        vox.Speak(ReadText.SelectedText, SpeechVoiceSpeakFlags.SVSFlagsAsync)
        ' This moves the caret back to the position that the last click in ReadText saved, if that
        ' position is above 0.
        returnfromReadingSelectedText()
        Exit Sub
SpeakError:
        ErrorHandling("SpeakSelectedText_Click")
    End Sub

    Private Sub ReadText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadText.Click
        ' The position is only set in memory here. returnfromReadingSelectedText saves the
        ' settings after it uses and clears the value.
        My.Settings.strPosition = ReadText.SelectionStart
    End Sub

    Private Sub StartFromCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartFromCursor.Click
        On Error GoTo SpeakError
        ChooseVoice()
        ' Reading runs from the caret to the end. With the caret at the end, Substring gives an
        ' empty string and nothing is spoken.
        vox.Speak(ReadText.Text.Substring(ReadText.SelectionStart), SpeechVoiceSpeakFlags.SVSFlagsAsync)
        Exit Sub
SpeakError:
        ErrorHandling("StartFromCursor_Click")
    End Sub

    Private Sub SpeakToFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeakToFile.Click
        On Error GoTo SpeakError
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The voice is rebuilt before the stream is attached. ChooseVoice replaces vox, so a
        ' stream attached first would be lost with the old object.
        ChooseVoice()
        Dim wave As New SpFileStream
        wave.Open(SaveFileDialog1.FileName, SpeechStreamFileMode.SSFMCreateForWrite)
        vox.AudioOutputStream = wave
        ' SVSFDefault is synchronous, so Speak returns only after all the audio is written. Only
        ' then is it safe to close the file.
        vox.Speak(ReadText.Text, SpeechVoiceSpeakFlags.SVSFDefault)
        wave.Close()
        ' Clearing the output stream sends later speech back to the default audio output instead
        ' of the closed file.
        vox.AudioOutputStream = Nothing
        Exit Sub
SpeakError:
        ErrorHandling("SpeakToFile_Click")
    End Sub

    Function DocumentType(ByVal path As String) As RichTextBoxStreamType
        ' LCase makes ".RTF" match as well. "a.rtf" loads and saves as rich text, while "a.txt" or
        ' a name without an extension uses plain text.
        If LCase(IO.Path.GetExtension(path)) = ".rtf" Then Return RichTextBoxStreamType.RichText
        Return RichTextBoxStreamType.PlainText
    End Function

    Private Sub LoadFromTextFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadFromTextFileToolStripMenuItem.Click
        If flTxtFile.ShowDialog() <> DialogResult.OK Then Exit Sub
        OpenDocument(flTxtFile.FileName)
        ' The comparison is by exact string, so the same file under a different spelling of its
        ' path is added again. The check also meets add_recent_document's no-duplicate rule.
        If Not My.Settings.history.Contains(flTxtFile.FileName) Then
            My.Settings.history.Add(flTxtFile.FileName)
            SaveHistory()
            ' ListBox1 is not updated here. It is filled only by OpenHistory when the form loads.
            add_recent_document(flTxtFile.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Saves My.Settings.history; assigning it back lets the settings know that the list has changed.
    ''' </summary>
    Sub SaveHistory()
        My.Settings.history = My.Settings.history
        My.Settings.Save()
    End Sub

    Private Sub ListBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.Click
        If ListBox1.SelectedItem Is Nothing Then Exit Sub
        ' An entry such as "2;b.txt" splits to "2" and opens history(2). This holds only while the
        ' list box order matches the history.
        OpenDocument(My.Settings.history(CInt(Split(CStr(ListBox1.SelectedItem), ";")(0))))
    End Sub

    Private Sub ClearHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearHistory.Click
        My.Settings.history.Clear()
        SaveHistory()
        ' The menu and the list box are cleared with the stored history, so their entries keep
        ' matching history indexes.
        HistoryRecentDocuments.DropDownItems.Clear()
        ListBox1.Items.Clear()
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ReadText.Clear()
    End Sub

    Private Sub SaveTextFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveTextFileToolStripMenuItem.Click
        On Error GoTo SaveError
        Dim saveDocument As New SaveFileDialog
        saveDocument.Filter = "Text documents (*.txt)|*.txt|Rich text documents (*.rtf)|*.rtf|All files (*.*)|*.*"
        If saveDocument.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The file type comes from the chosen name's extension, not from the selected filter.
        ReadText.SaveFile(saveDocument.FileName, DocumentType(saveDocument.FileName))
        Exit Sub
SaveError:
        ErrorHandling("SaveTextFileToolStripMenuItem_Click")
    End Sub

    ''' <summary>
    ''' Bookmarks read "position;line", the caret position and the line it stands in.
    ''' </summary>
    Private Sub InsertBookmarkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertBookmarkToolStripMenuItem.Click, BookmarkToolStripMenuItem.Click
        Dim position As Integer = ReadText.SelectionStart
        Dim line As Integer = ReadText.GetLineFromCharIndex(position)
        ' In an empty editor, Lines has no entries while the line index is 0, so the guard stores
        ' an empty line text.
        BookMarks.Items.Add(CStr(position) & ";" & If(line < ReadText.Lines.Length, ReadText.Lines(line), ""))
    End Sub

    Private Sub BookMarks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BookMarks.Click
        If BookMarks.SelectedItem Is Nothing Then Exit Sub
        ' Only the part before the first ";" is parsed, so a semicolon in the line text is
        ' harmless. Stored positions do not follow later edits to the text.
        ReadText.Select(CInt(Split(CStr(BookMarks.SelectedItem), ";")(0)), 0)
        ReadText.ScrollToCaret()
    End Sub

    Private Sub ClearAllBookmarksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAllBookmarksToolStripMenuItem.Click
        BookMarks.Items.Clear()
    End Sub

    Private Sub HideShowBookmarksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideShowBookmarksToolStripMenuItem.Click
        BookMarks.Visible = Not BookMarks.Visible
    End Sub

    Private Sub CenterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CenterToolStripMenuItem.Click
        ReadText.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    Private Sub TextAlignLeftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextAlignLeftToolStripMenuItem.Click
        ReadText.SelectionAlignment = HorizontalAlignment.Left
    End Sub

    Private Sub TextAlignRightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextAlignRightToolStripMenuItem.Click
        ReadText.SelectionAlignment = HorizontalAlignment.Right
    End Sub

    Private Sub ChangeFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeFont.Click, ChangeFontToolStripMenuItem.Click
        ' With no selection, the font applies to text typed next at the caret.
        If FontDialog1.ShowDialog() = DialogResult.OK Then ReadText.SelectionFont = FontDialog1.Font
    End Sub

    ''' <summary>
    ''' The character that the next printed page starts at.
    ''' </summary>
    Public checkPrint As Integer

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        On Error GoTo PrintError
        ' This item only shows the page setup dialog. Printing itself goes through
        ' PrintDocumentToolStripMenuItem_Click.
        PageSetupDialog1.ShowDialog()
        Exit Sub
PrintError:
        ErrorHandling("PrintToolStripMenuItem_Click")
    End Sub

    Private Sub PreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviewToolStripMenuItem.Click, btnPrintPreview.Click
        On Error GoTo PrintError
        ' The controller is saved before the dialog opens so that a later PrintDocument1.Print
        ' still reaches the printer.
        Dim printer = PrintDocument1.PrintController
        PrintPreviewDialog.ShowDialog()
        PrintDocument1.PrintController = printer ' Mono's preview leaves its own controller in place
        Exit Sub
PrintError:
        ErrorHandling("PreviewToolStripMenuItem_Click")
    End Sub

    Private Sub PrintDocumentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDocumentToolStripMenuItem.Click, btnPrint.Click
        On Error GoTo PrintError
        ' Print raises BeginPrint once and then PrintPage until HasMorePages is False.
        If PrintDialog1.ShowDialog() = DialogResult.OK Then PrintDocument1.Print()
        Exit Sub
PrintError:
        ErrorHandling("PrintDocumentToolStripMenuItem_Click")
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Each print job of PrintDocument1 starts again at character 0, so a preview followed by
        ' printing does not begin mid-text.
        checkPrint = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Example: with 5000 characters and 1800 fitting on the first page, checkPrint becomes
        ' 1800 and another page follows. The last page reaches 5000 and ends the job.
        checkPrint = ReadText.Print(checkPrint, ReadText.TextLength, e)
        e.HasMorePages = checkPrint < ReadText.TextLength
    End Sub

    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About.Click
        MsgBox("TTS, a text-to-speech editor" & vbCr & vbCr & "Version " & softwareVersion, MsgBoxStyle.Information, "About")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        MsgBox("Open a document or type your text in the editor, choose a voice and click Speak." & vbCr & vbCr &
               "Pause, Resume and Stop control the reading; Speak selected text, Speak from Cursor and Speak to File read part of the text or write it to a WAV file." & vbCr & vbCr &
               "The SSML buttons and the SSML options menu put speech tags around the selected text." & vbCr & vbCr &
               "The File menu opens, saves and prints documents and keeps the recent ones.", MsgBoxStyle.Information, "Help")
    End Sub

    ''' <summary>
    ''' Compares the version that the update address gives with softwareVersion.
    ''' </summary>
    Private Sub CheckForSoftwareUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForSoftwareUpdatesToolStripMenuItem.Click
        Dim newest As String
        Try
            ' Trim drops surrounding whitespace and line breaks from the downloaded text. Any
            ' download failure is reported and ends the check.
            newest = New Net.WebClient().DownloadString(My.Settings.updateAddress).Trim()
        Catch ex As Exception
            MsgBox("The update address cannot be read: " & ex.Message, MsgBoxStyle.Exclamation, "Software updates")
            Exit Sub
        End Try
        ' Val reads only the leading number. "1.5" gives 1.5, which is newer than 1.4, but "1.10"
        ' gives 1.1, and text such as "v2" gives 0, so both of those report this version as up to
        ' date.
        If Val(newest) > Val(softwareVersion) Then
            MsgBox("A newer version, " & newest & ", is out.", MsgBoxStyle.Information, "Software updates")
        Else
            MsgBox("This version, " & softwareVersion & ", is up to date.", MsgBoxStyle.Information, "Software updates")
        End If
    End Sub

    Private Sub CheckForTTSBooksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForTTSBooksToolStripMenuItem.Click
        On Error GoTo BrowserError
        ' The address is opened by the system's default handler. A failure to start it goes to
        ' ErrorHandling.
        Process.Start(My.Settings.booksAddress)
        Exit Sub
BrowserError:
        ErrorHandling("CheckForTTSBooksToolStripMenuItem_Click")
    End Sub

    Private Sub TTSBooksAndMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TTSBooksAndMore.Click
        On Error GoTo BrowserError
        Process.Start(My.Settings.booksAndMoreAddress)
        Exit Sub
BrowserError:
        ErrorHandling("TTSBooksAndMore_Click")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Close runs the form's normal closing sequence, including Dispose.
        Me.Close()
    End Sub
End Class
