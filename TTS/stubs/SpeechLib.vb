' Stand-in for SpeechLib, the COM library of SAPI 5 (Windows speech), which this machine lacks: the
' members the program calls, handing the speech to espeak-ng (Debian package espeak-ng).
Namespace Global.SpeechLib

    Public Enum SpeechVoiceSpeakFlags
        SVSFDefault = 0
        SVSFlagsAsync = 1
        SVSFPurgeBeforeSpeak = 2
    End Enum

    Public Enum SpeechStreamFileMode
        SSFMCreateForWrite = 3
    End Enum

    ''' <summary>
    ''' One voice of espeak-ng: Id is the language that its -v option takes.
    ''' </summary>
    Public Class SpObjectToken
        Public ReadOnly Id As String
        Private ReadOnly description As String

        Public Sub New(ByVal id As String, ByVal description As String)
            Me.Id = id
            Me.description = description
        End Sub

        Public Function GetDescription() As String
            Return description
        End Function
    End Class

    Public Class SpObjectTokens
        Friend ReadOnly Tokens As New List(Of SpObjectToken)

        Public ReadOnly Property Count() As Integer
            Get
                Return Tokens.Count
            End Get
        End Property

        ''' <summary>
        ''' Throws for an index out of range, -1 among them.
        ''' </summary>
        Public Function Item(ByVal index As Integer) As SpObjectToken
            Return Tokens(index)
        End Function
    End Class

    ''' <summary>
    ''' A WAV file that the voice speaks into while it is the voice's AudioOutputStream.
    ''' </summary>
    Public Class SpFileStream
        Public FileName As String

        Public Sub Open(ByVal fileName As String, ByVal mode As SpeechStreamFileMode)
            Me.FileName = fileName
        End Sub

        ''' <summary>
        ''' espeak-ng has written and closed the file by the time Speak returns.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

    Public Class SpVoice
        Public Voice As SpObjectToken
        Public AudioOutputStream As SpFileStream
        Private speaking As Process

        ''' <summary>
        ''' The voices that espeak-ng --voices reports, in its order.
        ''' </summary>
        Public Function GetVoices(ByVal requiredAttributes As String, ByVal optionalAttributes As String) As SpObjectTokens
            Dim voices As New SpObjectTokens
            Dim start As New ProcessStartInfo("espeak-ng", "--voices")
            start.UseShellExecute = False
            start.RedirectStandardOutput = True
            Using espeak As Process = Process.Start(start)
                ' The first line names the columns: Pty, Language, Age/Gender, VoiceName, File.
                espeak.StandardOutput.ReadLine()
                Dim line As String = espeak.StandardOutput.ReadLine()
                While line IsNot Nothing
                    Dim columns As String() = line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                    If columns.Length >= 4 Then voices.Tokens.Add(New SpObjectToken(columns(1), columns(3)))
                    line = espeak.StandardOutput.ReadLine()
                End While
                espeak.WaitForExit()
            End Using
            Return voices
        End Function

        ''' <summary>
        ''' Speaks text with its markup; returns at once with SVSFlagsAsync and at the end of the
        ''' speech otherwise. With an SpFileStream as AudioOutputStream, the speech goes to its file.
        ''' </summary>
        Public Sub Speak(ByVal text As String, ByVal flags As SpeechVoiceSpeakFlags)
            If (flags And SpeechVoiceSpeakFlags.SVSFPurgeBeforeSpeak) <> 0 AndAlso speaking IsNot Nothing AndAlso Not speaking.HasExited Then
                speaking.Kill()
            End If
            If String.IsNullOrEmpty(text) Then Exit Sub

            Dim arguments As String = "-m --stdin"
            If Voice IsNot Nothing Then arguments &= " -v " & Voice.Id
            If AudioOutputStream IsNot Nothing Then arguments &= " -w """ & AudioOutputStream.FileName & """"
            Dim start As New ProcessStartInfo("espeak-ng", arguments)
            start.UseShellExecute = False
            start.RedirectStandardInput = True
            speaking = Process.Start(start)
            speaking.StandardInput.Write(text)
            speaking.StandardInput.Close()
            If (flags And SpeechVoiceSpeakFlags.SVSFlagsAsync) = 0 Then speaking.WaitForExit()
        End Sub

        Public Sub Pause()
            Signal("STOP")
        End Sub

        Public Sub [Resume]()
            Signal("CONT")
        End Sub

        Private Sub Signal(ByVal name As String)
            If speaking IsNot Nothing AndAlso Not speaking.HasExited Then
                Process.Start("kill", "-" & name & " " & speaking.Id).WaitForExit()
            End If
        End Sub
    End Class

    Public Class SpVoiceClass
        Inherits SpVoice
    End Class
End Namespace
