' Windows Forms wants one thread: no test runs beside another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    ' The start job: galvaVio.exe, launched as a user launches it, opens Form1 and keeps running.
    ' It ends at once when nothing creates the main form or a resource that Form1 reads is missing.
    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "galvaVio.exe")
        Dim info As New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardError = True}
        Using program = Process.Start(info)
            If program.WaitForExit(5000) Then Assert.True(False, "galvaVio.exe ended: " & program.StandardError.ReadToEnd())
            program.Kill()
        End Using
    End Sub
End Class
