' Stand-in for Scripting.FileSystemObject of the Windows Script Runtime (COM), which this machine
' lacks: only the member the program calls.
Namespace Global.Scripting
    Public Class FileSystemObject
        ''' <summary>
        ''' The last part of path, after its last \ or /.
        ''' </summary>
        Public Function GetFileName(ByVal path As String) As String
            Return path.Substring(path.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
        End Function
    End Class
End Namespace
