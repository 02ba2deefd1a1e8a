Imports System.Reflection
Imports VirtualIPresenter
Imports Microsoft.Office.Interop.PowerPoint

''' <summary>The View VIP tab: open a .vip, play, slides follow the video, play bar seeks, stop.</summary>
Public Class ViewTests

    ''' <summary>Writes talk.vip beside the test video and a deck of the given slides (a helper the Evaluate tests share).</summary>
    Friend Shared Function WriteVip(ByVal dir As String, ByVal slides As Integer, ByVal times As String(), ByVal ParamArray more As String()) As String
        CopyVideo(dir, "talk.wmv")
        MakeDeck(Path.Combine(dir, "talk.ppt"), slides)
        Dim vip As String = Path.Combine(dir, "talk.vip")
        File.WriteAllLines(vip, New String() {"talk.wmv", "talk.ppt"}.Concat(times).Concat({"stop", "Demo talk", "42"}).Concat(more).ToArray)
        Return vip
    End Function

    ''' <summary>Opens the .vip as a user does: the View VIP tab's Open button and the file dialog.</summary>
    Friend Shared Sub OpenVip(ByVal p As Player, ByVal vip As String)
        AnswerFileDialog(vip)
        CType(Member(p, "View_OpenVIPPresBtn"), Button).PerformClick()
    End Sub

    Private Shared Function Slide(ByVal p As Player) As Integer
        Return CType(Member(p, "oPPTPres"), Presentation).SlideShowWindow.View.CurrentShowPosition
    End Function

    ' A window's screen position, read by the program's own GetWindowRect.
    Private Shared Function TopLeft(ByVal handle As IntPtr) As Drawing.Point
        Dim args() As Object = {handle, New Player.RECT}
        GetType(Player).GetMethod("GetWindowRect", BindingFlags.Static Or BindingFlags.NonPublic).Invoke(Nothing, args)
        Return New Drawing.Point(CType(args(1), Player.RECT).Left, CType(args(1), Player.RECT).Top)
    End Function

    ' The duration timer's tick and the play bar's scroll, raised on the controls themselves.
    Private Shared Sub Tick(ByVal p As Player)
        CallPrivate(Member(p, "View_DurationTimer"), "OnTick", EventArgs.Empty)
    End Sub

    Private Shared Sub Scroll(ByVal p As Player, ByVal percent As Integer)
        Dim bar As HScrollBar = Member(p, "View_PlayBar")
        bar.Value = percent
        CallPrivate(bar, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, percent))
    End Sub

    <Fact>
    Public Sub OpenPlaySlidesFollowSeekAndStop()
        Dim dir As String = NewFolder()
        Dim p As Player = OpenPlayer()
        Try
            OpenVip(p, WriteVip(dir, 4, {"00:01", "00:03", "00:05"}))
            Dim player As AxWMPLib.AxWindowsMediaPlayer = Member(p, "View_AxWindowsMediaPlayer")
            Assert.Equal("Demo talk", CType(Member(p, "Lable_vip_title"), Label).Text)
            Assert.Equal("42", CType(Member(p, "ID_lable1"), Label).Text)
            ' The names on the .vip's first lines are found beside it.
            Assert.Equal(Path.Combine(dir, "talk.wmv"), player.URL)
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
            Assert.Equal(1, Slide(p))
            ' The show is moved into its box, at the box's top left.
            Dim show As Form = Windows.Forms.Application.OpenForms.Cast(Of Form).Single(Function(f) f.GetType.Name = "ShowForm")
            Assert.Equal(TopLeft(CType(Member(p, "View_PPTBox"), Control).Handle), TopLeft(show.Handle))

            ' Played in real time, the timer moves the deck at 00:01.
            Pump(1600)
            Assert.Equal(2, Slide(p))
            Assert.Equal("00:01", CType(Member(p, "View_Duration"), Label).Text)

            ' A seek to 40% (4 s of 10) rebuilds the slide for that time; play then goes on from there at 00:05.
            Scroll(p, 40)
            Tick(p)
            Assert.Equal(3, Slide(p))
            Pump(1300)
            Assert.Equal(4, Slide(p))
            Assert.InRange(CType(Member(p, "View_PlayBar"), HScrollBar).Value, 50, 60)

            CType(Member(p, "View_StopBtn"), Button).PerformClick()
            Assert.Equal(1, Slide(p))
            Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.playState)
            Assert.Equal("00:00", CType(Member(p, "View_Duration"), Label).Text)
        Finally
            p.Close()
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SeekRebuildsSlideBeforeFirstOnBoundaryAndPastLastTime()
        Dim p As Player = OpenPlayer()
        Try
            OpenVip(p, WriteVip(NewFolder(), 4, {"00:02", "00:04", "00:06"}))
            CType(Member(p, "View_PauseBtn"), Button).PerformClick()
            ' 4 s is the second time exactly: the deck shows the slide that starts there.
            Scroll(p, 40)
            Tick(p)
            Assert.Equal(3, Slide(p))
            Scroll(p, 10)
            Tick(p)
            Assert.Equal(1, Slide(p))
            Scroll(p, 80)
            Tick(p)
            Assert.Equal(4, Slide(p))
        Finally
            p.Close()
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub EndOfMediaReturnsDeckToStartAndReplayFollowsAgain()
        Dim p As Player = OpenPlayer()
        Try
            OpenVip(p, WriteVip(NewFolder(), 2, {"00:01"}))
            Dim player As AxWMPLib.AxWindowsMediaPlayer = Member(p, "View_AxWindowsMediaPlayer")
            Pump(1300)
            Assert.Equal(2, Slide(p))
            ' A pause on the way, then the media runs to its end (10 s).
            CType(Member(p, "View_PauseBtn"), Button).PerformClick()
            CType(Member(p, "View_PlayBtn"), Button).PerformClick()
            player.Ctlcontrols.currentPosition = 9.8
            Pump(500)
            Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.playState)
            Assert.Equal(1, Slide(p))
            Assert.Equal("00:00", CType(Member(p, "View_Duration"), Label).Text)
            Assert.Equal(0, CType(Member(p, "View_PlayBar"), HScrollBar).Value)
            Assert.False(CType(Member(p, "View_DurationTimer"), Timer).Enabled)
            ' Played again, the slides follow from the first time on.
            CType(Member(p, "View_PlayBtn"), Button).PerformClick()
            Pump(1300)
            Assert.Equal(2, Slide(p))
        Finally
            p.Close()
            p.Dispose()
        End Try
    End Sub

End Class
