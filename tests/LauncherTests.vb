Imports dw_Theme_iPhone.My

Public Class LauncherTests
    <Fact>
    Public Sub StartShowsTheLauncherAfterItsStartSound()
        Dim f = Launcher
        ' Launcher starts the program on first use; its Form3 must be the application's main form.
        Assert.Same(f, Read(Function() MyProject.Application.ApplicationContext.MainForm))
        Assert.True(Read(Function() f.Visible))
        ' Label1's text is trimmed first, so spacing around it does not count.
        Assert.Equal("Standard Images", Read(Function() f.Label1.Text).Trim())
        Assert.Equal("Bundles Images", Read(Function() f.Label4.Text))
        ' StartSound holds the player's stream as it was captured once the launcher showed; it
        ' must be the neon_light resource.
        Assert.Equal(Bytes(Resources.neon_light), StartSound)
    End Sub

    <Fact>
    Public Sub StandardImagesShowsForm1AndExitBringsTheLauncherBack()
        ' Labels have no PerformClick, so Click raises OnClick through reflection.
        Run(Sub() Click(Launcher.Label1))
        Dim f1 = Read(Function() MyProject.Forms.Form1)
        Assert.True(Read(Function() f1.Visible))
        Assert.False(Read(Function() Launcher.Visible))
        Run(Sub() f1.ExitToolStripMenuItem.PerformClick())
        Assert.True(Read(Function() f1.IsDisposed))
        Assert.True(Read(Function() Launcher.Visible))
    End Sub

    <Fact>
    Public Sub BundlesImagesShowsTheDemoNoticeAndNothingElse()
        ' The visible forms before and after the demo notice must match, so the link opens nothing
        ' that stays.
        Dim before = Read(Function() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList())
        Assert.Contains("This is a Demo version", Message(Sub() Click(Launcher.Label4)))
        Assert.Equal(before, Read(Function() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()))
        Assert.False(Read(Function() MyProject.Forms.Form2.Visible))
    End Sub

    ''' <summary>
    ''' The launcher's Disposed handler ends the process, so this runs the built program on a
    ''' display of its own, with a window manager, and closes its window as a user would.
    ''' </summary>
    <Fact>
    Public Sub ClosingTheLauncherEndsTheProgram()
        ' With -displayfd 1, Xvfb picks a free display and writes its number to standard output,
        ' which is read next.
        Dim x = Tool("Xvfb", "-displayfd 1 -screen 0 800x600x24", Nothing, True)
        Dim display = ":" & x.StandardOutput.ReadLine()
        Dim wm = Tool("openbox", "", display)
        Try
            Dim app = Tool("mono", """" & GetType(dw_Theme_iPhone.Form3).Assembly.Location & """", display)
            ' --sync makes xdotool wait for a window titled Theme Creator and print its id.
            Dim search = Tool("xdotool", "search --sync --name ""Theme Creator""", display, True)
            Assert.True(search.WaitForExit(60000), "the launcher did not show")
            Dim window = search.StandardOutput.ReadLine()
            ' A key pressed before the window is ready is lost, so it is pressed again until the program ends.
            For attempt = 1 To 10
                Tool("xdotool", "key --window " & window & " alt+F4", display).WaitForExit()
                ' Each attempt waits up to 3 seconds for the program to end, with ten attempts at
                ' most.
                If app.WaitForExit(3000) Then Exit For
            Next
            Assert.True(app.HasExited, "the program did not end")
            Assert.Equal(0, app.ExitCode)
        Finally
            ' The display server and the window manager are killed even when an assertion fails.
            wm.Kill()
            x.Kill()
        End Try
    End Sub

    Private Function Tool(name As String, args As String, display As String, Optional output As Boolean = False) As Process
        ' Shell execute is off so that the DISPLAY variable and output redirection take effect.
        Dim info As New ProcessStartInfo(name, args) With {.UseShellExecute = False, .RedirectStandardOutput = output}
        If display IsNot Nothing Then info.EnvironmentVariables("DISPLAY") = display
        Return Process.Start(info)
    End Function
End Class
