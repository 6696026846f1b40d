Imports System.IO

Public Class UpdateCheckTests

    ''' <summary>
    ''' Points the update setting at the given address before the menu click, so the check reads
    ''' that address rather than any earlier one.
    ''' </summary>
    Private Shared Function Check(ByVal address As String) As List(Of String)
        Dim form = Ui.MainForm()
        Global.TTS.My.MySettings.Default("updateAddress") = address
        Return Ui.Answer(AddressOf form.CheckForSoftwareUpdatesToolStripMenuItem.PerformClick)
    End Function

    ''' <summary>
    ''' The file: address of a version file that says version.
    ''' </summary>
    Private Shared Function Served(ByVal version As String) As String
        ' Writes the version followed by a line feed, so serving "1.41" gives a file holding
        ' "1.41" and one vbLf; AbsoluteUri turns the path into a file: address.
        Dim versionFile = Path.Combine(Ui.Folder, "version.txt")
        File.WriteAllText(versionFile, version & vbLf)
        Return New Uri(versionFile).AbsoluteUri
    End Function

    <Fact>
    Public Sub TheAddressOutlastsSavedSettings()
        Ui.Run(Sub()
                   Dim settings = Global.TTS.My.MySettings.Default
                   settings("updateAddress") = Served("1.41")
                   settings.Save()
                   settings.Reload()
                   ' Though a file: address was assigned and saved, the test expects Reload to
                   ' give back the localhost address.
                   Assert.Equal("http://localhost:8765/version.txt", settings.updateAddress)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Ui.Run(Sub()
                   Dim form = Ui.MainForm()
                   Dim seen = Ui.Answer(AddressOf form.About.PerformClick)
                   Assert.Single(seen)
                   ' The expected 1.40 is the same version the up-to-date test serves as current.
                   Assert.EndsWith("Version 1.40", seen(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub ANewerVersionIsReported()
        ' Serving 1.41, one step above 1.40, must yield exactly one newer-version line.
        Ui.Run(Sub() Assert.Equal({"Software updates: A newer version, 1.41, is out."}, Check(Served("1.41"))))
    End Sub

    <Fact>
    Public Sub TheSameVersionIsUpToDate()
        Ui.Run(Sub() Assert.Equal({"Software updates: This version, 1.40, is up to date."}, Check(Served("1.40"))))
    End Sub

    <Fact>
    Public Sub AnUnreadableAddressIsReported()
        Ui.Run(Sub()
                   ' This file is never written, so reading it fails; only the message prefix is
                   ' fixed, since the error text follows it.
                   Dim seen = Check(New Uri(Path.Combine(Ui.Folder, "no-such-version.txt")).AbsoluteUri)
                   Assert.Single(seen)
                   Assert.StartsWith("Software updates: The update address cannot be read: ", seen(0))
               End Sub)
    End Sub
End Class
