''' <summary>
''' Downloads the new executable in the background while showing an animated image. The load handler
''' starts the worker, and DoWork swaps in the downloaded file. The completion handler closes the
''' form, then either shows the error and Form1 or asks the user to restart.
''' </summary>
Public Class ProgramUpdateProgress

    Private Current As Integer = 1

    Private Sub ProgramUpdateProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PictureBox1.Image = My.Resources.UpdateProgress
        PictureBox1.BackColor = Color.Transparent

        'Start down file
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Dim Path As String = My.Application.Info.DirectoryPath
        Try

            ' The running file is renamed rather than overwritten so that the download can take
            ' the original name.
            My.Computer.FileSystem.RenameFile(Path & "\Antivirus Remover.exe", _
                                      "Antivirus Remover_OLD.")

            Dim Client As New System.Net.WebClient
            Client.DownloadFile(UpdateProgram.Downuri, Path & "\Antivirus Remover.exe")

        Catch ex As Exception
            ' The old name is restored only when no new file exists, so a failed download still
            ' leaves a runnable executable.
            If Not IO.File.Exists(Path & "\Antivirus Remover.exe") Then My.Computer.FileSystem.RenameFile(Path & "\Antivirus Remover_OLD.", "Antivirus Remover.exe")
            ' Rethrowing hands the exception to RunWorkerCompleted through e.Error.
            Throw
        End Try

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        Me.Close()
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            My.Forms.Form1.Show()
            Return
        End If
        MsgBox("Please restart Antivirus Remover to use the new version!" & vbNewLine & vbNewLine & "Thank you ", MsgBoxStyle.Exclamation)
        CloseForm.Show(Me)

    End Sub
End Class
