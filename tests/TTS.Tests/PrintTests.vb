Imports System.Drawing.Printing

''' <summary>
''' Drives the main form's PrintDocument1 without a printer to check where its pages break.
''' </summary>
Public Class PrintTests

    ''' <summary>
    ''' Prints the editor's text as the print document would, on bitmap pages, and gives back where
    ''' each page ended.
    ''' </summary>
    Private Shared Function PageEnds(ByVal text As String) As List(Of Integer)
        Dim ends As New List(Of Integer)
        Dim form = Ui.MainForm()
        form.ReadText.Text = text
        Dim document = form.PrintDocument1
        ' OnBeginPrint and OnPrintPage are protected, so they are called through reflection. These
        ' calls raise the document's events as a real print job would.
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        GetType(PrintDocument).GetMethod("OnBeginPrint", flags).Invoke(document, {New PrintEventArgs()})
        ' An 850 by 1100 bitmap with 100-pixel margins leaves the same 650 by 900 area to print
        ' into on every page.
        Using page As New Bitmap(850, 1100), graphics As Graphics = Graphics.FromImage(page)
            Dim more = True
            ' The cap of 100 pages ends the loop even if HasMorePages never turns false.
            While more AndAlso ends.Count < 100
                Dim e As New PrintPageEventArgs(graphics, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), Nothing)
                GetType(PrintDocument).GetMethod("OnPrintPage", flags).Invoke(document, {e})
                ' checkPrint is read after each page as the text position where that page stopped.
                ends.Add(form.checkPrint)
                more = e.HasMorePages
            End While
        End Using
        Return ends
    End Function

    <Fact>
    Public Sub ALongTextPrintsOnSeveralPagesEachCharacterOnce()
        Ui.Run(Sub()
                   Dim text = String.Join(vbLf, Enumerable.Range(1, 300).Select(Function(line) "Line number " & line))
                   Dim ends = PageEnds(text)
                   Assert.True(ends.Count > 1)
                   ' The list equals its sorted, distinct copy only if the ends strictly increase,
                   ' so no page goes back or repeats.
                   Assert.Equal(ends.OrderBy(Function(position) position).Distinct(), ends)
                   ' The last end must equal the text's length, so the whole text is printed.
                   Assert.Equal(text.Length, ends.Last())
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintingAfterThePreviewGoesToThePrinter()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   form.ReadText.Text = "hello world"
                   Ui.Answer(AddressOf form.PreviewToolStripMenuItem.PerformClick)
                   ' After the preview, the controller must no longer be a preview controller, or
                   ' a later print would only draw on screen.
                   Assert.False(form.PrintDocument1.PrintController.IsPreview)
               End Sub)
    End Sub

    <Fact>
    Public Sub AShortTextPrintsOnOnePage()
        ' "hello world" has 11 characters, so it fits on one page that ends at 11.
        Ui.Run(Sub() Assert.Equal({11}, PageEnds("hello world")))
    End Sub
End Class
