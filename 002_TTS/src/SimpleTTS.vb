Imports SpeechLib


Partial Public Class SimpleTTS
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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

    Public stopwatch1 As New Stopwatch
    Public WithEvents vox As SpVoice = New SpVoiceClass   '  Text2Speech

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
