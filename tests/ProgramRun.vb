'Tests that drive X do so one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Runs the built program as its own process, in a copy of its output folder, against the stand-in
'update server (stubs/update-server), and works its windows as a user would (xdotool, xclip).
Public Class ProgramRun
    Implements IDisposable

    Private Shared ReadOnly TestFolder As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
    Private Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(TestFolder, "..", "..", "..", ".."))
    Public Shared ReadOnly OutputFolder As String = Path.Combine(Root, "src", "bin", Path.GetFileName(Path.GetDirectoryName(TestFolder)), "net48")

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public ReadOnly ServerAddress As String
    Public ReadOnly Program As Process
    Private ReadOnly Server As Process

    'The server serves version and, when given, exe as the new program; with no version, nothing listens.
    Public Sub New(ByVal version As String, Optional ByVal exe As String = "")
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        ServerAddress = "http://127.0.0.1:" & port & "/"
        If version IsNot Nothing Then
            Server = Process.Start("bash", String.Format("""{0}"" {1} {2} ""{3}""", Path.Combine(Root, "stubs", "update-server"), port, version, exe))
            For tries As Integer = 1 To 100
                Try
                    Call New Net.WebClient().DownloadString(ServerAddress & "AntivirusRemoverVersion.txt")
                    Exit For
                Catch ex As Net.WebException
                    Threading.Thread.Sleep(100)
                End Try
            Next
        End If
        Directory.CreateDirectory(Folder)
        For Each f As String In Directory.GetFiles(OutputFolder)
            File.Copy(f, Path.Combine(Folder, Path.GetFileName(f)))
        Next
        Dim info As New ProcessStartInfo("mono", """Antivirus Remover.exe""") With {.UseShellExecute = False, .WorkingDirectory = Folder}
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        info.EnvironmentVariables("UPDATE_SERVER") = ServerAddress
        Program = Process.Start(info)
    End Sub

    Public Function FileIn(ByVal name As String) As String
        Return Path.Combine(Folder, name)
    End Function

    'Runs a tool for at most 20 seconds and gives what it printed.
    Public Shared Function Tool(ByVal file As String, ByVal args As String) As String
        Dim p As Process = Process.Start(New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output = p.StandardOutput.ReadToEndAsync()
        If Not p.WaitForExit(20000) Then p.Kill()
        Return output.Result.Trim()
    End Function

    'The windows of that name, top-level ones or all, once one is shown; the newest last.
    Public Shared Function Windows(ByVal name As String, Optional ByVal topLevel As Boolean = True) As String()
        Dim found As String = Tool("xdotool", "search --sync --onlyvisible " & If(topLevel, "--maxdepth 1 ", "") & "--name ""^" & name & "$""")
        Assert.NotEqual("", found)
        Return found.Split(ControlChars.Lf)
    End Function

    Public Shared Function Window(ByVal name As String) As String
        Return Windows(name).Last()
    End Function

    Public Shared Sub Click(ByVal name As String)
        Tool("xdotool", "mousemove --window " & Windows(name, False)(0) & " 5 5 click 1")
    End Sub

    'Presses keys in the newest window titled title, once its button is shown.
    Public Shared Sub Answer(ByVal title As String, ByVal button As String, ByVal keys As String)
        Windows(button, False)
        Tool("xdotool", "windowfocus --sync " & Window(title) & " key " & keys)
    End Sub

    'The text of that message box, copied as a user copies it (Ctrl+C).
    Public Shared Function MessageText(ByVal title As String, ByVal button As String) As String
        Answer(title, button, "ctrl+c")
        Return Tool("xclip", "-o -selection clipboard")
    End Function

    Public Shared Function Bounds(ByVal window As String) As Rectangle
        'WINDOW=, X=, Y=, WIDTH=, HEIGHT=, SCREEN=
        Dim v As Integer() = Tool("xdotool", "getwindowgeometry --shell " & window).Split(ControlChars.Lf).Select(Function(line) CInt(line.Split("="c)(1))).ToArray()
        Return New Rectangle(v(1), v(2), v(3), v(4))
    End Function

    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
    Private Declare Function XInternAtom Lib "libX11.so.6" (ByVal display As IntPtr, ByVal name As String, ByVal onlyIfExists As Boolean) As IntPtr
    Private Declare Function XSendEvent Lib "libX11.so.6" (ByVal display As IntPtr, ByVal window As IntPtr, ByVal propagate As Boolean, ByVal mask As IntPtr, ByVal e As Long()) As Integer
    Private Declare Function XCloseDisplay Lib "libX11.so.6" (ByVal display As IntPtr) As Integer

    'Closes a window as a window manager does when the user clicks its close box: WM_DELETE_WINDOW.
    Public Shared Sub CloseWindow(ByVal window As String)
        Dim display As IntPtr = XOpenDisplay(IntPtr.Zero)
        Dim e(23) As Long 'XClientMessageEvent
        e(0) = 33 : e(2) = 1 : e(3) = display.ToInt64() : e(4) = CLng(window)
        e(5) = XInternAtom(display, "WM_PROTOCOLS", False).ToInt64() : e(6) = 32
        e(7) = XInternAtom(display, "WM_DELETE_WINDOW", False).ToInt64()
        XSendEvent(display, New IntPtr(CLng(window)), False, IntPtr.Zero, e)
        XCloseDisplay(display)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Program.HasExited Then Program.Kill()
        If Server IsNot Nothing Then Process.Start("kill", Server.Id.ToString()).WaitForExit()
        Directory.Delete(Folder, True)
    End Sub
End Class
