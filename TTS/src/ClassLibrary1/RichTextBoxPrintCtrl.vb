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
            ' Measured and drawn in points from the margins' corner, which Mono's printer and its preview
            ' both place where they measure them; the margin bounds are in hundredths of an inch.
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.Graphics.TranslateTransform(e.MarginBounds.X * 0.72F, e.MarginBounds.Y * 0.72F)
            Dim bounds As New RectangleF(0, 0, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
            Using format As New StringFormat(StringFormatFlags.LineLimit)
                e.Graphics.MeasureString(text, Font, bounds.Size, format, fitted, lines)
                e.Graphics.DrawString(text.Substring(0, fitted), Font, Brushes.Black, bounds, format)
            End Using
            e.Graphics.ResetTransform() ' Mono's printer keeps it for the next page
            Return charFrom + fitted
        End Function
    End Class
End Namespace
