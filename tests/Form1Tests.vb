' All tests that show Form1 stay in this one class: xunit runs classes in parallel.
Public Class Form1Tests

    ''' <summary>
    ''' Walks the main menu by item names, descending into each found item's drop-down items, and
    ''' returns the last one; an unknown name that is not last throws on the next step.
    ''' </summary>
    Private Shared Function MenuItem(ByVal form As Form1, ByVal ParamArray path As String()) As ToolStripMenuItem
        Dim items As ToolStripItemCollection = form.MainMenuStrip.Items
        Dim item As ToolStripMenuItem = Nothing
        For Each name As String In path
            item = CType(items(name), ToolStripMenuItem)
            items = item.DropDownItems
        Next
        Return item
    End Function

    <Fact>
    Public Sub LoadPlaysTheMovieBesideTheExecutable()
        Using form As New Form1
            form.Show()
            ' The stub's Text reads "stopped" until Play is called, so the second assert checks
            ' that the form both set the movie and started it; StartsWith allows a trailing "(not
            ' found)".
            Dim player = CType(form.Controls("fplayer"), AxShockwaveFlashObjects.AxShockwaveFlash)
            Assert.Equal(Application.StartupPath & "\program.dll", player.Movie)
            Assert.StartsWith(player.Movie & " playing", player.Text)
        End Using
    End Sub

    <Fact>
    Public Sub KapatEndsTheProgram()
        ' Sends the X requests that remove the windows of the tests before, so that xdotool finds the program's first.
        Application.DoEvents()
        Dim program As New ProcessStartInfo("mono", """" & New Uri(GetType(Form1).Assembly.CodeBase).LocalPath & """") With {.UseShellExecute = False}
        program.EnvironmentVariables("MONO_IOMAP") = "all"
        Using child = Process.Start(program)
            Try
                ' --sync makes xdotool wait until a visible window matches, and its first output
                ' line is that window's id.
                Dim search = Process.Start(New ProcessStartInfo("xdotool", "search --sync --onlyvisible --name .") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Assert.True(search.WaitForExit(30000), "the program's window did not appear")
                Dim window = search.StandardOutput.ReadLine()
                ' The click at 20,12 inside the window must land on the menu item the test is
                ' named for, and the program must then exit with code 0 within 10 s.
                Process.Start("xdotool", "mousemove --window " & window & " 20 12 click 1").WaitForExit()
                Assert.True(child.WaitForExit(10000), "the program did not end")
                Assert.Equal(0, child.ExitCode)
            Finally
                ' Kills the child if an assert failed first, so no program window is left for
                ' later xdotool searches.
                If Not child.HasExited Then child.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AltPencereyiKapatHidesAndShowsTheWebPane()
        Using form As New Form1
            form.Show()
            Dim item = MenuItem(form, "AltPencereyiKapatToolStripMenuItem")
            ' Each click toggles the pane: the first click hides it and the second shows it.
            item.PerformClick()
            Assert.False(form.Controls("WebBrowser1").Visible)
            item.PerformClick()
            Assert.True(form.Controls("WebBrowser1").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AnaSayfaStartsTheDefaultBrowser()
        ' Mono starts a program named like the address from PATH: it stands in for the default browser.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim browser = Path.Combine(folder, "http:", "downloads-blog.example")
        Dim started = Path.Combine(folder, "started")
        Directory.CreateDirectory(Path.GetDirectoryName(browser))
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "touch """ & started & """" & vbLf)
        Process.Start("chmod", "+x " & browser).WaitForExit()
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & oldPath)
        Try
            Using form As New Form1
                form.Show()
                MenuItem(form, "HakkındaToolStripMenuItem", "AnaSayfaToolStripMenuItem").PerformClick()
            End Using
            Dim waited = Stopwatch.StartNew()
            ' The script runs in its own process, so the test polls up to 10 s for its file.
            Do Until File.Exists(started) OrElse waited.ElapsedMilliseconds > 10000
                Threading.Thread.Sleep(100)
            Loop
            Assert.True(File.Exists(started), "the browser was not started")
        Finally
            Environment.SetEnvironmentVariable("PATH", oldPath)
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub AuthorShowsTheAuthorsName()
        Dim shown As String = Nothing
        ' The timer ticks inside the message box's modal loop, so it can close the box and let
        ' PerformClick return.
        Using form As New Form1, closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        If open.GetType().Name = "MessageBoxForm" Then
                            ' Reads Mono's MessageBoxForm text from its private field by
                            ' reflection.
                            shown = CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open))
                            open.Close()
                            Exit For
                        End If
                    Next
                End Sub
            form.Show()
            closer.Start()
            MenuItem(form, "HakkındaToolStripMenuItem", "AuthorToolStripMenuItem").PerformClick()
        End Using
        ' Shown stays Nothing if no box was found.
        Assert.Equal("Deniz Kaya", shown)
    End Sub
End Class
