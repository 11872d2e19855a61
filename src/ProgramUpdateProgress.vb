Public Class ProgramUpdateProgress

    Private Current As Integer = 1

    Private Sub ProgramUpdateProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PictureBox1.Image = My.Resources.UpdateProgress
        PictureBox1.BackColor = Color.Transparent

        'Start down file
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Try

            Dim Path As String = My.Application.Info.DirectoryPath

            My.Computer.FileSystem.RenameFile(Path & "\Antivirus Remover.exe", _
                                      "Antivirus Remover_OLD.")

            Dim Client11 As New System.Net.WebClient
            Client11.DownloadFile(UpdateProgram.Downuri, Path & "\Antivirus Remover.exe")

        Catch ex As Exception
            My.Forms.Form1.Show()
            Me.Close()
        End Try

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        Me.Close()
        MsgBox("Please restart Antivirus Remover to use the new version!" & vbNewLine & vbNewLine & "Thank you ", MsgBoxStyle.Exclamation)
        CloseForm.Show(Me)

    End Sub
End Class
