''' <summary>
''' The program started as the README says, in a process of its own, driven with xdotool.
''' </summary>
Public Class ProgramTests

    Private Shared Function Start(home As String, arguments As String) As Process
        Dim exe As String = Path.Combine(Harness.Root, "src", "bin", "Debug", "net48", "TALLENIA.exe")
        Dim info As New ProcessStartInfo("mono", """" & exe & """ " & arguments) With {.UseShellExecute = False}
        info.EnvironmentVariables("HOME") = home
        info.EnvironmentVariables("XDG_CONFIG_HOME") = Path.Combine(home, ".config")
        info.EnvironmentVariables("XDG_DATA_HOME") = Path.Combine(home, ".local", "share")
        info.EnvironmentVariables("TALLENIA_HID_DIR") = home
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Process.Start(info)
    End Function

    Private Shared Function Xdotool(arguments As String) As String
        Using p As Process = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim output As String = p.StandardOutput.ReadToEnd
            p.WaitForExit()
            Return output.Trim
        End Using
    End Function

    ''' <summary>Waits for the main window and gives it the keyboard.</summary>
    Private Shared Sub FocusMainWindow(program As Process)
        Dim window As String = ""
        For i = 1 To 120
            window = Xdotool("search --name ""TALLENIA V2.0.4""").Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).LastOrDefault
            If window IsNot Nothing OrElse program.HasExited Then Exit For
            Threading.Thread.Sleep(250)
        Next
        Assert.False(String.IsNullOrEmpty(window), "the main window did not open")
        Threading.Thread.Sleep(1000)
        Xdotool("windowfocus --sync " & window)
    End Sub

    <Fact>
    Public Sub Job01_StartOpensTheMainWindowAndTheCommandLineSavesTheLanguage()
        Dim home As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "tallenia-home-" & Guid.NewGuid.ToString("N"))).FullName
        Using program As Process = Start(home, "/fr")
            Try
                FocusMainWindow(program)
                Dim config As String = Directory.GetFiles(home, "user.config", SearchOption.AllDirectories).Single
                Assert.Matches("Localization""[^<]*>\s*<value>2</value>", File.ReadAllText(config))
            Finally
                program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Job18_ExitEndsTheProgram()
        Dim home As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "tallenia-home-" & Guid.NewGuid.ToString("N"))).FullName
        Using program As Process = Start(home, "")
            FocusMainWindow(program)
            ' File menu, then its last item: Exit.
            Xdotool("key alt+f")
            Threading.Thread.Sleep(500)
            Xdotool("key Up Return")
            Assert.True(program.WaitForExit(20000), "the program did not end")
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub

End Class
