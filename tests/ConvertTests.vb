' Tests of the Convert VIP tab that drive a Player through its private fields and handlers. Each
' test builds a ViP folder with MakeViP, opens the player on that tab, and queues the answer or
' cancel for a file dialog before clicking the button that opens it. The first test plays a ViP,
' moves the video past its first slide time, checks that both decks follow, and then reads the
' saved file for its crop margins and audio input. Each test closes and disposes the player in
' Finally, so a failed assertion leaves no window open.
Imports VirtualIPresenter

''' <summary>
''' The Convert VIP tab: a ViP plays while the screen area of the preview box is recorded, and Stop
''' saves the recording.
''' </summary>
Public Class ConvertTests

    <Fact>
    Public Sub RecordsPreviewAreaWhileViPPlaysAndSavesRecording()
        Dim dir As String = MakeViP()
        Dim p As Player = OpenPlayer("ViP_Convert")
        Try
            ' The recording's temporary path is the folder field and the file name field joined by
            ' plain concatenation. The file must exist while recording and be gone after Stop.
            Dim tmp As String = Member(p, "recFiledir") & Member(p, "tmpRecFile")
            ' The window moved as a user may, so that the box's top and bottom margins are odd.
            Dim box As Control = Member(p, "Mobil_PreviewBox")
            ' Adding 1 - (top Mod 2) makes the box's screen top odd. A top of 100 moves the window
            ' by 1 to 101, while a top of 101 moves it by 0. The margins checked later then have
            ' an odd value for Even to round.
            p.Top += 1 - box.Parent.RectangleToScreen(box.Bounds).Top Mod 2
            Pump(100)
            Open(p, Path.Combine(dir, "talk.vip"))
            ' The temporary file exists as soon as the ViP is open, so recording starts with Open
            ' and no further click.
            Assert.True(File.Exists(tmp))
            Dim tabs As TabControl = Member(p, "TabBar")
            ' Selecting another tab is refused while recording, so the Convert tab stays selected.
            tabs.SelectedIndex = 0
            Assert.Same(Member(p, "ViP_Convert"), tabs.SelectedTab)

            ' Past the first slide time both decks move on.
            CType(Member(p, "Mobil_AxWindowsMediaPlayer"), AxWMPLib.AxWindowsMediaPlayer).Ctlcontrols.currentPosition = 2.5
            ' The timer handler is called directly instead of waiting for the timer. At 2.5
            ' seconds the video is past the .vip's first time, 00:02, so both presentations move
            ' from slide 1 to slide 2.
            CallPrivate(p, "Mobil_DurationTimer_Tick", Nothing, EventArgs.Empty)
            Assert.Equal(2, CType(Member(p, "oPPTPres"), Microsoft.Office.Interop.PowerPoint.Presentation).SlideShowWindow.View.CurrentShowPosition)
            Assert.Equal(2, CType(Member(p, "oPPTPresPreview"), Microsoft.Office.Interop.PowerPoint.Presentation).SlideShowWindow.View.CurrentShowPosition)

            ' The crop margins are the preview box's screen rectangle's distances from the screen
            ' edges, each made even.
            Dim r As Drawing.Rectangle = box.Parent.RectangleToScreen(box.Bounds)
            Dim screenSize As Drawing.Size = Screen.PrimaryScreen.Bounds.Size
            ' The margins are worked out after the window move, in the order left, top, right,
            ' bottom. For example, a box whose screen top is 101 gives a top margin of Even(101) =
            ' 102.
            Dim margins As String = String.Join(", ", Even(r.Left), Even(r.Top), Even(screenSize.Width - r.Right), Even(screenSize.Height - r.Bottom))

            ' The name is given without an extension, and the recording is saved as recorded.wmv
            ' beside it.
            AnswerFileDialog(Path.Combine(dir, "recorded"))
            Click(p, "Mobil_StopBtn")

            Dim note As String = File.ReadAllText(Path.Combine(dir, "recorded.wmv"))
            Assert.Contains("Crop margins (left, top, right, bottom): " & margins, note)
            Assert.Contains("Audio input: Device://Stereo Mix (Stand-in Audio)", note)
            ' After a successful save the temporary recording no longer exists.
            Assert.False(File.Exists(tmp))
        Finally
            p.Close()
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub StereoMixIsChosenElseTheFirstDevice()
        ' Entry 1 of this array is overwritten below to take Stereo Mix out of the list. The
        ' Finally block puts it back so later tests see the list unchanged.
        Dim devices() As String = CaptureStandIn.CaptureDevices.AudioDevices
        Dim p As Player = OpenPlayer("ViP_Convert")
        Try
            Dim combo As ComboBox = Member(p, "AudioDeviceCombo")
            Assert.Equal("Stereo Mix (Stand-in Audio)", combo.SelectedItem)

            devices(1) = "Line In (Stand-in Audio)"
            ' Leaving the tab and selecting it again makes the device choice run again. With
            ' Stereo Mix gone, the first device, Microphone, is chosen.
            CType(Member(p, "TabBar"), TabControl).SelectedIndex = 0
            SelectTab(p, "ViP_Convert")
            Assert.Equal("Microphone (Stand-in Audio)", combo.SelectedItem)
        Finally
            devices(1) = "Stereo Mix (Stand-in Audio)"
            p.Close()
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CancelledSaveKeepsNothingAndStopRestoresPage()
        Dim dir As String = MakeViP()
        Dim p As Player = OpenPlayer("ViP_Convert")
        Try
            Open(p, Path.Combine(dir, "talk.vip"))
            ' The cancel is queued for the save dialog that Stop opens.
            CancelFileDialog()
            Click(p, "Mobil_StopBtn")

            ' Only the three files MakeViP wrote remain (talk.vip, deck.ppt and talk.wmv), so a
            ' cancelled save adds no file.
            Assert.Equal(3, Directory.GetFiles(dir).Length)
            Assert.True(CType(Member(p, "Mobil_OpenVIPPresBtn"), Button).Enabled)
            Assert.True(CType(Member(p, "AudioDeviceCombo"), ComboBox).Enabled)
            ' An empty URL shows the video was unloaded, and a Nothing show window shows the slide
            ' show was closed.
            Assert.Equal("", CType(Member(p, "Mobil_AxWindowsMediaPlayer"), AxWMPLib.AxWindowsMediaPlayer).URL)
            Assert.Null(CType(Member(p, "oPPTPres"), Microsoft.Office.Interop.PowerPoint.Presentation).SlideShowWindow)
            ' The window leaves its recording state and takes back its normal border, z-order and
            ' cursor.
            Assert.False(p.TopMost)
            Assert.Equal(FormBorderStyle.Sizable, p.FormBorderStyle)
            Assert.Equal(Cursors.Default, p.Cursor)
            ' Tab changes are accepted again once recording has stopped.
            CType(Member(p, "TabBar"), TabControl).SelectedIndex = 0
            Assert.Equal(0, CType(Member(p, "TabBar"), TabControl).SelectedIndex)
        Finally
            p.Close()
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub FailingStartReturnsThePageWithItsDevicePickers()
        Dim dir As String = MakeViP()
        Dim p As Player = OpenPlayer("ViP_Convert")
        Try
            ' The recording's temporary file would go into a folder that does not exist.
            GetType(Player).GetField("recFiledir", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(p, Path.Combine(dir, "missing") & "\")
            Open(p, Path.Combine(dir, "talk.vip"))

            ' After a failed start the device pickers and the Open button are usable again, Stop
            ' is disabled and tab selection is unlocked.
            Assert.True(CType(Member(p, "AudioDeviceCombo"), ComboBox).Enabled)
            Assert.True(CType(Member(p, "UserInputPinCombo"), ComboBox).Enabled)
            Assert.True(CType(Member(p, "Mobil_OpenVIPPresBtn"), Button).Enabled)
            Assert.False(CType(Member(p, "Mobil_StopBtn"), Button).Enabled)
            Assert.False(CBool(Member(p, "disableTabSelection")))
        Finally
            p.Close()
            p.Dispose()
        End Try
    End Sub

    ''' <summary>Open VIP File..., answered with the .vip given.</summary>
    Private Sub Open(ByVal p As Player, ByVal vip As String)
        AnswerFileDialog(vip)
        Click(p, "Mobil_OpenVIPPresBtn")
    End Sub

    ''' <summary>A folder holding a ViP: its .vip, a three-slide deck and the test video.</summary>
    Private Function MakeViP() As String
        Dim dir As String = NewFolder()
        MakeDeck(Path.Combine(dir, "deck.ppt"), 3)
        CopyVideo(dir, "talk.wmv")
        ' The .vip lines are the video, the deck, the times at which the show moves on, "stop",
        ' the title and the ID. The time 00:02 is the one the first test crosses.
        File.WriteAllLines(Path.Combine(dir, "talk.vip"), New String() {"talk.wmv", "deck.ppt", "00:02", "00:05", "stop", "Talk", "ID1"})
        Return dir
    End Function

    Private Function Even(ByVal value As Integer) As Integer
        ' Odd values are rounded up to the next even number and even values are kept, so 101 gives
        ' 102 and 100 gives 100.
        Return value + value Mod 2
    End Function

End Class
