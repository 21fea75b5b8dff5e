''' <summary>
''' Hosts a Flash player control and an embedded web browser on one window. On load, the player is
''' pointed at a file in the startup folder and started, and the browser opens a fixed page. Menu
''' handlers play or stop the movie, show or hide the browser, switch between a borderless top-most
''' maximized view and a normal window, show a message, open a page externally or exit.
''' </summary>
Public Class Form1
    Private Sub AxShockwaveFlash1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fplayer.Enter

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The path is built from the application's startup folder, so the file must sit beside the
        ' executable.
        fplayer.Movie = Application.StartupPath & "\program.dll"
        ' Play is called after Movie is set, so playback starts from the newly assigned source.
        fplayer.Play()
        WebBrowser1.Navigate("http://media-blog.example/")

    End Sub

    Private Sub KapatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub ofd_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ofd.FileOk

    End Sub


    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub YürütToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fplayer.Play()
    End Sub

    Private Sub DurdurToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fplayer.Stop()
    End Sub

    Private Sub KapatToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub AuthorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuthorToolStripMenuItem.Click
        MsgBox("Deniz Kaya", MsgBoxStyle.Information)
    End Sub

    Private Sub AnaSayfaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnaSayfaToolStripMenuItem.Click
        ' Process.Start hands the address to the shell, which opens it outside this form's
        ' embedded browser.
        Process.Start("http://downloads-blog.example")
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    ''' <summary>
    ''' End stops the process at once, so no form-closing events run.
    ''' </summary>
    Private Sub ProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramToolStripMenuItem.Click
        End
    End Sub

    Private Sub AltPencereyiKapatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AltPencereyiKapatToolStripMenuItem.Click
        ' Each click flips the browser's visibility, hiding it if shown and showing it otherwise.
        If WebBrowser1.Visible = True Then
            WebBrowser1.Visible = False
        Else
            WebBrowser1.Visible = True
        End If

    End Sub

    Private Sub NormalPencereToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A border style of None is read as the full-screen state, so this branch drops TopMost
        ' and returns to a normal-sized window.
        If Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None Then
            Me.TopMost = False
            Me.WindowState = FormWindowState.Normal
       
        Else
            ' The border is removed before maximizing so the window fills the screen, and TopMost
            ' keeps it above other windows.
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Me.TopMost = True
            Me.WindowState = FormWindowState.Maximized
        End If
       


    End Sub
End Class
