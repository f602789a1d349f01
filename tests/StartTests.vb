Imports System.Diagnostics

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    Private Shared Function Run(program As String, arguments As String) As String
        Using p = Process.Start(New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim output = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function

    ' As a user starts it: the built program under mono shows its window, and File > Exit (Ctrl+E) ends it.
    <Fact>
    Public Sub StartShowsTheWindowAndExitEndsIt()
        Using p = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PixelPerfect.exe") & """") With {.UseShellExecute = False, .RedirectStandardError = True})
            Dim window = Run("timeout", "30 xdotool search --sync --onlyvisible --name ""^PixelPerfect 2004$""").Split(ChrW(10))(0)
            Assert.NotEqual("", window)
            ' The window is mapped a little before it takes keys, so the key is sent again until the program ends.
            For attempt = 1 To 20
                Run("xdotool", "windowfocus " & window & " key ctrl+e")
                If p.WaitForExit(1000) Then Exit For
            Next
            Assert.True(p.HasExited)
            Assert.DoesNotContain("Exception", p.StandardError.ReadToEnd())
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub
End Class
