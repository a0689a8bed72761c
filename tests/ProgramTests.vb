''' <summary>
''' The built AKB48memory.exe, started with mono as a player starts it, on this test's display.
''' Its window is found and clicked with xdotool.
''' </summary>
Public Class ProgramTests
    ''' <summary>
    ''' CodeBase is a URI, and LocalPath turns it into a file path. The exe is the assembly that
    ''' holds the form type these tests build against.
    ''' </summary>
    Private Shared ReadOnly Exe As String = New Uri(GetType(Global.AKB48memory.AKB48memory).Assembly.CodeBase).LocalPath
    ''' <summary>
    ''' Filled from the asynchronous stderr reader thread, so every read and write locks it.
    ''' </summary>
    Private ReadOnly log As New List(Of String)

    Private Function Start() As Process
        ' The path is quoted in case it has spaces. MONO_IOMAP=all lets mono resolve paths written
        ' with backslashes, such as the one in the sound log. MONO_PATH points mono at assemblies
        ' beside the exe.
        Dim info As New ProcessStartInfo("mono", """" & Exe & """") With {.UseShellExecute = False, .RedirectStandardError = True}
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        info.EnvironmentVariables("MONO_PATH") = Path.GetDirectoryName(Exe)
        Dim program As Process = Process.Start(info)
        ' The handler is attached before BeginErrorReadLine so no early line is lost. A Nothing
        ' Data marks the end of the stream.
        AddHandler program.ErrorDataReceived, Sub(sender, e)
                                                  SyncLock log
                                                      If e.Data IsNot Nothing Then log.Add(e.Data)
                                                  End SyncLock
                                              End Sub
        program.BeginErrorReadLine()
        Return program
    End Function

    Private Shared Function Run(command As String, arguments As String) As String
        Using tool As Process = Process.Start(New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Output is read to the end before WaitForExit, so a full pipe cannot stall the tool.
            Dim output As String = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    ''' <summary>
    ''' Tries up to 100 times, 200 ms apart, which is about 20 seconds. It returns "" on timeout,
    ''' which callers assert against.
    ''' </summary>
    Private Shared Function WaitFor(find As Func(Of String)) As String
        Dim found As String = ""
        For tries As Integer = 1 To 100
            found = find()
            If found <> "" Then Exit For
            Thread.Sleep(200)
        Next
        Return found
    End Function

    Private Shared Function GameWindow() As String
        Return WaitFor(Function() Run("xdotool", "search --onlyvisible --name ^AKB48memory$"))
    End Function

    ''' <summary>Clicks the middle of a control, found where the same form lays it out here.</summary>
    Private Shared Sub ClickOn(window As String, name As String)
        ' A fresh instance is created and never shown, only to read the control's layout bounds.
        ' Integer division gives the centre; for example, X 10 and width 75 give 47.
        Dim bounds As System.Drawing.Rectangle
        Using layout As New Global.AKB48memory.AKB48memory()
            bounds = layout.Controls(name).Bounds
        End Using
        Run("xdotool", String.Format("mousemove --window {0} {1} {2} click 1", window, bounds.X + bounds.Width \ 2, bounds.Y + bounds.Height \ 2))
    End Sub

    <Fact>
    Public Sub TheProgramStartsWithItsWindow()
        Using program As Process = Start()
            Try
                Assert.NotEqual("", GameWindow())
                Assert.False(program.HasExited)
            Finally
                ' Kill sits in Finally so a failed assert still ends the program.
                program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ResetEndsTheProgramAndStartsAFreshCopy()
        Using program As Process = Start()
            ClickOn(GameWindow(), "Label3")
            Assert.True(program.WaitForExit(20000))
        End Using
        ' The first process must exit, and the copy is then found by its command line. The escaped
        ' dot matches a literal dot.
        Dim copy As String = WaitFor(Function() Run("pgrep", "-f AKB48memory\.exe"))
        Assert.NotEqual("", copy)
        Try
            Assert.NotEqual("", GameWindow())
        Finally
            ' pgrep prints one id per line, and every match is killed.
            For Each id As String In copy.Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
                Process.GetProcessById(CInt(id)).Kill()
            Next
        End Try
    End Sub

    <Fact>
    Public Sub TheReadmeLiesBesideTheProgram()
        Assert.True(File.Exists(Path.Combine(Path.GetDirectoryName(Exe), "読んでね.txt")))
    End Sub

    <Fact>
    Public Sub Level1PlaysTheOpeningSound()
        Using program As Process = Start()
            Try
                ClickOn(GameWindow(), "level1")
                ' Waits until the close line appears. Then all logged lines that mention MySound03
                ' must be exactly open, play, stop and close, in that order.
                WaitFor(Function()
                            SyncLock log
                                Return If(log.Contains("close MySound03"), "done", "")
                            End SyncLock
                        End Function)
                Dim opening As String = String.Format("open ""{0}\opens.mp3"" alias MySound03", Path.GetDirectoryName(Exe))
                SyncLock log
                    Assert.Equal({opening, "play MySound03", "stop MySound03", "close MySound03"}, log.Where(Function(line) line.Contains("MySound03")))
                End SyncLock
            Finally
                program.Kill()
            End Try
        End Using
    End Sub
End Class
