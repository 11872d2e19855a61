''' <summary>
''' Entry point that checks the update server for a newer version before starting the main form.
''' Main builds both URIs and reads the downloaded version file, then compares it with the running
''' version. A newer version prompts for the download, and the progress dialog reads the shared
''' Downuri.
''' </summary>
Class UpdateProgram
    Public Client As New System.Net.WebClient
    Dim version As String
    Public Shared URI, Downuri As String
    Public Shared Sub Main()
        Dim Path As String = My.Application.Info.DirectoryPath
        ' When UPDATE_SERVER is set it replaces the default server, and it needs a trailing slash
        ' because file names are appended directly.
        Dim Server As String = If(Environment.GetEnvironmentVariable("UPDATE_SERVER"), "https://updates.example/")
        URI = Server & "AntivirusRemoverVersion.txt"
        Downuri = Server & "Antivirus%20Remover.exe"
        Try
            Dim Client As New System.Net.WebClient
            Client.DownloadFile(URI, Path & "\AntivirusRemoverVersion.txt")

            Dim reader As New IO.StreamReader(Path & "\AntivirusRemoverVersion.txt")
            Dim newtext As String = reader.ReadToEnd()
            reader.Close()
            ' Versions are compared by their first three digits with the dots removed, so 1.2.3
            ' gives 123; a shorter or non-numeric text throws and falls to the Catch.
            Dim newnumber As Integer = CInt(newtext.Replace(".", "").Substring(0, 3))
            If newnumber > CInt(Application.ProductVersion.Replace(".", "").Substring(0, 3)) Then
                My.Computer.FileSystem.DeleteFile(Path & "\AntivirusRemoverVersion.txt")

                If MsgBox("Antivirus Remover has a program update do you want to download?", MsgBoxStyle.YesNo, "Update") = MsgBoxResult.Yes Then

                    ProgramUpdateProgress.ShowDialog()
                    ' Form1 is run only if the progress form made it visible, which its error path
                    ' does.
                    If Form1.Visible Then Application.Run(Form1)

                Else
                    Application.Run(Form1)

                End If
            Else
                My.Computer.FileSystem.DeleteFile(Path & "\AntivirusRemoverVersion.txt")
                Application.Run(Form1)

            End If
        Catch ex As Exception
            ' Any download, read or parse failure is reported and the program still starts
            ' normally.
            MsgBox(ex.Message)
            Application.Run(Form1)
        End Try
    End Sub


End Class
