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
        ' Windows of this process that are closed but not yet gone may bear the same title.
        Dim Others = Run("xdotool", "search --name RANDOM").Split()
        Using Program = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ONNUMARA.exe") & """") With {.UseShellExecute = False, .WorkingDirectory = Path.GetTempPath()})
            Dim Window As String = Nothing
            WaitFor(Function()
                        Window = Run("xdotool", "search --name RANDOM").Split().Except(Others).FirstOrDefault(Function(Id) Id <> "")
                        Return Window IsNot Nothing
                    End Function)
            Threading.Thread.Sleep(1000)
            Try
                ' A window just shown may not take input yet, so the input is given again until
                ' the program ends.
                For Attempt = 1 To 5
                    Run("xdotool", String.Format(Input, Window))
                    If Program.WaitForExit(3000) Then Exit For
                Next
                Assert.True(Program.HasExited)
                Assert.Equal(0, Program.ExitCode)
            Finally
                If Not Program.HasExited Then Program.Kill()
            End Try
        End Using
    End Sub
End Class
