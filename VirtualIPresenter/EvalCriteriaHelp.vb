''' <summary>
''' Fills the read-only grid with a rating rubric when the form loads. BuildEvalSummary recreates
''' seven columns and two header rows. The load handler then appends five score rows, swaps the
''' second column for an image column, and writes one text and star image per score. Column 0 holds
''' the score name, column 1 the star image, and columns 2 to 6 the five criteria areas. The load
''' handler relies on BuildEvalSummary leaving exactly two rows, since its row indexes and array
''' offsets start from that count.
''' </summary>
Public Class EvalCriteriaHelp
    ''' <summary>
    ''' Clears existing columns and rows first, so a second call rebuilds the grid instead of
    ''' appending to it.
    ''' </summary>
    Private Function BuildEvalSummary() As Boolean

        Eval_CriteriaDtl.Columns.Clear()
        Eval_CriteriaDtl.Rows.Clear()

        'first create seven columns
        Dim colnum As Integer
        colnum = 0
        Dim i, j As Integer
        Dim colname As String

        ' Seven columns named col0 to col6, with their index as header text; sorting is turned off
        ' so rows keep the order they are written in.
        For i = 0 To 6
            colname = "col" & colnum.ToString
            Eval_CriteriaDtl.Columns.Add(colname, colnum.ToString)

            Dim col As DataGridViewColumn
            col = Eval_CriteriaDtl.Columns(colname)
            col.SortMode = DataGridViewColumnSortMode.NotSortable

            colnum = colnum + 1

        Next i

        'now lets create two rows
        Eval_CriteriaDtl.Rows.Add(2)
        Dim m As Integer
        m = 0

        ' In the first row, cell 0 gets LeftColumn 0 and RightColumn 1, and cells 2 to 6 each get
        ' LeftColumn 2 and RightColumn 6, so every cell in a span carries the same bounds.
        Eval_CriteriaDtl.Rows(0).Cells(0) = New HMergedCell()
        Dim mc As HMergedCell
        mc = Eval_CriteriaDtl.Rows(0).Cells(0)
        mc.LeftColumn = m
        mc.RightColumn = m + 1
        m = 2

        For j = m To m + 5 - 1
            Eval_CriteriaDtl.Rows(0).Cells(j) = New HMergedCell()
            mc = Eval_CriteriaDtl.Rows(0).Cells(j)
            mc.LeftColumn = m
            mc.RightColumn = m + 4

        Next j

        'lets add a header

        Eval_CriteriaDtl.Rows(0).Cells(2).Value = "Evaluation Criteria"

        'lets add the criteria areas
        m = 0
        colnum = 0
        Dim k As Integer

        ' In the second row each cell k from 0 to 6 gets LeftColumn and RightColumn both equal to
        ' k; the inner loop runs once per pass.
        For j = 0 To 6
            For k = m To m + 1 - 1

                Eval_CriteriaDtl.Rows(1).Cells(k) = New HMergedCell()
                mc = Eval_CriteriaDtl.Rows(1).Cells(k)
                mc.LeftColumn = m
                mc.RightColumn = m + 0
            Next
            m = m + 1
            colnum = colnum + 1

        Next j

        Eval_CriteriaDtl.Rows(1).Cells(2).Value = "Organization"
        Eval_CriteriaDtl.Rows(1).Cells(3).Value = "Speaking Skills"
        Eval_CriteriaDtl.Rows(1).Cells(4).Value = "Powerpoint Slides"
        Eval_CriteriaDtl.Rows(1).Cells(5).Value = "Knowledge"
        Eval_CriteriaDtl.Rows(1).Cells(6).Value = "Technical Level"

    End Function

    Private Sub EvalCriteriaHelp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim i As Integer
        i = 0

        BuildEvalSummary()
        ' With the two header rows this gives seven rows; the designer disallows the user's new
        ' row, so Rows.Count is 7 and the fill loop runs for indexes 2 to 6.
        Eval_CriteriaDtl.Rows.Add(5)

        Dim star_ratings() As String = {"Very Poor", "Poor", "Medium", "Good", "Excellent"}

        Dim organization_ratings() As String = {"The presentation does not have a logical sequence.", "It is difficult to follow " & _
       "the presentation because the information is presented in an illogical or disjointed sequence.", "The information is " & _
       "presented in a logical sequence.", "The information is presented in a logical sequence that is easy to follow.", _
       "The information is presenetd in a logical, easy to follow sequence and is well introduced and concluded."}

        Dim speaking_skills_ratings() As String = {"It is extremely difficult to understand anything the presenter is saying.", "It is difficult " & _
       "to hear or understand what the presenter is saying.", "The presenter can be understood.", "The presenter is easily understood and " & _
       "speaks well.", "The presenter is easily understood, speaks well, and is interesting to listen to."}

        Dim powerpoint_slides_ratings() As String = {"Powerpoint slides very hard to follow and hinder the presentation.", "Powerpoint slides " & _
       "are hard to follow (or see) or are only used as a prompt for the presenter.", "Powerpoint slides are clear and enhance the presentation.", _
       "Powerpoint slides are clear, uncluttered, and enhance the presentation.", "Powerpoint slides are insightful and reinforce the presentation."}

        Dim knowledge_ratings() As String = {"The presenter shows lack of basic understanding of the information.", "The presenter demonstrates " & _
       "a basic understanding of the information.", "The presenter demonstrates a good understanding of the information.", "The presenter demonstrates " & _
       "a very good understanding of the information.", "The presenter demonstrates an insightful understanding of the information."}

        Dim technical_level_ratings() As String = {"No or very poor technical content.", "Low technical level.", "Adequate technical level.", _
                    "Technical level above the requirement.", "Technical level significantly above the requirement."}

        Dim curr As Reflection.Assembly
        ' A resource name that is not found makes GetManifestResourceStream return Nothing, and
        ' Image.FromStream then throws, aborting the load.
        curr = Reflection.Assembly.LoadFrom(Application.ExecutablePath)


        Dim star_imgs() As Image = {Image.FromStream(curr.GetManifestResourceStream( _
                        "VirtualIPresenter.b_star1.png")), _
                         Image.FromStream(curr.GetManifestResourceStream("VirtualIPresenter.b_star2_a.png")), _
                        Image.FromStream(curr.GetManifestResourceStream("VirtualIPresenter.b_star3.png")), _
                         Image.FromStream(curr.GetManifestResourceStream("VirtualIPresenter.b_star4.png")), _
                        Image.FromStream(curr.GetManifestResourceStream("VirtualIPresenter.b_star5.png"))}

        ' col1 is replaced by an image column at the same index so column 1 can hold the star
        ' images. Its cells are HMergedImageCell; those in rows 0 and 1 get LeftColumn 0 and
        ' RightColumn 1, the same bounds as row 0 cell 0.
        Eval_CriteriaDtl.Columns.Remove("col1")
        Dim newCol As New DataGridViewImageColumn
        newCol.CellTemplate = New HMergedImageCell()

        Eval_CriteriaDtl.Columns.Insert(1, newCol) 'Insert an image column for the stars

        Dim ImgCell As HMergedImageCell
        ImgCell = Eval_CriteriaDtl.Rows(0).Cells(1)
        ImgCell.Text = "Rating"
        ImgCell.LeftColumn = 0
        ImgCell.RightColumn = 1

        Dim ImgCell1 As HMergedImageCell
        ImgCell1 = Eval_CriteriaDtl.Rows(1).Cells(1)
        ImgCell1.LeftColumn = 0
        ImgCell1.RightColumn = 1

        ' Row i takes entry i - 2 of every array, ordered worst to best; for example row 2 gets
        ' "Very Poor", the first image and each criterion's first sentence. More than seven rows
        ' would index past the five-entry arrays.
        For i = 2 To Eval_CriteriaDtl.Rows.Count - 1
            Eval_CriteriaDtl.Rows(i).Cells(0).Value = star_ratings(i - 2)
            Eval_CriteriaDtl.Rows(i).Cells(1).Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            Eval_CriteriaDtl.Rows(i).Cells(1).Value = star_imgs(i - 2)

            Eval_CriteriaDtl.Rows(i).Cells(2).Value = organization_ratings(i - 2)
            Eval_CriteriaDtl.Rows(i).Cells(3).Value = speaking_skills_ratings(i - 2)
            Eval_CriteriaDtl.Rows(i).Cells(4).Value = powerpoint_slides_ratings(i - 2)
            Eval_CriteriaDtl.Rows(i).Cells(5).Value = knowledge_ratings(i - 2)
            Eval_CriteriaDtl.Rows(i).Cells(6).Value = technical_level_ratings(i - 2)

        Next i


    End Sub


End Class
