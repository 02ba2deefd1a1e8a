' Drives the Set Evaluation tab on a .vip written as seven fixed lines followed by the given
' settings lines, then checks the file that Done leaves behind. ClickDone sets up the message
' catcher before its click and returns the single message. Other tests cover GetEvalGroup's Group
' 4 aspect warnings, the aspect combo's type-ahead, and the criteria dialog. The criteria dialog
' needs a ResourceResolve handler, for its star images, for as long as it is open.
Imports System.Reflection
Imports VirtualIPresenter

''' <summary>
''' The Set Evaluation tab (pick a .vip, evaluation type, title and ID; Done rewrites the .vip) and
''' the Evaluation Criteria dialog.
''' </summary>
Public Class SetEvaluationTests

    ''' <summary>A .vip as StopAndSavePres writes it: names, slide times, stop, title, ID, group.</summary>
    Private Shared Function WriteVip(ByVal ParamArray settings() As String) As String
        Dim vip As String = Path.Combine(NewFolder(), "talk.vip")
        File.WriteAllLines(vip, New String() {"talk.wmv", "talk.ppt", "00:03", "00:07", "stop", "Old title", "ID-1"}.Concat(settings))
        Return vip
    End Function

    ''' <summary>Clicks Done and returns the message box text it shows.</summary>
    Private Shared Function ClickDone(ByVal p As Player) As String
        Dim texts As New List(Of String)
        ' Set up before the click, since the message appears during it; Single insists on exactly
        ' one message.
        CloseMessageBox(texts)
        CType(Member(p, "Eval_DoneBtn"), Button).PerformClick()
        Return texts.Single()
    End Function

    <Fact>
    Public Sub DoneRewritesTheChosenVip()
        Dim vip As String = WriteVip("EvalGroup=Group 3")
        Dim p As Player = OpenPlayer("CreateEval")
        Try
            AnswerFileDialog(vip)
            ' The chosen .vip's title and ID lines fill the two boxes.
            CType(Member(p, "Eval_SelectVIPBtn"), Button).PerformClick()
            Dim title As TextBox = Member(p, "CreateEval_PresTitle"), id As TextBox = Member(p, "CreateEval_PresID")
            Assert.Equal("Old title", title.Text)
            Assert.Equal("ID-1", id.Text)

            title.Text = "New title"
            id.Text = "ID-2"
            CType(Member(p, "EvalGroup1RB"), RadioButton).PerformClick()
            ' The Save Evaluations box is hidden in the designer; the code reads its radio button.
            CType(Member(p, "UploadToWeb"), RadioButton).Checked = True
            Assert.Equal("Evaluation type, title, and ID have been saved to " & vip, ClickDone(p))

            ' The title and ID lines take the new values, and the group line becomes Group 1. The
            ' checked Web button adds a SaveTo line after it.
            Assert.Equal(New String() {"talk.wmv", "talk.ppt", "00:03", "00:07", "stop", "New title", "ID-2", "EvalGroup=Group 1", "SaveTo=Web"}, File.ReadAllLines(vip))
        Finally
            p.Close() : p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DoneAddsAMissingGroupLineWithGroup4AspectsAndReplacesSaveTo()
        Dim vip As String = WriteVip("SaveTo=Web")
        Dim p As Player = OpenPlayer("CreateEval")
        Try
            ' Typing the path into the box works in place of the dialog; Done reads the path from
            ' there.
            CType(Member(p, "EvalVipDirTB"), TextBox).Text = vip
            CType(Member(p, "EvalGroup4RB"), RadioButton).PerformClick()
            ' Combo 3 is left empty.
            CType(Member(p, "CreateEval_TypeX_Combo1"), ComboBox).Text = "Knowledge"
            CType(Member(p, "CreateEval_TypeX_Combo2"), ComboBox).Text = "Pace"
            CType(Member(p, "CreateEval_TypeX_Combo4"), ComboBox).Text = "Slides"
            ClickDone(p)

            ' The existing SaveTo line becomes File in place, since UploadToWeb is not checked.
            ' The group line, missing before, is added after it, and the empty third aspect leaves
            ' two semicolons in a row.
            Assert.Equal(New String() {"SaveTo=File", "EvalGroup=Group 4;Knowledge;Pace;;Slides"}, File.ReadAllLines(vip).Skip(7).ToArray)
        Finally
            p.Close() : p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Group4WithoutAspectsOrWithADuplicateWarnsAndGivesPlainGroup4()
        Dim p As Player = OpenPlayer("CreateEval")
        Try
            CType(Member(p, "EvalGroup4RB"), RadioButton).PerformClick()
            Dim texts As New List(Of String)
            ' Set up before each GetEvalGroup call, because its warning is shown during the call.
            CloseMessageBox(texts)
            Assert.Equal("Group 4", CallPrivate(p, "GetEvalGroup"))

            ' Two combos name the same aspect, so the aspects count as duplicates.
            CType(Member(p, "CreateEval_TypeX_Combo2"), ComboBox).Text = "Knowledge"
            CType(Member(p, "CreateEval_TypeX_Combo3"), ComboBox).Text = "Knowledge"
            CloseMessageBox(texts)
            Assert.Equal("Group 4", CallPrivate(p, "GetEvalGroup"))

            ' Both cases fall back to plain Group 4, and the two warnings arrive in call order.
            Assert.Equal(New String() {"Evaluation aspects for Type 4 have not been specified.", "Evaluation aspects have duplicate values."}, texts.ToArray)
        Finally
            p.Close() : p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DoneWithoutAFileOrWithAVanishedFileWarns()
        Dim vip As String = WriteVip("EvalGroup=Group 3")
        Dim p As Player = OpenPlayer("CreateEval")
        Try
            Assert.Equal("Please select a VIP file first.", ClickDone(p))

            AnswerFileDialog(vip)
            CType(Member(p, "Eval_SelectVIPBtn"), Button).PerformClick()
            ' The path stays in the tab but the file is gone. Done warns as if no file were chosen
            ' and does not create the file again.
            File.Delete(vip)
            Assert.Equal("Please select a VIP file first.", ClickDone(p))
            Assert.False(File.Exists(vip))
        Finally
            p.Close() : p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TypingInAnAspectComboCompletesTheAspect()
        Dim p As Player = OpenPlayer("CreateEval")
        Try
            Dim combo As ComboBox = Member(p, "CreateEval_TypeX_Combo3")
            combo.Focus()
            Dim key As New KeyPressEventArgs("K"c)
            ' The handler is called directly with the key press, as the combo's KeyPress event
            ' would call it.
            CallPrivate(p, "CreateEval_TypeX_Combo3_KeyPress", combo, key)

            ' Handled means the combo does not insert the K itself. The completion after the typed
            ' letter is left selected, so the next key replaces it.
            Assert.True(key.Handled)
            Assert.Equal("Knowledge", combo.Text)
            Assert.Equal("nowledge", combo.SelectedText)
        Finally
            p.Close() : p.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Help > Evaluation Criteria. The dialog reads its star images from the assembly at
    ''' Application.ExecutablePath, which under a test runner is the runner's exe. Mono then asks
    ''' AppDomain.ResourceResolve for the missing resource; the answer here is the program's own
    ''' assembly, the one that path names when the program runs.
    ''' </summary>
    <Fact>
    Public Sub CriteriaDialogShowsMergedHeaderAndRubric()
        Dim program As Assembly = GetType(EvalCriteriaHelp).Assembly
        ' The handler answers every resource request with the program's assembly, whatever name is
        ' asked for.
        Dim resolve As ResolveEventHandler = Function(sender, e) program
        Dim p As Player = OpenPlayer()
        Dim rows As New List(Of DataGridViewRow)
        ' Added only for this test and removed in Finally, so other tests get the default
        ' resolution.
        AddHandler AppDomain.CurrentDomain.ResourceResolve, resolve
        Try
            ' The rows are copied inside the callback before the dialog closes, so the checks can
            ' run after the player is gone.
            WhenShown(Function(f) TypeOf f Is EvalCriteriaHelp, Sub(f)
                                                                    rows.AddRange(CType(f.Controls.Find("Eval_CriteriaDtl", True)(0), DataGridView).Rows.Cast(Of DataGridViewRow))
                                                                    f.Close()
                                                                End Sub)
            CType(Member(p, "Menu_Criteria"), ToolStripMenuItem).PerformClick()
        Finally
            RemoveHandler AppDomain.CurrentDomain.ResourceResolve, resolve
            p.Close() : p.Dispose()
        End Try

        Assert.Equal(7, rows.Count)
        ' Row 0: "Rating" across columns 0-1 (the image column's cell holds the text), "Evaluation
        ' Criteria" once across 2-6.
        Dim rating As HMergedImageCell = rows(0).Cells(1)
        Assert.Equal("Rating", rating.Text)
        ' Cells 0 and 1 both report the span 0 to 1, so Rating covers both the text column and the
        ' image column.
        Assert.Equal({0, 1, 0, 1}, {CType(rows(0).Cells(0), HMergedCell).LeftColumn, CType(rows(0).Cells(0), HMergedCell).RightColumn, rating.LeftColumn, rating.RightColumn})
        For k As Integer = 2 To 6
            Dim cell As HMergedCell = rows(0).Cells(k)
            Assert.Equal({2, 6}, {cell.LeftColumn, cell.RightColumn})
            Assert.Equal(If(k = 2, "Evaluation Criteria", Nothing), CStr(cell.Value))
        Next
        ' Row 1: each criterion in its own column.
        Assert.Equal({"Organization", "Speaking Skills", "Powerpoint Slides", "Knowledge", "Technical Level"}, Enumerable.Range(2, 5).Select(Function(k) CStr(rows(1).Cells(k).Value)).ToArray)
        ' Knowledge's cell ends at its own column 5, unlike row 0's wide span.
        Assert.Equal(5, CType(rows(1).Cells(5), HMergedCell).RightColumn)
        ' Rows 2-6: rating, star image, one sentence per criterion.
        Assert.Equal({"Very Poor", "Poor", "Medium", "Good", "Excellent"}, rows.Skip(2).Select(Function(r) CStr(r.Cells(0).Value)).ToArray)
        Assert.All(rows.Skip(2), Sub(r) Assert.IsAssignableFrom(Of Drawing.Image)(r.Cells(1).Value))
        ' Column 6 is the last criterion, Technical Level, so these five sentences are its rubric
        ' from Very Poor to Excellent.
        Assert.Equal({"No or very poor technical content.", "Low technical level.", "Adequate technical level.", "Technical level above the requirement.", "Technical level significantly above the requirement."}, rows.Skip(2).Select(Function(r) CStr(r.Cells(6).Value)).ToArray)
    End Sub

End Class
