''' <summary>
''' Starts the built program against a local update server and checks what start-up leaves on
''' screen. When the server reports version 1.0.0, no update prompt appears, and the main window
''' stays open until it is sent WM_DELETE_WINDOW. When nothing listens, the download error is shown
''' first and then the main window.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowStaysOpenUntilClosed()
        Using run As New ProgramRun("1.0.0")
            Dim main As String = ProgramRun.Window("Antivirus Remover")
            Assert.False(run.Program.WaitForExit(2000))
            ' No version file is left behind in the program's folder.
            Assert.False(File.Exists(run.FileIn("AntivirusRemoverVersion.txt")))
            ProgramRun.CloseWindow(main)
            Assert.True(run.Program.WaitForExit(10000))
        End Using
    End Sub

    <Fact>
    Public Sub UnreachableServerShowsTheErrorThenTheMainWindow()
        Using run As New ProgramRun(Nothing)
            Dim expected As String = Nothing
            Try
                ' The same request made here gives the platform's own error text, so the test
                ' needs no fixed wording.
                Call New Net.WebClient().DownloadString(run.ServerAddress & "AntivirusRemoverVersion.txt")
            Catch ex As Net.WebException
                expected = ex.Message
            End Try
            Assert.Contains(expected, ProgramRun.MessageText("Antivirus Remover", "OK"))
            ProgramRun.Answer("Antivirus Remover", "OK", "Return")
            ' The main window's Statistics button appearing shows the main window opened after the
            ' error.
            ProgramRun.Windows("Statistics", False)
            Assert.False(run.Program.WaitForExit(2000))
        End Using
    End Sub

End Class
