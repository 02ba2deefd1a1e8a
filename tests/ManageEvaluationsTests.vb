' Exercises the Manage Evaluations tab by loading .evl text into a new folder, then reading back
' three things: the combo of group headings, the records grid of the selected group, and the
' summary grid. The Talks sample holds a Group 1 heading with three records, a Group 0 heading
' with one record, and the closing end line. Records joins each grid row's cells with semicolons,
' so rows compare directly against .evl lines. Summary skips the header rows and rounds each
' statistic to two places. Open, Append, Save and Export all go through ClickWithFile.
Imports VirtualIPresenter

''' <summary>
''' The Manage Evaluations tab: open an .evl, summaries by evaluator, title, ID and all, Append,
''' Save and Export.
''' </summary>
Public Class ManageEvaluationsTests

    Private Shared ReadOnly Talks As String() = {
        " Group 1;Technical Content;Presentation Clarity",
        "3/1/2024 10:00 AM;Ann;Intro;T-01;3;clear;4;ok",
        "3/1/2024 10:05 AM;Bob;Intro;T-02;5;great;2;fast",
        "3/2/2024 09:00 AM;Ann;Wrap;T-02;1;weak;5;fine",
        " Group 0;Presentation Quality",
        "3/3/2024 11:00 AM;Cy;Intro;T-01;4;good",
        "end"}

    Private Shared Function WriteEvl(ByVal lines As String()) As String
        Dim evl As String = Path.Combine(NewFolder(), "talks.evl")
        File.WriteAllLines(evl, lines)
        Return evl
    End Function

    ''' <summary>Answers the file dialog of the tab's button with the path and clicks the button.</summary>
    Private Shared Sub ClickWithFile(ByVal p As Player, ByVal button As String, ByVal path As String)
        AnswerFileDialog(path)
        CType(Member(p, button), Button).PerformClick()
    End Sub

    ''' <summary>The summary grid's body rows by key: count, then mean, min, max, stdev per aspect.</summary>
    Private Shared Function Summary(ByVal p As Player) As Dictionary(Of String, String)
        Dim grid As DataGridView = Member(p, "ViewEval_EvalSummary")
        ' Rows 0 and 1 are the merged aspect header and the Mean/Min/Max/Stdev row, so body rows
        ' start at index 2. Cell 0 holds the key and the remaining cells hold numbers.
        Return grid.Rows.Cast(Of DataGridViewRow).Skip(2).ToDictionary(
            Function(r) CStr(r.Cells(0).Value),
            Function(r) String.Join(" ", Enumerable.Range(1, grid.Columns.Count - 1).Select(Function(k) Math.Round(CDbl(r.Cells(k).Value), 2))))
    End Function

    Private Shared Function Records(ByVal p As Player) As String()
        Dim grid As DataGridView = Member(p, "ViewEval_EvalView")
        ' Cells keep their column order, so a row matches the .evl record it came from.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(";", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToArray
    End Function

    <Fact>
    Public Sub OpenShowsGroupsRecordsAndSummaries()
        Dim p As Player = OpenPlayer("ViewEval")
        Try
            ClickWithFile(p, "ViewEval_OpenBtn", WriteEvl(Talks))

            ' Each heading's aspect list becomes one combo item, in file order. The first item is
            ' selected, so only Group 1's three records show.
            Assert.Equal({"Technical Content;Presentation Clarity", "Presentation Quality"}, CType(Member(p, "ViewEval_SelectTypesCombo"), ComboBox).Items.Cast(Of String).ToArray)
            Assert.Equal(Talks.Skip(1).Take(3).ToArray, Records(p))
            Dim grid As DataGridView = Member(p, "ViewEval_EvalSummary")
            ' There are ten header cells for two aspects: the key, Count, then four cells per
            ' aspect, with the aspect name only in the first of its four.
            Assert.Equal({"Evaluator", "Count", "Technical Content", Nothing, Nothing, Nothing, "Presentation Clarity", Nothing, Nothing, Nothing}, grid.Rows(0).Cells.Cast(Of DataGridViewCell).Take(10).Select(Function(c) CStr(c.Value)).ToArray)
            ' Cell 8 lies inside the second aspect's block and reports the whole block's span,
            ' columns 6 to 9.
            Assert.Equal({6, 9}, {CType(grid.Rows(0).Cells(8), HMergedCell).LeftColumn, CType(grid.Rows(0).Cells(8), HMergedCell).RightColumn})
            Assert.Equal({"Mean", "Min", "Max", "Stdev"}, grid.Rows(1).Cells.Cast(Of DataGridViewCell).Skip(6).Take(4).Select(Function(c) CStr(c.Value)).ToArray)

            ' By evaluator, one reviewer's technical marks 3 and 1 give count 2, mean 2, min 1,
            ' max 3 and stdev 1. Their clarity marks 4 and 5 give mean 4.5 and stdev 0.5, so stdev
            ' divides by the count, not count - 1. Group 0's record is not counted.
            Assert.Equal(New Dictionary(Of String, String) From {{"Ann", "2 2 1 3 1 4.5 4 5 0.5"}, {"Bob", "1 5 5 5 0 2 2 2 0"}}, Summary(p))
            CType(Member(p, "ViewEval_TitleRB"), RadioButton).PerformClick()
            Assert.Equal(New Dictionary(Of String, String) From {{"Intro", "2 4 3 5 1 3 2 4 1"}, {"Wrap", "1 1 1 1 0 5 5 5 0"}}, Summary(p))
            CType(Member(p, "ViewEval_IDRB"), RadioButton).PerformClick()
            Assert.Equal(New Dictionary(Of String, String) From {{"T-01", "1 3 3 3 0 4 4 4 0"}, {"T-02", "2 3 1 5 2 3.5 2 5 1.5"}}, Summary(p))
            CType(Member(p, "ViewEval_AllRB"), RadioButton).PerformClick()
            ' All three Group 1 records: technical marks 3, 5 and 1 give mean 3 and stdev
            ' sqrt(8/3) = 1.63; clarity marks 4, 2 and 5 give mean 3.67 and stdev 1.25.
            Assert.Equal(New Dictionary(Of String, String) From {{"All", "3 3 1 5 1.63 3.67 2 5 1.25"}}, Summary(p))
        Finally
            p.Close() : p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AppendJoinsALoadedHeaderAndAddsANewOne()
        ' A blank first line is passed over.
        Dim more As String = WriteEvl({"", Talks(0), "3/4/2024 08:00 AM;Dee;Intro;T-01;2;so so;3;ok",
                                       " Group 2;Technical Content;Presentation Clarity;Misc. Marks", "3/5/2024 08:00 AM;Eve;Outro;T-03;4;a;4;b;5;c", "end"})
        Dim p As Player = OpenPlayer("ViewEval")
        Try
            ClickWithFile(p, "ViewEval_OpenBtn", WriteEvl(Talks))
            ' The appended Group 1 heading matches the loaded one, so its record joins that group
            ' as a fourth row. Group 2's heading is new and becomes the third combo item.
            ClickWithFile(p, "ViewEval_AppendBtn", more)

            Assert.Equal(Talks.Skip(1).Take(3).Concat({"3/4/2024 08:00 AM;Dee;Intro;T-01;2;so so;3;ok"}).ToArray, Records(p))
            ' The joined record counts in the summary under its evaluator; with one mark per
            ' aspect, every stdev is 0.
            Assert.Equal("1 2 2 2 0 3 3 3 0", Summary(p)("Dee"))
            Dim combo As ComboBox = Member(p, "ViewEval_SelectTypesCombo")
            Assert.Equal("Technical Content;Presentation Clarity;Misc. Marks", combo.Items(2))
            combo.SelectedIndex = 2
            Assert.Equal({"3/5/2024 08:00 AM;Eve;Outro;T-03;4;a;4;b;5;c"}, Records(p))
        Finally
            p.Close() : p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub HeadingWithoutRecordsKeepsTheNextGroupsRecordsApart()
        Dim p As Player = OpenPlayer("ViewEval")
        Try
            Dim empty As String() = {" Group 2;Technical Content;Presentation Clarity;Misc. Marks"}
            ' The headings are: empty Group 2, Group 1 with three records, empty Group 2, Group 0
            ' with one record, empty Group 2. Each heading line is its own combo item, indices 0
            ' to 4, and the first is selected.
            ClickWithFile(p, "ViewEval_OpenBtn", WriteEvl(empty.Concat(Talks.Take(4)).Concat(empty).Concat(Talks.Skip(4).Take(2)).Concat(empty).Concat({"end"}).ToArray))

            ' Index 0 is an empty heading, so no rows show; the next group's records are not
            ' pulled into it.
            Assert.Empty(Records(p))
            Dim combo As ComboBox = Member(p, "ViewEval_SelectTypesCombo")
            combo.SelectedIndex = 1
            Assert.Equal(Talks.Skip(1).Take(3).ToArray, Records(p))
            combo.SelectedIndex = 3
            Assert.Equal({"3/3/2024 11:00 AM;Cy;Intro;T-01;4;good"}, Records(p))
            combo.SelectedIndex = 4
            Assert.Empty(Records(p))
        Finally
            p.Close() : p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SaveKeepsEditsOfEveryGroupAndOpenReadsThemBack()
        Dim saved As String = Path.Combine(NewFolder(), "saved.evl")
        Dim p As Player = OpenPlayer("ViewEval")
        Try
            ClickWithFile(p, "ViewEval_OpenBtn", WriteEvl(Talks))
            Dim grid As DataGridView = Member(p, "ViewEval_EvalView")
            Dim combo As ComboBox = Member(p, "ViewEval_SelectTypesCombo")
            ' Column 5 is the first comment, and row 1 of Group 1 is its second record.
            grid(5, 1).Value = "great; loud"
            combo.SelectedIndex = 1
            combo.SelectedIndex = 0
            ' After switching away and back the edit survives, with its semicolon turned into a
            ' space, which gives two spaces in a row.
            Assert.Equal("great  loud", grid(5, 1).Value)
            combo.SelectedIndex = 1
            ' Group 0 is shown now, so this edits its only record's comment; Save must then write
            ' the edits of both groups.
            grid(5, 0).Value = "better"
            ClickWithFile(p, "ViewEval_SaveBtn", saved)

            ClickWithFile(p, "ViewEval_OpenBtn", saved)
            Assert.Equal(Talks.Skip(1).Take(3).Select(Function(l) l.Replace("great", "great  loud")).ToArray, Records(p))
            combo.SelectedIndex = 1
            Assert.Equal({"3/3/2024 11:00 AM;Cy;Intro;T-01;4;better"}, Records(p))
        Finally
            p.Close() : p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ExportWritesTheShownGroupAsCsv()
        Dim csv As String = Path.Combine(NewFolder(), "talks.csv")
        Dim p As Player = OpenPlayer("ViewEval")
        Try
            ' The commas in the title and the comment would split CSV fields.
            ClickWithFile(p, "ViewEval_OpenBtn", WriteEvl({Talks(0), "3/1/2024 10:00 AM;Ann;Intro, part 1;T-01;3;clear, short;4;ok", "end"}))
            ClickWithFile(p, "ViewEval_ExportBtn", csv)

            ' The header names the four fixed columns, then each aspect followed by a Comments
            ' column. Every line ends in a comma and a bare carriage return, and commas inside
            ' values have become spaces.
            Assert.Equal("Date Time,Evaluator,Title,ID,Technical Content,Comments1,Presentation Clarity,Comments2," & vbCr &
                         "3/1/2024 10:00 AM,Ann,Intro  part 1,T-01,3,clear  short,4,ok," & vbCr, File.ReadAllText(csv))
        Finally
            p.Close() : p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub MarkThatIsNotAWholeNumberStopsSummarySaveAndExport()
        Dim dir As String = NewFolder()
        Dim texts As New List(Of String)
        Dim p As Player = OpenPlayer("ViewEval")
        Try
            ' Evaluator already chosen, so opening builds the summary once (one warning).
            CType(Member(p, "ViewEval_EvaluatorRB"), RadioButton).PerformClick()
            CloseMessageBox(texts)
            ClickWithFile(p, "ViewEval_OpenBtn", WriteEvl({Talks(0), "3/1/2024 10:00 AM;Ann;Intro;T-01;3.5;clear;4;ok", "end"}))
            ' Only the two header rows remain, because the 3.5 mark stops the summary body.
            Assert.Equal(2, CType(Member(p, "ViewEval_EvalSummary"), DataGridView).Rows.Count)

            CloseMessageBox(texts)
            ClickWithFile(p, "ViewEval_SaveBtn", Path.Combine(dir, "saved.evl"))
            CloseMessageBox(texts)
            ClickWithFile(p, "ViewEval_ExportBtn", Path.Combine(dir, "talks.csv"))

            ' Open, Save and Export each show the same warning once, and neither Save nor Export
            ' wrote a file.
            Assert.Equal(Enumerable.Repeat("The value 3.5 is not a number. Please change it and try again.", 3), texts)
            Assert.Empty(Directory.GetFiles(dir))
        Finally
            p.Close() : p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub MarksOutsideZeroToFiveAreClamped()
        Dim saved As String = Path.Combine(NewFolder(), "saved.evl")
        Dim p As Player = OpenPlayer("ViewEval")
        Try
            ClickWithFile(p, "ViewEval_OpenBtn", WriteEvl({Talks(0), "3/1/2024 10:00 AM;Ann;Intro;T-01;7;clear;-2;ok", "end"}))
            ' The summary counts 7 as 5 and -2 as 0, and Save writes the clamped marks.
            Assert.Equal("1 5 5 5 0 0 0 0 0", Summary(p)("Ann"))

            ClickWithFile(p, "ViewEval_SaveBtn", saved)
            Assert.Equal({Talks(0), "3/1/2024 10:00 AM;Ann;Intro;T-01;5;clear;0;ok", "end"}, File.ReadAllLines(saved))
        Finally
            p.Close() : p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub StatisticsOfAnEmptyAndAOneItemList()
        Dim p As New Player
        Try
            ' With no values, Min and Max give -1 and Average and StandardDeviation give 0. With
            ' the single value 3, Min, Max and Average give 3 and the deviation is 0.
            Assert.Equal(-1, p.Min())
            Assert.Equal(-1, p.Max())
            Assert.Equal(0.0, CallPrivate(p, "Average", CObj(New Object() {})))
            Assert.Equal(0.0, p.StandardDeviation(New Object() {}, 0))
            Assert.Equal(3, p.Min(3))
            Assert.Equal(3, p.Max(3))
            Assert.Equal(3.0, CallPrivate(p, "Average", CObj(New Object() {3})))
            Assert.Equal(0.0, p.StandardDeviation(New Object() {3}, 3))
        Finally
            p.Dispose()
        End Try
    End Sub

End Class
