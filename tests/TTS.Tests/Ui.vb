Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs the tests' code on one thread, as the program runs its window, and answers the modal
''' dialogs that the code opens.
''' </summary>
Module Ui
    ''' <summary>
    ''' The tests' files, in a folder of their own: Mono's file dialog can hang when its button is
    ''' clicked while it still makes thumbnails of the images in the folder that it shows.
    ''' </summary>
    Public ReadOnly Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "TTS.Tests")).FullName

    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly uiThread As Thread = StartThread()

    Private Function StartThread() As Thread
        Dim runner As New Thread(Sub()
                                     For Each item As Action In work.GetConsumingEnumerable()
                                         item()
                                     Next
                                 End Sub)
        runner.IsBackground = True
        runner.SetApartmentState(ApartmentState.STA)
        runner.Start()
        Return runner
    End Function

    ''' <summary>
    ''' The program's main form, its default instance, shown.
    ''' </summary>
    Function MainForm() As TTS.SimpleTTS
        Dim form As TTS.SimpleTTS = Global.TTS.My.MyProject.Forms.SimpleTTS
        form.Show()
        Return form
    End Function

    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Runs action, answers each modal dialog that it opens with reply and gives back their texts,
    ''' each as "caption: message".
    ''' </summary>
    Function Answer(ByVal action As Action, Optional ByVal reply As DialogResult = DialogResult.Cancel, Optional ByVal fileName As String = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                       Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       seen.Add(dialog.Text & ": " & If(message Is Nothing, "", CStr(message.GetValue(dialog))))
                                       If fileName IsNot Nothing Then
                                           ' A file dialog's name box is its one editable combo box.
                                           AllControls(dialog).OfType(Of ComboBox).First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                                       End If
                                       If reply = DialogResult.OK AndAlso dialog.AcceptButton IsNot Nothing Then
                                           dialog.AcceptButton.PerformClick()
                                       Else
                                           dialog.DialogResult = reply
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>
    ''' Clicks a control that has no PerformClick, as the mouse would.
    ''' </summary>
    Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Private Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(child) {child}.Concat(AllControls(child)))
    End Function
End Module
