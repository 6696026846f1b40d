Namespace ClassLibrary1
    ''' <summary>
    ''' The print preview of the document.
    ''' </summary>
    Public Class PrintPreviewDialogSelectPrinter
        Inherits System.Windows.Forms.PrintPreviewDialog
    End Class
End Namespace
