''' <summary>Check For Updates.</summary>
Public Class UpdaterTests

    Private Shared Function Run(file As String, arguments As String) As Process
        Return Process.Start(New ProcessStartInfo(file, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
    End Function

    <Fact>
    Public Sub CheckForUpdatesStartsTheUpdaterWithCheckNow()
        NewDataFolder()
        ' The program itself, beside its updater, with the button pressed as a user presses it.
        Dim program As Process = Run("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ExpRunByADP.exe") & """")
        Try
            Dim find As Process = Run("xdotool", "search --sync --name ""Check For Updates""")
            Assert.True(find.WaitForExit(60000))
            Dim button As String = find.StandardOutput.ReadLine()
            ' The window may show before it takes clicks: press until the updater answers.
            Dim started = program.StandardOutput.ReadLineAsync()
            For attempt As Integer = 1 To 30
                Run("xdotool", "mousemove --window " & button & " 5 5 click 1").WaitForExit()
                If started.Wait(1000) Then Exit For
            Next
            Assert.True(started.IsCompleted)
            Assert.Equal("Exp_RunByADP_Updater started with: /checknow", started.Result)
        Finally
            program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub AMissingUpdaterShowsTheErrorAndTheInstallHint()
        ' This test process's own startup folder holds no updater.
        NewDataFolder()
        Dim form = ShowMainForm()
        Try
            Dim shown = Answering(Sub() form.btnUpdateCheck.PerformClick())
            Assert.Equal(2, shown.Count)
            Assert.NotEmpty(shown(0))
            Assert.Equal("Failed to launch Run by ADP Updater." & vbCrLf & vbCrLf & "Check to make sure that Run by ADP Updater is installed on this computer.", shown(1))
        Finally
            CloseMainForm(form)
        End Try
    End Sub

End Class
