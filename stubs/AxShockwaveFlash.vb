' Stand-in for the interop wrapper of the Flash Player ActiveX control, which can't be had here
' (no COM, no Flash Player, and Mono's AxHost can't make a handle). It renders no movie: its Text,
' painted at its top left, tells the movie path it was given, whether it plays or is stopped, and
' "not found" when no file is at that path.
Public Class AxShockwaveFlash
    Inherits Control
    Implements ISupportInitialize

    Private moviePath As String = ""
    Private playing As Boolean

    Public Property OcxState As AxHost.State

    Public Property Movie As String
        Get
            Return moviePath
        End Get
        Set(ByVal value As String)
            moviePath = value
            ShowState()
        End Set
    End Property

    Public Sub Play()
        playing = True
        ShowState()
    End Sub

    Public Sub [Stop]()
        playing = False
        ShowState()
    End Sub

    Private Sub ShowState()
        Text = moviePath & If(playing, " playing", " stopped") & If(File.Exists(moviePath), "", " (not found)")
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        TextRenderer.DrawText(e.Graphics, Text, Font, Point.Empty, ForeColor)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class
