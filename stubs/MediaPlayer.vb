' Stand-in for the Windows Media Player ActiveX control (AxWMPLib) and its type library (WMPLib).
' It decodes and renders nothing: the media's duration is read from the file's own header with
' TagLibSharp, the position is a clock that runs while "playing", and the control paints the
' media's file name, position and state. Only the members the program calls are here.

Namespace WMPLib

    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
    End Enum

    Public Class PlayerSettings
        Public Property autoStart As Boolean = True
        Public Property volume As Integer = 50
        Public Property mute As Boolean
        Public Property enableErrorDialogs As Boolean
    End Class

    Public Class PlayerMedia
        Private ReadOnly seconds As Double

        Friend Sub New(ByVal path As String)
            Try
                Using file As TagLib.File = TagLib.File.Create(path)
                    seconds = file.Properties.Duration.TotalSeconds
                End Using
            Catch ex As Exception
                seconds = 0
            End Try
        End Sub

        ' In seconds; 0 when the file's header can't be read.
        Public ReadOnly Property duration As Double
            Get
                Return seconds
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The transport: the position is the offset of the last seek plus the time the clock has
    ''' run while playing. Reaching the duration stops the media and returns it to 0.
    ''' </summary>
    Public Class PlayerControls
        Private ReadOnly player As AxWMPLib.AxWindowsMediaPlayer
        Private ReadOnly clock As New System.Diagnostics.Stopwatch
        Private offset As Double
        Friend state As WMPPlayState = WMPPlayState.wmppsUndefined

        Friend Sub New(ByVal player As AxWMPLib.AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Sub play()
            If player.URL = "" Then Exit Sub
            clock.Start()
            state = WMPPlayState.wmppsPlaying
            player.StartRefresh()
        End Sub

        Public Sub pause()
            clock.Stop()
            state = WMPPlayState.wmppsPaused
            player.Invalidate()
        End Sub

        Public Sub [stop]()
            clock.Reset()
            offset = 0
            state = WMPPlayState.wmppsStopped
            player.Invalidate()
        End Sub

        ' In seconds; setting it seeks.
        Public Property currentPosition As Double
            Get
                CheckEnd()
                Return offset + clock.Elapsed.TotalSeconds
            End Get
            Set(ByVal value As Double)
                offset = value
                clock.Reset()
                If state = WMPPlayState.wmppsPlaying Then clock.Start()
                player.Invalidate()
            End Set
        End Property

        ' "mm:ss", as the .vip times are written.
        Public ReadOnly Property currentPositionString As String
            Get
                Return AsTime(currentPosition)
            End Get
        End Property

        Friend Sub CheckEnd()
            Dim duration As Double = player.currentMedia.duration
            If state = WMPPlayState.wmppsPlaying And duration > 0 And offset + clock.Elapsed.TotalSeconds >= duration Then
                [stop]()
            End If
        End Sub

        Friend Shared Function AsTime(ByVal seconds As Double) As String
            Dim whole As Integer = Math.Floor(seconds)
            Return (whole \ 60).ToString("00") & ":" & (whole Mod 60).ToString("00")
        End Function
    End Class

End Namespace

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private WithEvents refreshTimer As New Timer With {.Interval = 250}
        Private media As New WMPLib.PlayerMedia("")
        Private mediaUrl As String = ""

        Public ReadOnly Property Ctlcontrols As WMPLib.PlayerControls
        Public ReadOnly Property settings As New WMPLib.PlayerSettings
        Public Property OcxState As AxHost.State
        Public Property enableContextMenu As Boolean = True

        Public Sub New()
            Ctlcontrols = New WMPLib.PlayerControls(Me)
            BackColor = Color.Black
            ForeColor = Color.White
            DoubleBuffered = True
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ' Setting it loads the media (stopped at 0) and, with settings.autoStart, plays it.
        Public Property URL As String
            Get
                Return mediaUrl
            End Get
            Set(ByVal value As String)
                Ctlcontrols.stop()
                mediaUrl = value
                media = New WMPLib.PlayerMedia(value)
                If value = "" Then Ctlcontrols.state = WMPLib.WMPPlayState.wmppsUndefined
                If value <> "" And settings.autoStart Then Ctlcontrols.play()
            End Set
        End Property

        Public ReadOnly Property currentMedia As WMPLib.PlayerMedia
            Get
                Return media
            End Get
        End Property

        Public ReadOnly Property playState As WMPLib.WMPPlayState
            Get
                Ctlcontrols.CheckEnd()
                Return Ctlcontrols.state
            End Get
        End Property

        ' Unloads the media.
        Public Sub close()
            URL = ""
        End Sub

        Friend Sub StartRefresh()
            refreshTimer.Start()
            Invalidate()
        End Sub

        Private Sub refreshTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles refreshTimer.Tick
            If playState <> WMPLib.WMPPlayState.wmppsPlaying Then refreshTimer.Stop()
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If mediaUrl = "" Then Exit Sub
            Dim name As String = mediaUrl.Substring(mediaUrl.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
            Dim text As String = name & vbCrLf & Ctlcontrols.currentPositionString & " / " & _
                WMPLib.PlayerControls.AsTime(media.duration) & "  " & playState.ToString().Substring(5)
            TextRenderer.DrawText(e.Graphics, text, Font, ClientRectangle, ForeColor, _
                TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then refreshTimer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
