' Tests of the Create VIP tab, which records a talk live. PreviewWithDeck selects the tab, starts
' the device preview and opens a deck. Record then asks for a save name, creates the temporary
' recording and starts the one-second duration timer, and each Next Slide click or show click
' stores a time. Stop and Save resets the page on a thread of its own, so WaitForReset polls until
' the preview button is enabled again before the tests check the saved files. Other tests cover
' stopping or leaving the preview, a failed start and a failed save, each of which returns the
' page to its device pickers.
Imports VirtualIPresenter

''' <summary>Create VIP tab: record a talk live, in the window or full screen.</summary>
Public Class CreateTests

    ''' <summary>Shows the Create VIP tab, previews the chosen devices and opens a deck, as a user does.</summary>
    Private Function PreviewWithDeck(ByVal p As Player, ByVal dir As String, ByVal slides As Integer) As Player
        ' Every capture device is listed (else the tab would stop on its "no device" warning).
        Assert.Equal(3, CType(Member(p, "cboAudioSource"), ComboBox).Items.Count + CType(Member(p, "cboVideoSource"), ComboBox).Items.Count)
        SelectTab(p, "CreateVIP")
        Click(p, "Create_PreviewVidBtn")
        AnswerFileDialog(MakeDeck(Path.Combine(dir, "deck.pptx"), slides))
        Click(p, "Create_OpenPPTBtn")
        Return p
    End Function

    ''' <summary>Lets the recording's one-second timer tick the given number of times.</summary>
    Private Sub Ticks(ByVal p As Player, ByVal count As Integer)
        For n As Integer = 1 To count
            CallPrivate(p, "Create_DurationTimer_Tick", Nothing, EventArgs.Empty)
        Next
    End Sub

    Private Function Enabled(ByVal p As Player, ByVal control As String) As Boolean
        Return CType(Member(p, control), Control).Enabled
    End Function

    ''' <summary>Waits for the page reset that the save hands to a thread of its own.</summary>
    Private Sub WaitForReset(ByVal p As Player)
        ' The loop polls for up to five seconds, pumping messages in 20 ms steps. The preview
        ' button coming back is the sign that the reset is done. On timeout it simply returns, and
        ' the assertions that follow fail.
        Dim until As Date = Now.AddSeconds(5)
        Do Until Enabled(p, "Create_PreviewVidBtn") Or Now > until
            Pump(20)
        Loop
    End Sub

    Private Function TempRecording(ByVal p As Player) As String
        ' The path is built the same way as in the Convert tests, from the folder field and the
        ' file name field.
        Return Member(p, "recFiledir") & Member(p, "tmpRecFile")
    End Function

    <Fact>
    Public Sub RecordsInTheWindowAndSavesThePackage()
        Dim dir As String = NewFolder()
        Dim p As Player = OpenPlayer()
        ' Stereo Mix is chosen before the preview starts, and it is checked later in the saved
        ' note and in the mixer's device id.
        CType(Member(p, "cboAudioSource"), ComboBox).SelectedItem = "Stereo Mix (Stand-in Audio)"
        PreviewWithDeck(p, dir, 3)
        Dim tabs As TabControl = Member(p, "TabBar")
        CType(Member(p, "Title_TextBox2"), TextBox).Text = "Live talk"
        CType(Member(p, "ID_txt"), TextBox).Text = "L-1"
        AnswerFileDialog(Path.Combine(dir, "live"))
        Click(p, "Create_RecordBtn")
        Assert.True(File.Exists(TempRecording(p)))
        Assert.True(CType(Member(p, "Create_DurationTimer"), Timer).Enabled)
        ' Tab changes are refused while recording, so the Create VIP tab stays selected.
        tabs.SelectedIndex = 0
        Assert.Equal("CreateVIP", tabs.SelectedTab.Name)
        Ticks(p, 5)
        ' The label lags one tick as on the other tabs. Five ticks show 00:04, the first click
        ' stores 00:05, and six more ticks make the second 00:11.
        Assert.Equal("00:04", CType(Member(p, "Create_timeLabel"), Label).Text)
        Click(p, "Create_NextSlideBtn")
        Ticks(p, 6)
        Click(p, "Create_NextSlideBtn")
        Click(p, "Create_StopSavePresBtn")
        WaitForReset(p)

        Assert.Equal(New String() {"live.wmv", "live.pptx", "00:05", "00:11", "stop", "Live talk", "L-1", "EvalGroup=Group 3"},
                     File.ReadAllLines(Path.Combine(dir, "live.vip")))
        Assert.Equal(File.ReadAllBytes(Path.Combine(dir, "deck.pptx")), File.ReadAllBytes(Path.Combine(dir, "live.pptx")))
        Dim note As String = File.ReadAllText(Path.Combine(dir, "live.wmv"))
        ' This is the profile used at the default quality, High.
        Assert.Contains("Profile: Windows Media Video 8 for Local Area Network (384 Kbps)", note)
        Assert.Contains("Video input: Device://Stand-in Video Capture", note)
        Assert.Contains("Audio input: Device://Stereo Mix (Stand-in Audio)", note)
        ' The id 1 is the index of Stereo Mix in the capture device list, which is the entry the
        ' Convert tests swap out and put back.
        Assert.Equal(1, Member(p, "create_mixer").Recording.DeviceId)
        Assert.False(File.Exists(TempRecording(p)))
        Assert.Equal("", CType(Member(p, "Title_TextBox2"), TextBox).Text)
        Assert.Equal("00:00", CType(Member(p, "Create_timeLabel"), Label).Text)
        tabs.SelectedIndex = 0
        Assert.Equal(0, tabs.SelectedIndex)
        p.Close()
        p.Dispose()
    End Sub

    <Fact>
    Public Sub RecordsFullScreenAtTheChosenQualityUntilTheShowEnds()
        Dim dir As String = NewFolder()
        Dim p As Player = OpenPlayer()
        Dim quality As ToolStripComboBox = Member(p, "ComboBox_EncoderProfiles")
        ' The quality list runs from Low to High, with High chosen by default. Choosing Low gives
        ' the 56 Kbps profile checked in the saved file.
        Assert.Equal(New String() {"Low", "Low-Medium", "Medium", "Medium-High", "High"}, quality.Items.Cast(Of String).ToArray)
        Assert.Equal("High", quality.SelectedItem)
        quality.SelectedItem = "Low"
        PreviewWithDeck(p, dir, 3)
        CType(Member(p, "Create_FullScreen"), RadioButton).Checked = True
        AnswerFileDialog(Path.Combine(dir, "full.vip"))
        Click(p, "Create_RecordBtn")
        ' In full-screen recording the Stop button stays disabled, and the recording ends only
        ' when the show ends.
        Assert.False(Enabled(p, "Create_StopSavePresBtn"))
        ' The show's window moves on at each click; past its end a click closes it, which ends the recording.
        Dim show As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.GetType.Name = "ShowForm")
        ' The label fills the show window, and clicking it calls Next. After 5, 4 and 3 ticks, the
        ' clicks move to slide 2 at 00:05, to slide 3 at 00:09 and to the end position at 00:12.
        ' The last click, after 0 ticks, is past the end, so it closes the window, and the
        ' show-end event stops the recording.
        For Each second As Integer In New Integer() {5, 4, 3, 0}
            Ticks(p, second)
            CallPrivate(show.Controls(0), "OnClick", EventArgs.Empty)
        Next
        WaitForReset(p)

        ' All three moves are stored as times, so this .vip has one more time line than one
        ' recorded in the window with the same deck.
        Assert.Equal(New String() {"full.wmv", "full.pptx", "00:05", "00:09", "00:12", "stop", "No title", "", "EvalGroup=Group 3"},
                     File.ReadAllLines(Path.Combine(dir, "full.vip")))
        Assert.Equal(File.ReadAllBytes(Path.Combine(dir, "deck.pptx")), File.ReadAllBytes(Path.Combine(dir, "full.pptx")))
        Assert.Contains("Profile: Windows Media Video 8 for Dial-up Modems (56 Kbps)", File.ReadAllText(Path.Combine(dir, "full.wmv")))
        Assert.False(File.Exists(TempRecording(p)))
        p.Close()
        p.Dispose()
    End Sub

    <Fact>
    Public Sub StopPreviewOrLeavingTheTabUndoesThePreview()
        Dim dir As String = NewFolder()
        Dim p As Player = PreviewWithDeck(OpenPlayer(), dir, 2)
        Dim meter As User.DirectX.DirectSound.VolumeMeter = Member(p, "Create_VolumeMeter")
        Dim app As Microsoft.Office.Interop.PowerPoint.Application = Member(p, "oPPTApp")
        ' While the preview runs the pickers are locked and the meter is on, set to the default
        ' device, Microphone.
        Assert.False(Enabled(p, "cboAudioSource"))
        Assert.True(meter.VisualizerOn)
        Assert.Equal("Microphone (Stand-in Audio)", meter.SelectedDeviceName)
        ' Stop Preview unlocks the pickers, disables the recording and deck buttons, turns the
        ' meter off and closes the deck.
        Click(p, "Create_StopPreviewVidBtn")
        Assert.True(Enabled(p, "cboAudioSource") And Enabled(p, "cboVideoSource") And Enabled(p, "Create_PreviewVidBtn"))
        Assert.False(Enabled(p, "Create_RecordBtn") Or Enabled(p, "Create_OpenPPTBtn") Or Enabled(p, "Create_StopPreviewVidBtn"))
        Assert.False(meter.VisualizerOn)
        Assert.Empty(app.Presentations)
        ' Leaving the tab while the preview runs undoes it just as Stop Preview does.
        Click(p, "Create_PreviewVidBtn")
        CType(Member(p, "TabBar"), TabControl).SelectedIndex = 0
        Assert.True(Enabled(p, "cboAudioSource") And Enabled(p, "Create_PreviewVidBtn"))
        Assert.False(Enabled(p, "Create_StopPreviewVidBtn") Or meter.VisualizerOn)
        p.Close()
        p.Dispose()
    End Sub

    <Fact>
    Public Sub FailingStartShowsTheErrorAndReturnsToThePickers()
        Dim dir As String = NewFolder()
        Dim p As Player = OpenPlayer()
        ' The recording's temporary file would go into a folder that does not exist.
        GetType(Player).GetField("recFiledir", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(p, Path.Combine(dir, "missing") & "\")
        PreviewWithDeck(p, dir, 2)
        Dim messages As New List(Of String)
        AnswerFileDialog(Path.Combine(dir, "failed"))
        ' The message box handler is set up before the click because the box is modal and would
        ' block the click until it closes. The box's text is collected into the messages list.
        CloseMessageBox(messages)
        Click(p, "Create_RecordBtn")

        Assert.Equal(New String() {"An error occurred during the recording. Please try again!"}, messages)
        ' After the error the pickers and the preview button are enabled, the record, slide and
        ' stop-preview buttons are disabled, the timer is stopped and tab selection is unlocked.
        Assert.True(Enabled(p, "cboAudioSource") And Enabled(p, "Create_PreviewVidBtn"))
        Assert.False(Enabled(p, "Create_RecordBtn") Or Enabled(p, "Create_NextSlideBtn") Or Enabled(p, "Create_StopPreviewVidBtn"))
        Assert.False(CType(Member(p, "Create_DurationTimer"), Timer).Enabled)
        Assert.False(CBool(Member(p, "disableTabSelection")))
        p.Close()
        p.Dispose()
    End Sub

    <Fact>
    Public Sub FailingSaveShowsTheErrorAndReturnsToThePickers()
        Dim dir As String = NewFolder()
        Dim p As Player = PreviewWithDeck(OpenPlayer(), dir, 2)
        Dim messages As New List(Of String)
        AnswerFileDialog(Path.Combine(dir, "lost"))
        Click(p, "Create_RecordBtn")
        ' The deck is gone by the time the recording is saved, so its copy fails.
        File.Delete(Path.Combine(dir, "deck.pptx"))
        CloseMessageBox(messages)
        ' The save fails on the missing deck, shows the same error as a failed start, and returns
        ' the page to its pickers with the tabs unlocked.
        Click(p, "Create_StopSavePresBtn")

        Assert.Equal(New String() {"An error occurred during the recording. Please try again!"}, messages)
        Assert.True(Enabled(p, "cboAudioSource") And Enabled(p, "Create_PreviewVidBtn"))
        Assert.False(CBool(Member(p, "disableTabSelection")))
        p.Close()
        p.Dispose()
    End Sub

End Class
