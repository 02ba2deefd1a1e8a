' Tests of the Create VIP from Video tab. StartSession selects tab 2 and opens a deck and then a
' video through answered dialogs. Ticks calls the tab's timer handler directly, so each call
' counts as one elapsed second. Each Next Slide click stores the current time, and Stop asks for a
' name and writes the .vip lines along with byte-equal copies of the deck and the video. The tests
' check those files and that the page is reset and tab changes are allowed again, whether the save
' is answered or cancelled.
Imports VirtualIPresenter

''' <summary>Create VIP from Video tab: time a deck against an existing video and save the ViP.</summary>
Public Class CreateFromVideoTests

    ''' <summary>Opens the tab's deck and video through their dialogs, as a user does.</summary>
    Private Function StartSession(ByVal dir As String, ByVal slides As Integer) As Player
        Dim p As Player = OpenPlayer()
        Dim tabs As TabControl = Member(p, "TabBar")
        tabs.SelectedIndex = 2
        ' MakeDeck's returned path is queued as the answer, so the deck dialog opens the deck just
        ' written. The video is opened the same way with CopyVideo's path.
        AnswerFileDialog(MakeDeck(Path.Combine(dir, "deck.pptx"), slides))
        CType(Member(p, "CreateFromVideo_OpenPPTBtn"), Button).PerformClick()
        AnswerFileDialog(CopyVideo(dir, "talk.wmv"))
        CType(Member(p, "CreateFromVideo_OpenVideoBtn"), Button).PerformClick()
        Return p
    End Function

    ''' <summary>Lets the tab's one-second timer tick the given number of times.</summary>
    Private Sub Ticks(ByVal p As Player, ByVal count As Integer)
        For n As Integer = 1 To count
            CallPrivate(p, "CreateFromVideo_DurationTimer_Tick", Nothing, EventArgs.Empty)
        Next
    End Sub

    <Fact>
    Public Sub TimesDeckAgainstVideoAndSavesThePackage()
        Dim dir As String = NewFolder()
        Dim p As Player = StartSession(dir, 3)
        Dim videoBytes() As Byte = File.ReadAllBytes(Path.Combine(dir, "talk.wmv"))
        Dim tabs As TabControl = Member(p, "TabBar")
        ' Selecting tab 0 is refused while a session is open, so the index stays 2.
        tabs.SelectedIndex = 0
        Assert.Equal(2, tabs.SelectedIndex)
        Assert.Equal(Path.Combine(dir, "talk.wmv"), CType(Member(p, "CreateFromVideo_Player"), AxWMPLib.AxWindowsMediaPlayer).URL)
        Assert.False(CType(Member(p, "CreateFromVideo_OpenPPTBtn"), Button).Enabled)
        ' The label lags the stored time by one tick. After five ticks it shows 00:04, yet the
        ' click that follows stores 00:05.
        Ticks(p, 5)
        Assert.Equal("00:04", CType(Member(p, "CreateFromVideo_TimeLabel"), Label).Text)
        Click(p, "CreateFromVideo_NextSlideBtn")
        ' Seven more ticks bring the total to 12 seconds, so the second click stores 00:12.
        Ticks(p, 7)
        Click(p, "CreateFromVideo_NextSlideBtn")
        CType(Member(p, "CreateFromVideo_TitleBox"), TextBox).Text = "My talk"
        CType(Member(p, "CreateFromVideo_IDBox"), TextBox).Text = "T-1"
        AnswerFileDialog(Path.Combine(dir, "mytalk"))
        Click(p, "CreateFromVideo_StopRecBtn")

        ' The saved lines take the name chosen in the dialog for the video and deck entries, and
        ' add an EvalGroup line after the ID.
        Assert.Equal(New String() {"mytalk.wmv", "mytalk.pptx", "00:05", "00:12", "stop", "My talk", "T-1", "EvalGroup=Group 3"},
                     File.ReadAllLines(Path.Combine(dir, "mytalk.vip")))
        ' The deck and the video are saved as byte-for-byte copies.
        Assert.Equal(File.ReadAllBytes(Path.Combine(dir, "deck.pptx")), File.ReadAllBytes(Path.Combine(dir, "mytalk.pptx")))
        Assert.Equal(videoBytes, File.ReadAllBytes(Path.Combine(dir, "mytalk.wmv")))
        ' The user's own video is kept.
        Assert.Equal(videoBytes, File.ReadAllBytes(Path.Combine(dir, "talk.wmv")))
        ' The page is reset and tabs can be changed again.
        Assert.Equal("00:00", CType(Member(p, "CreateFromVideo_TimeLabel"), Label).Text)
        ' Stop clears the title, re-enables the Open buttons and disables Next Slide until a new
        ' session starts.
        Assert.Equal("", CType(Member(p, "CreateFromVideo_TitleBox"), TextBox).Text)
        Assert.True(CType(Member(p, "CreateFromVideo_OpenPPTBtn"), Button).Enabled)
        Assert.False(CType(Member(p, "CreateFromVideo_NextSlideBtn"), Button).Enabled)
        tabs.SelectedIndex = 0
        Assert.Equal(0, tabs.SelectedIndex)
        p.Close()
        p.Dispose()
    End Sub

    <Fact>
    Public Sub NextSlidePastTheLastSlideClosesTheDeckAndUntitledIsSavedAsNoTitle()
        Dim dir As String = NewFolder()
        Dim p As Player = StartSession(dir, 2)
        Dim videoBytes() As Byte = File.ReadAllBytes(Path.Combine(dir, "talk.wmv"))
        Dim app As Microsoft.Office.Interop.PowerPoint.Application = Member(p, "oPPTApp")
        ' Two rounds of three ticks and a click store 00:03 and then 00:06. With a two-slide deck,
        ' the second click reaches the end of the show.
        For Each second As Integer In New Integer() {3, 3}
            Ticks(p, second)
            Click(p, "CreateFromVideo_NextSlideBtn")
        Next
        ' The second slide and the end of the show are timed; the next click closes the deck.
        Assert.True(CType(Member(p, "CreateFromVideo_NextSlideBtn"), Button).Enabled)
        Click(p, "CreateFromVideo_NextSlideBtn")
        Assert.False(CType(Member(p, "CreateFromVideo_NextSlideBtn"), Button).Enabled)
        ' The deck was closed by the third click, so the PowerPoint application has no
        ' presentations left.
        Assert.Empty(app.Presentations)
        ' Saved under the video's own name, the video stays as it is.
        AnswerFileDialog(Path.Combine(dir, "talk.vip"))
        Click(p, "CreateFromVideo_StopRecBtn")

        ' An empty title is saved as "No title" and an empty ID as an empty line. The .vip
        ' extension given in the dialog is replaced, so the files are named talk.wmv and
        ' talk.pptx.
        Assert.Equal(New String() {"talk.wmv", "talk.pptx", "00:03", "00:06", "stop", "No title", "", "EvalGroup=Group 3"},
                     File.ReadAllLines(Path.Combine(dir, "talk.vip")))
        Assert.Equal(videoBytes, File.ReadAllBytes(Path.Combine(dir, "talk.wmv")))
        p.Close()
        p.Dispose()
    End Sub

    <Fact>
    Public Sub CancelledSaveWritesNothingAndResetsThePage()
        Dim dir As String = NewFolder()
        Dim p As Player = StartSession(dir, 3)
        Ticks(p, 4)
        Click(p, "CreateFromVideo_NextSlideBtn")
        CType(Member(p, "CreateFromVideo_TitleBox"), TextBox).Text = "Kept?"
        CancelFileDialog()
        Click(p, "CreateFromVideo_StopRecBtn")

        ' The names are sorted so the comparison does not depend on the order GetFiles returns.
        ' Only the two starting files remain.
        Assert.Equal(New String() {"deck.pptx", "talk.wmv"}, Directory.GetFiles(dir).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray)
        ' A cancelled save still resets the page, clearing the typed title and unlocking the tabs.
        Assert.Equal("", CType(Member(p, "CreateFromVideo_TitleBox"), TextBox).Text)
        Assert.Equal("00:00", CType(Member(p, "CreateFromVideo_TimeLabel"), Label).Text)
        Assert.True(CType(Member(p, "CreateFromVideo_OpenPPTBtn"), Button).Enabled)
        Assert.False(CType(Member(p, "CreateFromVideo_StopRecBtn"), Button).Enabled)
        Assert.False(CBool(Member(p, "disableTabSelection")))
        p.Close()
        p.Dispose()
    End Sub

End Class
