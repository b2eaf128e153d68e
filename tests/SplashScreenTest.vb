''' <summary>
''' Starts the built program as a user does, on the test run's X display.
''' </summary>
Public Class SplashScreenTest
    <Fact>
    Public Sub StartedProgramShowsTheSplashWindow()
        Dim program = Process.Start("mono", "RenleRia.exe")
        Try
            Dim shown = False
            ' Polls up to 120 times at 500 ms, so the window gets about 60 seconds to appear, and
            ' stops early if the program exits.
            For attempt = 1 To 120
                ' The quotes make this match the whole window name as xwininfo prints it, not part
                ' of a longer title.
                shown = ListWindows().Contains("""USB Bootable 2.0""")
                If shown OrElse program.HasExited Then Exit For
                Threading.Thread.Sleep(500)
            Next
            Assert.True(shown, "no splash window with the designer's label")
            Assert.False(program.HasExited, "the program ended while its window was open")
        Finally
            ' Ends a still-running program so it does not outlive the test.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    Private Shared Function ListWindows() As String
        Dim info As New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using lister = Process.Start(info)
            ' Reads until xwininfo closes its output, so each poll sees the complete window tree.
            Return lister.StandardOutput.ReadToEnd()
        End Using
    End Function
End Class
