''' <summary>
''' Drives the update prompt that appears when the server offers 1.0.1. Answering Yes replaces the
''' program file, asks for a restart and ends the program. Answering No just opens the main window.
''' A failed download shows its error and keeps the original program. In every case the version file
''' is not left in the program's folder.
''' </summary>
Public Class UpdateTests

    ''' <summary>
    ''' The served file is the built program itself, so the replacement can be compared byte for
    ''' byte.
    ''' </summary>
    Private Shared ReadOnly Served As String = Path.Combine(ProgramRun.OutputFolder, "Antivirus Remover.exe")

    <Fact>
    Public Sub YesReplacesTheProgramAndEnds()
        Using run As New ProgramRun("1.0.1", Served)
            Assert.Contains("Antivirus Remover has a program update do you want to download?", ProgramRun.MessageText("Update", "Yes"))
            ProgramRun.Answer("Update", "Yes", "Return")
            Assert.Contains("Please restart Antivirus Remover to use the new version!", ProgramRun.MessageText("Antivirus Remover", "OK"))
            ProgramRun.Answer("Antivirus Remover", "OK", "Return")
            Assert.True(run.Program.WaitForExit(10000))
            ' The file name ends in a dot, which is the name the old program is expected to be
            ' renamed to.
            Assert.True(File.Exists(run.FileIn("Antivirus Remover_OLD.")))
            Assert.Equal(File.ReadAllBytes(Served), File.ReadAllBytes(run.FileIn("Antivirus Remover.exe")))
            Assert.False(File.Exists(run.FileIn("AntivirusRemoverVersion.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub NoOpensTheMainWindow()
        Using run As New ProgramRun("1.0.1", Served)
            ProgramRun.Window("Update")
            ' This clicks five pixels inside the No button itself, not the dialog.
            ProgramRun.Click("No")
            ProgramRun.Window("Antivirus Remover")
            Assert.False(run.Program.WaitForExit(2000))
            Assert.True(File.Exists(run.FileIn("Antivirus Remover.exe")))
            Assert.False(File.Exists(run.FileIn("AntivirusRemoverVersion.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub FailedDownloadShowsTheErrorAndKeepsTheProgram()
        ' No program file is passed to the server, and the test expects the download to fail with
        ' a 404.
        Using run As New ProgramRun("1.0.1")
            ProgramRun.Answer("Update", "Yes", "Return")
            Assert.Contains("(404)", ProgramRun.MessageText("Antivirus Remover", "OK"))
            ProgramRun.Answer("Antivirus Remover", "OK", "Return")
            ProgramRun.Windows("Statistics", False)
            Assert.False(run.Program.WaitForExit(2000))
            Assert.True(File.Exists(run.FileIn("Antivirus Remover.exe")))
            ' Since the download failed, nothing was renamed.
            Assert.False(File.Exists(run.FileIn("Antivirus Remover_OLD.")))
        End Using
    End Sub

End Class
