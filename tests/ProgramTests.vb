''' <summary>
''' The program started as the README says, in a process of its own, driven with xdotool.
''' </summary>
Public Class ProgramTests

    Private Shared Function Start(home As String, arguments As String) As Process
        ' The Debug build for net48 is run under mono, with the executable path quoted so that a
        ' folder name with spaces stays one argument.
        Dim exe As String = Path.Combine(Harness.Root, "src", "bin", "Debug", "net48", "TALLENIA.exe")
        Dim info As New ProcessStartInfo("mono", """" & exe & """ " & arguments) With {.UseShellExecute = False}
        ' HOME, both XDG folders and TALLENIA_HID_DIR point into the fresh home, so the
        ' user.config the program writes and the device folder are confined to that run.
        info.EnvironmentVariables("HOME") = home
        info.EnvironmentVariables("XDG_CONFIG_HOME") = Path.Combine(home, ".config")
        info.EnvironmentVariables("XDG_DATA_HOME") = Path.Combine(home, ".local", "share")
        info.EnvironmentVariables("TALLENIA_HID_DIR") = home
        ' The program is single-instance through a pipe in the temp folder: its own keeps other copies apart.
        info.EnvironmentVariables("TMPDIR") = Directory.CreateDirectory(Path.Combine(home, "tmp")).FullName
        ' MONO_IOMAP set to all makes Mono match file paths without regard to case or separator
        ' style.
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Process.Start(info)
    End Function

    Private Shared Function Xdotool(arguments As String) As String
        Using p As Process = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Standard output is read to the end before WaitForExit, so a full pipe cannot leave
            ' both processes waiting on each other.
            Dim output As String = p.StandardOutput.ReadToEnd
            p.WaitForExit()
            Return output.Trim
        End Using
    End Function

    Private Shared Function MainWindows() As String()
        ' xdotool prints one window id per line. Empty entries are dropped, so no match gives an
        ' empty array.
        Return Xdotool("search --name ""TALLENIA V2.0.4""").Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Shared Function NewHome() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "tallenia-home-" & Guid.NewGuid.ToString("N"))).FullName
    End Function

    ''' <summary>Starts the program, waits for its main window and gives it the keyboard.</summary>
    Private Shared Sub RunProgram(home As String, arguments As String, whileOpen As Action(Of Process))
        ' Windows with the same title that existed before the start are excluded, so only the new
        ' program's window is picked.
        Dim before As String() = MainWindows()
        Using program As Process = Start(home, arguments)
            Try
                Dim window As String = Nothing
                ' Up to 120 tries 250 ms apart, about 30 seconds, stopping early if the program
                ' exits.
                For i = 1 To 120
                    window = MainWindows.Except(before).LastOrDefault
                    If window IsNot Nothing OrElse program.HasExited Then Exit For
                    Threading.Thread.Sleep(250)
                Next
                Assert.False(window Is Nothing, "the main window did not open")
                Threading.Thread.Sleep(2000)
                Xdotool("windowfocus --sync " & window)
                whileOpen(program)
            Finally
                ' Kill runs even when an assertion fails, so no program is left running on the
                ' test home.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Job01_StartOpensTheMainWindowAndTheCommandLineSavesTheLanguage()
        Dim home As String = NewHome()
        RunProgram(home, "/fr", Sub(program)
                                    ' Single fails unless exactly one user.config exists under the
                                    ' home. The pattern checks that the Localization setting holds
                                    ' 2 after the /fr argument.
                                    Dim config As String = Directory.GetFiles(home, "user.config", SearchOption.AllDirectories).Single
                                    Assert.Matches("Localization""[^<]*>\s*<value>2</value>", File.ReadAllText(config))
                                End Sub)
    End Sub

    <Fact>
    Public Sub Job18_ExitEndsTheProgram()
        RunProgram(NewHome(), "", Sub(program)
                                      ' File menu, then its last item: Exit.
                                      Xdotool("key alt+f")
                                      Threading.Thread.Sleep(1000)
                                      ' Up from the opened File menu lands on its last item. The
                                      ' program must then end within 20 seconds with exit code 0.
                                      Xdotool("key Up Return")
                                      Assert.True(program.WaitForExit(20000), "the program did not end")
                                      Assert.Equal(0, program.ExitCode)
                                  End Sub)
    End Sub

End Class
