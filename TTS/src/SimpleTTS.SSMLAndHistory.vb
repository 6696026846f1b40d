' Inserts speech markup into the ReadText rich text box and manages the recent-document history,
' the voice and the caret for a text-to-speech form. SSMLOptions maps a command string to a markup
' tag and inserts it by putting it on the clipboard and pasting at the caret. Selected text is
' wrapped between an opening and a closing tag; with no selection only the opening tag goes in,
' and a separate close command must be issued later. Recent documents come from the history
' collection in My.Settings and feed both ListBox1 and the HistoryRecentDocuments menu, whose
' items share one click handler. CreateVoice builds the voice once from the cmbVoices selection,
' and returnfromReadingSelectedText moves the caret back to a position saved in settings.
Imports SpeechLib

Partial Public Class SimpleTTS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Caret offset last read from My.Settings.strPosition by returnfromReadingSelectedText; zero
    ''' or less means there is nothing to restore.
    ''' </summary>
    Public Sposition As Integer

    ''' <summary>
    ''' Scratch box that holds a copy of the selected text while the markup around it is built.
    ''' </summary>
    Friend WithEvents TxtReplace As System.Windows.Forms.RichTextBox

    ''' <summary>
    ''' NeedFunction must match one of the Case labels exactly as written, for example "Pitch +2";
    ''' anything else shows a message box. Pasting replaces the current selection, so Volume80 on a
    ''' selected "hello" leaves &lt;volume level="80"&gt;hello&lt;/volume&gt; in its place.
    ''' SelectionColor is set to blue before each paste and back to black afterwards, so the
    ''' inserted markup shows in blue and text typed next continues in black.
    ''' </summary>
    Sub SSMLOptions(ByVal NeedFunction As String)
        Dim toInsert As String
        ' Every markup insertion goes through the clipboard, so whatever the user had copied is
        ' discarded here and replaced by the markup text; CopyTextFromClipboard pastes it instead.
        If NeedFunction <> "CopyTextFromClipboard" Then Clipboard.Clear()

        Select Case NeedFunction

            Case "Emph"

                ' Non-empty selection: the selection is replaced by the fully wrapped text. Empty
                ' selection: only the opening tags are inserted at the caret, and the CloseEmph
                ' command closes them.
                If ReadText.SelectedText <> "" Then
                    TxtReplace.Text = ReadText.SelectedText
                    ReadText.SelectionColor = Drawing.Color.Blue
                    ' Emphasis also lowers pitch by 2 through a nested pitch tag, so the closing
                    ' sequence must end the pitch before the emph.
                    toInsert = "<emph level=""moderate""><pitch absmiddle=""-2"">" & TxtReplace.Text & "</pitch></emph>"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                Else
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<emph level=""moderate""><pitch absmiddle=""-2"">"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                End If
            Case "CloseEmph"
                ' Closes pitch first and emph second, matching the nesting that Emph opens when
                ' nothing is selected.
                ReadText.SelectionColor = Drawing.Color.Blue
                toInsert = "</pitch></emph>"
                Clipboard.SetText(toInsert)
                ReadText.Paste()
                ReadText.SelectionColor = Drawing.Color.Black

            ' Volume80 and Volume100 differ only in the level attribute; both are closed by the
            ' CloseVolume command.
            Case "Volume80"

                If ReadText.SelectedText <> "" Then
                    TxtReplace.Text = ReadText.SelectedText
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<volume level=""80"">" & TxtReplace.Text & "</volume>"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                Else
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<volume level=""80"">"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                End If

            Case "Volume100"

                If ReadText.SelectedText <> "" Then
                    TxtReplace.Text = ReadText.SelectedText
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<volume level=""100"">" & TxtReplace.Text & "</volume>"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                Else
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<volume level=""100"">"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                End If
            Case "CloseVolume"
                ReadText.SelectionColor = Drawing.Color.Blue
                toInsert = "</volume>"
                Clipboard.SetText(toInsert)
                ReadText.Paste()
                ReadText.SelectionColor = Drawing.Color.Black

            ' Pitch +2 and Pitch -2 raise or lower the pitch for the wrapped text by the absmiddle
            ' value; an open tag is ended with "Close pitch".
            Case "Pitch +2"

                If ReadText.SelectedText <> "" Then
                    TxtReplace.Text = ReadText.SelectedText
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<pitch absmiddle=""2"">" & TxtReplace.Text & "</pitch>"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                Else
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<pitch absmiddle=""2"">"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                End If

            Case "Pitch -2"

                If ReadText.SelectedText <> "" Then
                    TxtReplace.Text = ReadText.SelectedText
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<pitch absmiddle=""-2"">" & TxtReplace.Text & "</pitch>"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                Else
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<pitch absmiddle=""-2"">"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                End If

            Case "Close pitch"
                ReadText.SelectionColor = Drawing.Color.Blue
                toInsert = "</pitch>"
                Clipboard.SetText(toInsert)
                ReadText.Paste()
                ReadText.SelectionColor = Drawing.Color.Black

            ' Makes the engine read the wrapped text digit by digit; "Close say-as" ends an open
            ' tag from this case or from "Say-as fraction".
            Case "Say-as number"

                If ReadText.SelectedText <> "" Then
                    TxtReplace.Text = ReadText.SelectedText
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<say-as interpret-as=""number_digit"">" & TxtReplace.Text & "</say-as>"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                Else
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<say-as interpret-as=""number_digit"">"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black

                End If

            Case "Close say-as"
                ReadText.SelectionColor = Drawing.Color.Blue
                toInsert = "</say-as>"
                Clipboard.SetText(toInsert)
                ReadText.Paste()
                ReadText.SelectionColor = Drawing.Color.Black

            ' Read faster and Read slower use absspeed 2 and -2; an unclosed rate tag is ended by
            ' the "Close rate" command.
            Case "Read faster"

                If ReadText.SelectedText <> "" Then
                    TxtReplace.Text = ReadText.SelectedText
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<rate absspeed=""2"">" & TxtReplace.Text & "</rate>"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                Else
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<rate absspeed=""2"">"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                End If
            Case "Close prosopdy"
                ' Writes </prosody>, which pairs with the tag opened by "Prosody contour" when
                ' nothing was selected.
                ReadText.SelectionColor = Drawing.Color.Blue
                toInsert = "</prosody>"
                Clipboard.SetText(toInsert)
                ReadText.Paste()
                ReadText.SelectionColor = Drawing.Color.Black

            Case "Say-as fraction"

                If ReadText.SelectedText <> "" Then
                    TxtReplace.Text = ReadText.SelectedText
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<say-as interpret-as=""fraction"">" & TxtReplace.Text & "</say-as>"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                Else
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<say-as interpret-as=""fraction"">"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                End If

            Case "Prosody contour"

                If ReadText.SelectedText <> "" Then
                    TxtReplace.Text = ReadText.SelectedText
                    ReadText.SelectionColor = Drawing.Color.Blue
                    ' Each pair in the contour gives a point in the text's duration as a
                    ' percentage and a pitch change at that point, in hertz or semitones.
                    toInsert = "<prosody contour=""(5%,+20Hz) (10%,-2st) (40%,+10Hz)"">" & TxtReplace.Text & "</prosody>"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                Else
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<prosody contour=""(5%,+20Hz) (10%,-2st) (40%,+10Hz)"">"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                End If

            Case "Silence"
                ' A self-closing pause of 500 milliseconds; because it is pasted, any selected
                ' text is replaced by the pause.
                ReadText.SelectionColor = Drawing.Color.Blue
                toInsert = "<silence msec=""500""/>"
                Clipboard.SetText(toInsert)
                ReadText.Paste()
                ReadText.SelectionColor = Drawing.Color.Black


            Case "Close rate"
                ReadText.SelectionColor = Drawing.Color.Blue
                toInsert = "</rate>"
                Clipboard.SetText(toInsert)
                ReadText.Paste()
                ReadText.SelectionColor = Drawing.Color.Black

            Case "Read slower"

                If ReadText.SelectedText <> "" Then
                    TxtReplace.Text = ReadText.SelectedText
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<rate absspeed=""-2"">" & TxtReplace.Text & "</rate>"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                Else
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<rate absspeed=""-2"">"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                End If
            Case "Spell"

                ' With a selection the text is wrapped in both spell and say-as characters;
                ' without one only the say-as opener is inserted, and CloseSpell writes the
                ' matching </say-as>.
                If ReadText.SelectedText <> "" Then
                    TxtReplace.Text = ReadText.SelectedText
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<spell><say-as interpret-as=""characters"">" & TxtReplace.Text & "</say-as></spell>"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                Else
                    ReadText.SelectionColor = Drawing.Color.Blue
                    toInsert = "<say-as interpret-as=""characters"">"

                    Clipboard.SetText(toInsert)

                    ReadText.Paste()
                    ReadText.SelectionColor = Drawing.Color.Black
                End If

            Case "CloseSpell"
                ReadText.SelectionColor = Drawing.Color.Blue
                toInsert = "</say-as>"
                Clipboard.SetText(toInsert)
                ReadText.Paste()
                ReadText.SelectionColor = Drawing.Color.Black

            ' The clipboard was not cleared for this command, so the paste inserts whatever the
            ' user last copied, and the text color is left as it is.
            Case "CopyTextFromClipboard"

                toInsert = Clipboard.GetText(TextDataFormat.UnicodeText)
                ReadText.Paste()

            Case Else
                MsgBox("Call to unknown function")
        End Select
    End Sub

    ''' <summary>
    ''' InStrRev gives the position of the last backslash, or 0 if there is none, and Mid starts one
    ''' character after it. For "C:\docs\a.txt" the last backslash is at 8, so Mid starts at 9 and
    ''' returns "a.txt". A path with no backslash comes back whole. Passing the full length as the
    ''' count is accepted because Mid returns only the remaining characters.
    ''' </summary>
    Function GetFilenameFromPath(ByVal FullPath As String) As String
        GetFilenameFromPath = Mid(FullPath, InStrRev(FullPath, "\") + 1, Len(FullPath))
    End Function

    ''' <summary>
    ''' Adds each history entry to ListBox1 as "index;filename", counting from 0, and builds a
    ''' matching recentDocuments record in documentList. If the history setting is Nothing or an
    ''' entry fails, the loop stops and the error is shown; entries already added to the list box
    ''' stay there.
    ''' </summary>
    Sub OpenHistory()

        Dim iPosition As Integer
        Dim documentFilename As String

        Dim fsObject As New Scripting.FileSystemObject
        Dim documentList As New ArrayList

        Try
            For Each item As String In My.Settings.history

                ' GetFileName returns only the last component of the stored full path.
                documentFilename = fsObject.GetFileName(item)

                ListBox1.Items.Add(CStr(iPosition) & ";" & documentFilename)

                Dim currentDoc As New recentDocuments
                currentDoc.documentFullpath = item
                currentDoc.documentFilename = documentFilename
                ' Stores the same position that prefixes the list box entry, as a one-element
                ' array.
                currentDoc.documentIndex = {iPosition}

                documentList.Add(currentDoc)
                iPosition = iPosition + 1

            Next item
        Catch ex As Exception
            MsgBox("Error : " & vbCr & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shows only the Minutes and Seconds parts of the elapsed time, so 1 h 2 min 3 s displays as
    ''' "2 minute(s) 3 second(s)". Once the stopwatch has stopped, the elapsed time is shown one
    ''' last time and then reset to zero, so the next call displays 0.
    ''' </summary>
    Sub kitchenTimer()
        Dim timespan As TimeSpan = stopwatch1.Elapsed
        stopwatchTimer.Text = String.Format("{0} minute(s) {1} second(s)", timespan.Minutes, timespan.Seconds)

        If stopwatch1.IsRunning Then
            Exit Sub
        Else
            stopwatch1.Reset()
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Restores the caret to the saved offset and selects one character so that ScrollToCaret
    ''' brings it into view. The setting is then cleared and saved, so each saved position is
    ''' restored only once. A saved position of 0 skips the restore.
    ''' </summary>
    Sub returnfromReadingSelectedText()

        Sposition = My.Settings.strPosition

        If Sposition > 0 Then

            ReadText.SelectionStart = Sposition

            ReadText.SelectionLength = 1

            ReadText.ScrollToCaret()
            ReadText.ScrollToCaret()

            My.Settings.strPosition = 0
            My.Settings.Save()

        End If
    End Sub

    ''' <summary>
    ''' The voice is created only while vox is Nothing, so later calls do nothing even if the combo
    ''' box selection changes. GetVoices with empty filters lists all installed voices, and the
    ''' combo index selects one of them. Speaking an empty string with the purge flag clears
    ''' anything already queued. If the index is -1 or out of range, the lookup throws and the error
    ''' is shown. Because vox was assigned first, later calls do not try again.
    ''' </summary>
    Sub CreateVoice()
        Try
            If vox Is Nothing Then
                vox = New SpVoiceClass()
                vox.Voice = vox.GetVoices("", "").Item(cmbVoices.SelectedIndex)
                vox.Speak("", SpeechVoiceSpeakFlags.SVSFPurgeBeforeSpeak)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & vbCrLf & "Suggestion: try selecting another TTS voice", vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one menu item per non-empty history entry. The item shows the full path, and Tag keeps
    ''' the path for HistoryRecentDocuments_Click. Items are appended without clearing the
    ''' drop-down, so each call adds another copy of every entry.
    ''' </summary>
    Sub display_recent_history()
        Dim documentFilename As String
        Dim menuItem As ToolStripMenuItem

        For Each item As String In My.Settings.history
            documentFilename = item

            If Len(documentFilename) > 0 Then

                menuItem = New ToolStripMenuItem(documentFilename)
                menuItem.Tag = documentFilename

                HistoryRecentDocuments.DropDownItems.Add(menuItem)
                AddHandler menuItem.Click, AddressOf HistoryRecentDocuments_Click
            End If

        Next item

    End Sub

    ''' <summary>
    ''' Appends a single menu item wired to the shared click handler. It does not check for an
    ''' existing item with the same path and does not change My.Settings.history.
    ''' </summary>
    Public Sub add_recent_document(ByVal doc As String)
        Dim menuItem As New ToolStripMenuItem(doc)
        menuItem.Tag = doc

        Me.HistoryRecentDocuments.DropDownItems.Add(menuItem)

        AddHandler menuItem.Click, AddressOf HistoryRecentDocuments_Click

    End Sub

End Class
