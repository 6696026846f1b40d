Namespace ClassLibrary1.RichTextBoxPrintCtrl
    ''' <summary>
    ''' The editor: a RichTextBox made for printing.
    ''' </summary>
    Public Class RichTextBoxPrintCtrl
        Inherits System.Windows.Forms.RichTextBox
    End Class
End Namespace
