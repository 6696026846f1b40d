''' <summary>
''' Collects find and replace strings from two text boxes and hands them to SimpleTTS, which does
''' the actual searching and replacing. Empty input is rejected with a message box before any
''' SimpleTTS call.
''' </summary>
Public Class FindAndReplace
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim find As String = FindTXT.Text
        Dim replace As String = ReplaceTXT.Text
        ' Both fields must be non-empty, so an empty replacement cannot be used to delete matches.
        If FindTXT.Text = "" Or ReplaceTXT.Text = "" Then
            MsgBox("Find text and Replace text cannot be empty.")
            Exit Sub
        End If
        If ReplaceTXT.Text = "" Then
            MsgBox("Replace text cannot be empty")
            Exit Sub
        End If
        SimpleTTS.ReplaceAll(find, replace, "Replace All")
        ' The form disposes itself after Replace All, so another search needs a new instance.
        Me.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim find As String = FindTXT.Text
        If FindTXT.Text = "" Then
            MsgBox("Find text cannot be empty.")
            Exit Sub
        End If

        SimpleTTS.Findnext(find)
    End Sub

    Private Sub ReplaceNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplaceNext.Click
        Dim find As String = FindTXT.Text
        If FindTXT.Text = "" Then
            MsgBox("Find text cannot be empty.")
            Exit Sub
        End If

        ' Only the find text goes to Findnext; the replace text is not read here.
        SimpleTTS.Findnext(find)
    End Sub
End Class
