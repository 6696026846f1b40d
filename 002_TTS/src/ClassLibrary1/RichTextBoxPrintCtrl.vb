Imports System.Drawing.Printing

Namespace ClassLibrary1.RichTextBoxPrintCtrl
    ''' <summary>
    ''' The editor: a RichTextBox made for printing.
    ''' </summary>
    Public Class RichTextBoxPrintCtrl
        Inherits System.Windows.Forms.RichTextBox

        ''' <summary>
        ''' Draws the text from charFrom up to charTo that fits the page's margin bounds, and gives
        ''' back the character that the next page starts at.
        ''' </summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            Dim text As String = Me.Text.Substring(charFrom, charTo - charFrom)
            Dim fitted, lines As Integer
            Using format As New StringFormat(StringFormatFlags.LineLimit)
                e.Graphics.MeasureString(text, Font, e.MarginBounds.Size, format, fitted, lines)
                e.Graphics.DrawString(text.Substring(0, fitted), Font, Brushes.Black, e.MarginBounds, format)
            End Using
            Return charFrom + fitted
        End Function
    End Class
End Namespace
