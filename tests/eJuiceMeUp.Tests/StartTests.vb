Imports System.Diagnostics

Public Class StartTests

    <Fact>
    Public Sub ProgramStartedFromItsFolderStaysUpWithoutErrors()
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(AppDir, "eJuiceMeUp.exe") & """") With {
            .WorkingDirectory = NewWorkDir(), .UseShellExecute = False, .RedirectStandardError = True}
        Using p As Process = Process.Start(info)
            ' Reading stderr asynchronously keeps its pipe drained while the test waits.
            Dim stderr = p.StandardError.ReadToEndAsync()
            ' WaitForExit returns False when the process is still running after six seconds, which
            ' is the passing case.
            Assert.False(p.WaitForExit(6000), "the program ended on its own")
            p.Kill()
            p.WaitForExit()
            ' Mono's X11 keyboard set-up now and then prints this notice, whatever program it runs.
            Assert.Equal("", stderr.Result.Replace("Could not set X locale modifiers" & vbLf, ""))
        End Using
    End Sub

    <Fact>
    Public Sub MainWindowLoadsDefaultDftAndCalculates()
        Dim f = StartMain()
        Assert.Equal("Default.dft", f.lbFileName.Text)
        Assert.Equal(File.ReadLines("Default.dft").First(), f.txtNicBase.Text)
        ' The expected value depends on the copied Default.dft in the new work folder.
        Assert.Equal("1.2", f.lbNic_ml.Text)
    End Sub

End Class
