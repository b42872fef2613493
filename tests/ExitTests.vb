''' <summary>
''' Exit ends the whole process, so here the program runs as a process of its own, driven by
''' xdotool on the same display.
''' </summary>
Public Class ExitTests
    Private Shared Function Run(ByVal Tool As String, ByVal Arguments As String) As String
        Using Child = Process.Start(New ProcessStartInfo(Tool, Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return Child.StandardOutput.ReadToEnd().Trim()
        End Using
    End Function

    <Theory>
    <InlineData("key --window {0} Escape")>
    <InlineData("mousemove --window {0} 38 14 click 1 sleep 1 key --window {0} Up Return")>
    Public Sub EscAndKolonCikisEndTheProgram(ByVal Input As String)
        Using Program = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ONNUMARA.exe") & """") With {.UseShellExecute = False, .WorkingDirectory = Path.GetTempPath()})
            Dim Window = Run("xdotool", "search --sync --name RANDOM").Split().First()
            Threading.Thread.Sleep(1000)
            Run("xdotool", String.Format(Input, Window))
            Try
                Assert.True(Program.WaitForExit(10000))
                Assert.Equal(0, Program.ExitCode)
            Finally
                If Not Program.HasExited Then Program.Kill()
            End Try
        End Using
    End Sub
End Class
