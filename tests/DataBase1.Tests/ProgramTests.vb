''' <summary>
''' Start and quit run the built DataBase1.exe under Mono, since End stops the process that runs it;
''' they need DISPLAY and xdotool.
''' </summary>
Public Class ProgramTests

    ''' <summary>
    ''' Standard output is read to the end before waiting, and the trimmed text is empty when a
    ''' search finds no window.
    ''' </summary>
    Private Shared Function Xdotool(arguments As String) As String
        Using tool = Process.Start(New ProcessStartInfo("xdotool", arguments) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            Dim output = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    ''' <summary>Starts the program and waits until its menu window is visible.</summary>
    Private Shared Function StartProgram() As Process
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DataBase1.exe")
        ' The path is quoted so a directory with spaces still works.
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
        Dim deadline = Date.Now.AddSeconds(30)
        ' Polls every 200 ms for a visible window whose title is exactly form1.
        Do Until Xdotool("search --onlyvisible --name ^form1$") <> ""
            ' Gives up after 30 seconds or once the program has died, killing it so it does not
            ' outlive the test.
            If program.HasExited OrElse Date.Now > deadline Then
                If Not program.HasExited Then program.Kill()
                Throw New Xunit.Sdk.XunitException("the menu window was not shown")
            End If
            Threading.Thread.Sleep(200)
        Loop
        Threading.Thread.Sleep(500)
        Return program
    End Function

    <Fact>
    Public Sub StartShowsTheMenuWindow()
        Using program = StartProgram()
            Assert.False(program.HasExited)
            program.Kill()
            program.WaitForExit()
        End Using
    End Sub

    <Fact>
    Public Sub CtrlQEndsTheProgramWithExitCodeZero()
        Using program = StartProgram()
            Xdotool("key ctrl+q")
            ' Waits up to 20 seconds; on timeout the program is killed, and the exit-code check
            ' then fails.
            If Not program.WaitForExit(20000) Then program.Kill()
            Assert.True(program.HasExited)
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub

End Class
