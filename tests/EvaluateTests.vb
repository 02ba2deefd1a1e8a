' Drives the View VIP tab's evaluation panel through private members. A .vip written by
' ViewTests.WriteVip decides which group panel shows and whether Save or Upload is visible. The
' tests then click stars, type comments and press Save, which writes into an .evl. Save sets up
' the file-dialog answer and the message-box catcher before the click. The checks read the .evl
' back: one header per group, the newer record above the older one, and a closing end line.
Imports VirtualIPresenter

''' <summary>The View VIP tab's evaluation: the group panel a .vip names, stars and comments, Save into an .evl.</summary>
Public Class EvaluateTests

    ' A click on the n-th star of a rating control, as the user makes it.
    Private Shared Sub Rate(ByVal p As Player, ByVal mark As String, ByVal n As Integer)
        ' Star n is the control's child at index n - 1, and its OnClick is raised directly; a
        ' rating of 4 clicks the fourth child.
        CallPrivate(CType(Member(p, mark), Control).Controls(n - 1), "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Sub Type(ByVal p As Player, ByVal box As String, ByVal text As String)
        CType(Member(p, box), TextBoxBase).Text = text
    End Sub

    Private Shared Function Shown(ByVal p As Player, ByVal name As String) As Boolean
        Return CType(Member(p, name), Control).Visible
    End Function

    ' The Save button, its file dialog and the message that follows.
    Private Shared Function Save(ByVal p As Player, ByVal evl As String) As String
        Dim texts As New List(Of String)
        AnswerFileDialog(evl)
        CloseMessageBox(texts)
        ' The dialog answer and the message catcher are set up before this click because the click
        ' is what opens them. Pump then lets the queued messages run, and Single requires that
        ' exactly one message was caught.
        CType(Member(p, "View_SaveBtn"), Button).PerformClick()
        Pump(200)
        Return texts.Single
    End Function

    <Fact>
    Public Sub RateAndSaveTwiceMergesUnderGroupHeader()
        Dim dir As String = NewFolder()
        Dim evl As String = Path.Combine(dir, "marks.evl")
        Dim p As Player = OpenPlayer()
        Try
            ' SaveTo=File shows Save and hides Upload. EvalGroup=Group 1 shows only the Group 1
            ' panel, which is checked against the other four.
            ViewTests.OpenVip(p, ViewTests.WriteVip(dir, 2, {"00:01"}, "SaveTo=File", "EvalGroup=Group 1"))
            Assert.True(Shown(p, "View_EvalGroup1"))
            Assert.False(Shown(p, "View_EvalGroup0") Or Shown(p, "View_EvalGroup2") Or Shown(p, "View_EvalGroup3") Or Shown(p, "View_EvalGroup4"))
            Assert.True(Shown(p, "View_SaveBtn"))
            Assert.False(Shown(p, "View_UploadBtn"))

            ' The leading spaces are typed on purpose: the EndsWith checks below show that the
            ' saved record holds the name trimmed.
            Type(p, "EvaluatorBox", "  Ann")
            Rate(p, "View_EvalGroup1_Mark1", 4)
            Rate(p, "View_EvalGroup1_Mark2", 2)
            Type(p, "View_EvalGroup1_Comments1", "clear")
            Type(p, "View_EvalGroup1_Comments2", "fast")
            Assert.Equal("The evaluation details have been saved to " & evl, Save(p, evl))

            ' Only the evaluator, the first mark and the first comment change. The second mark of
            ' 2 and 'fast' stay in the panel and appear again in the second record.
            Type(p, "EvaluatorBox", "Bob")
            Rate(p, "View_EvalGroup1_Mark1", 3)
            Type(p, "View_EvalGroup1_Comments1", "ok")
            Save(p, evl)

            Dim lines As String() = File.ReadAllLines(evl)
            ' Both saves share one Group 1 header, so the file is the header, the newer record,
            ' the older record, then end. The title and ID fields come from the .vip that
            ' ViewTests.WriteVip wrote.
            Assert.Equal(4, lines.Length)
            Assert.Equal(" Group 1;Technical Content;Presentation Clarity", lines(0))
            Assert.EndsWith(";Bob;Demo talk;42;3;ok;2;fast", lines(1))
            Assert.EndsWith(";Ann;Demo talk;42;4;clear;2;fast", lines(2))
            Assert.Equal("end", lines(3))
        Finally
            p.Close()
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Group4ShowsARowPerAspectAndAnotherVipReplacesThePanel()
        Dim p As Player = OpenPlayer()
        Try
            Dim expected As String() = {"2=A", "2=A,3=B", "1=A,2=B,3=C", "1=A,2=B,3=C,4=D"}
            For n As Integer = 1 To 4
                Dim aspects As String = String.Join(";", {"A", "B", "C", "D"}.Take(n))
                ' Each pass opens a new Group 4 .vip naming the first n aspects. For n = 2 the
                ' shown rows are 2 and 3, labelled A and B, as expected(1) says.
                ViewTests.OpenVip(p, ViewTests.WriteVip(NewFolder(), 2, {"00:01"}, "EvalGroup=Group 4;" & aspects, "SaveTo=Web"))
                Assert.True(Shown(p, "View_EvalGroup4"))
                Dim rows = Enumerable.Range(1, 4).Where(Function(r) Shown(p, "View_EvalGroup4_Mark" & r)) _
                    .Select(Function(r) r & "=" & CType(Member(p, "View_EvalGroup4_Label" & r), Label).Text)
                Assert.Equal(expected(n - 1), String.Join(",", rows))
            Next
            Assert.True(Shown(p, "View_UploadBtn"))
            Assert.False(Shown(p, "View_SaveBtn"))

            ' This .vip has no SaveTo line and opens after the Group 4 one; the Group 4 panel must
            ' be hidden again.
            ViewTests.OpenVip(p, ViewTests.WriteVip(NewFolder(), 2, {"00:01"}, "EvalGroup=Group 1"))
            Assert.True(Shown(p, "View_EvalGroup1"))
            Assert.False(Shown(p, "View_EvalGroup4"))
        Finally
            p.Close()
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SaveIntoFileWithOtherHeaderAddsHeaderBeforeEndAndSemicolonsBecomeSpaces()
        Dim dir As String = NewFolder()
        Dim evl As String = Path.Combine(dir, "marks.evl")
        ' The existing file holds a different group's header, so the new record cannot join it.
        File.WriteAllLines(evl, {" Group 0;Presentation Quality", "1/2/2020 10:00 AM;Zed;Old;7;5;fine", "end"})
        Dim p As Player = OpenPlayer()
        Try
            ViewTests.OpenVip(p, ViewTests.WriteVip(dir, 2, {"00:01"}, "EvalGroup=Group 2", "SaveTo=File"))
            Type(p, "EvaluatorBox", "Ann")
            Rate(p, "View_EvalGroup2_Mark1", 3)
            ' A semicolon would split a field in the .evl, so the saved comment shows it as a
            ' space.
            Type(p, "View_EvalGroup2_Comments1", "good;clear")
            Save(p, evl)

            Dim lines As String() = File.ReadAllLines(evl)
            ' The Group 2 header and its record go after the old group and before end. The two
            ' unrated aspects are saved as mark 0 with an empty comment.
            Assert.Equal(5, lines.Length)
            Assert.Equal("1/2/2020 10:00 AM;Zed;Old;7;5;fine", lines(1))
            Assert.Equal(" Group 2;Technical Content;Presentation Clarity;Misc. Marks", lines(2))
            Assert.EndsWith(";Ann;Demo talk;42;3;good clear;0;;0;", lines(3))
            Assert.Equal("end", lines(4))
        Finally
            p.Close()
            p.Dispose()
        End Try
    End Sub

End Class
