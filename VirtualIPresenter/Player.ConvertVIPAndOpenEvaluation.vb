Imports office = Microsoft.Office.Interop.PowerPoint

Imports System.IO


Partial Public Class Player
    Inherits System.Windows.Forms.Form

#Region "Mobil Page"

    ''' <summary>
    ''' Configures the encoder and starts recording. Video is a screen capture cropped to the area
    ''' of Mobil_PreviewBox, and audio comes from the device picked in AudioDeviceCombo. Output goes
    ''' to recFiledir + tmpRecFile. Saving happens later, in Encoder_OnStateChange, once the encoder
    ''' reports it has stopped. Any exception propagates to Mobile_OpenVIPFile, whose catch block
    ''' undoes the page setup.
    ''' </summary>
    Private Sub StartRecording(ByVal audioFileName As String)
        'Get the audio device name
        Dim deviceName As String = AudioDeviceCombo.SelectedItem

        If deviceName = "Default" Then
            deviceName = "Default_Audio_Device"
        End If



        'Disable combo
        AudioDeviceCombo.Enabled = False
        ' Both combos stay disabled while recording; initMobilePage re-enables them after the
        ' encoder stops or when stopping throws, and Mobile_OpenVIPFile when starting throws.
        UserInputPinCombo.Enabled = False


        EncoderVidSrc.SetInput("ScreenCap://ScreenCapture1", "", "")

        EncoderAudSrc.SetInput("Device://" + deviceName, "", "")

        ' The profile must be assigned to the source group before Start; it is looked up by
        ' whatever getSelectedProfile returns.
        EncoderSrcGrp.Profile = EncoderProColl.Item(getSelectedProfile())
        
        Dim encoderFile As WMEncoderLib.IWMEncFile = WMVEncoder.File
        ' The recording goes to a fixed temporary path; Encoder_OnStateChange copies it to the
        ' user's chosen file and then deletes it.
        encoderFile.LocalFileName = recFiledir + tmpRecFile

        Dim winRect As RECT
        Dim winHwnd As IntPtr = Mobil_PreviewBox.Handle

        ' GetWindowRect fills winRect with the preview box's screen coordinates, and every crop
        ' margin below is derived from them.
        GetWindowRect(winHwnd.ToInt32, winRect)


        ' The source covers the full screen_width by screen_height area; the four margins then cut
        ' it down to the preview box.
        EncoderVidSrc.Height = screen_height
        EncoderVidSrc.Width = screen_width


        ' Each margin is the distance from a screen edge to the matching box edge, and an odd
        ' margin is raised by one to make it even. Example: a screen height of 768 and a box
        ' bottom of 601 give 167, which becomes 168, so one extra row is cut rather than kept.
        EncoderVidSrc.CroppingBottomMargin = screen_height - winRect.Bottom
        If EncoderVidSrc.CroppingBottomMargin Mod 2 > 0 Then
            EncoderVidSrc.CroppingBottomMargin = EncoderVidSrc.CroppingBottomMargin + 1
        End If


        ' The top and left margins are the box's own screen coordinates; for example, Top 101
        ' becomes 102.
        EncoderVidSrc.CroppingTopMargin = winRect.Top
        If EncoderVidSrc.CroppingTopMargin Mod 2 > 0 Then
            EncoderVidSrc.CroppingTopMargin = EncoderVidSrc.CroppingTopMargin + 1
        End If

        EncoderVidSrc.CroppingLeftMargin = winRect.Left
        If EncoderVidSrc.CroppingLeftMargin Mod 2 > 0 Then
            EncoderVidSrc.CroppingLeftMargin = EncoderVidSrc.CroppingLeftMargin + 1
        End If

        ' Example: width 1024 with box right edge 900 gives 124, which is already even and stays
        ' as it is.
        EncoderVidSrc.CroppingRightMargin = screen_width - winRect.Right
        If EncoderVidSrc.CroppingRightMargin Mod 2 > 0 Then
            EncoderVidSrc.CroppingRightMargin = EncoderVidSrc.CroppingRightMargin + 1
        End If

        'here -- setting CROP
        EncoderVidSrc.CroppingMode = WMEncoderLib.WMENC_CROPPING_MODE.WMENC_CROPPING_ABSOLUTE

        ' Recording then runs until Mobil_Stop_Click calls Stop.
        WMVEncoder.Start()



    End Sub

    ''' <summary>
    ''' Returns the recording page to idle: stops and closes the players, closes both presentations,
    ''' re-enables device selection and tab switching, and restores a sizable, non-topmost window
    ''' with the normal cursor. Runs when the encoder reports stopped and when Stop throws.
    ''' </summary>
    Private Sub initMobilePage()
        Mobil_OpenVIPPresBtn.Enabled = True
        StopPlayer(Mobil_AxWindowsMediaPlayer, Mobil_Duration, Mobil_DurationTimer)


        Mobil_AxWindowsMediaPlayer.close()

        oPPTPres.Close()
        oPPTPresPreview.Close()
        Mobil_PreviewPlayer.close()



        AudioDeviceCombo.Enabled = True
        UserInputPinCombo.Enabled = True

        ' Undoes the topmost, borderless and tab-lock states set by Mobile_OpenVIPFile.
        Me.TopMost = False

        disableTabSelection = False
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Only the stopped state is handled. The page is reset first, then the user chooses where to
    ''' keep the recording. If the dialog is cancelled, the temporary file is not copied or deleted.
    ''' </summary>
    Private Sub Encoder_OnStateChange(ByVal enumState As WMEncoderLib.WMENC_ENCODER_STATE) Handles WMVEncoder.OnStateChange
        If enumState = WMEncoderLib.WMENC_ENCODER_STATE.WMENC_ENCODER_STOPPED Then
            initMobilePage()

            SaveFileDialog1.Filter = "WMV File|"
            SaveFileDialog1.FileName = ""
            Dim result As Windows.Forms.DialogResult = SaveFileDialog1.ShowDialog()

            If result = Windows.Forms.DialogResult.OK Then
                Dim filePath As String = SaveFileDialog1.FileName
                ' This is a case-insensitive substring test, so "talk" becomes "talk.wmv", while
                ' "talk.WMV.old" already contains ".wmv" and is left unchanged.
                If filePath.ToLower.Contains(".wmv") = False Then
                    filePath = filePath + ".wmv"
                End If

                ' An existing target is deleted first because CopyFile, called without the
                ' overwrite argument, throws when the destination exists.
                If My.Computer.FileSystem.FileExists(filePath) Then
                    My.Computer.FileSystem.DeleteFile(filePath)
                End If
                'move the file to another place
                My.Computer.FileSystem.CopyFile(WMVEncoder.File.LocalFileName, filePath)
                ' Copying and then deleting amounts to a move; if the copy throws, the temporary
                ' file is not deleted.
                My.Computer.FileSystem.DeleteFile(WMVEncoder.File.LocalFileName)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Reads a .vip file and loads the video and presentation it names into the main and preview
    ''' panes. It then reads the timing list, locks the window borderless and topmost, and starts
    ''' recording. Any presentation open on the View page is closed first when its play button is
    ''' enabled.
    ''' </summary>
    Private Sub Mobile_OpenVIPFile()
        If (Me.View_PlayBtn.Enabled) Then
            View_CloseVIP()
        End If

        OpenFile.Filter = "vip File (*.vip)|*.vip"
        OpenFile.FileName = ""

        If ((OpenFile.ShowDialog() = Windows.Forms.DialogResult.OK) And (OpenFile.FileName <> "")) Then

            currentSlide = 0

            Me.TopMost = True

            'open vipFile:
            fileReader = My.Computer.FileSystem.OpenTextFileReader(OpenFile.FileName)
            ' Names in the .vip are joined to the folder of the .vip, backslash included. For
            ' example, "C:\talks\a.vip" gives "C:\talks\", so a first line "a.wmv" becomes
            ' "C:\talks\a.wmv".
            Dim lastIndexOfBackSlash As Integer = OpenFile.FileName.LastIndexOf(Path.DirectorySeparatorChar)
            Dim directoryName As String = OpenFile.FileName
            If (lastIndexOfBackSlash > -1) Then directoryName = directoryName.Substring(0, lastIndexOfBackSlash + 1)

            ' The line order is fixed: the first line names the video and the second the
            ' presentation.
            VideoNameReader = directoryName + fileReader.ReadLine
            PPTNameReader = directoryName + fileReader.ReadLine


            oPPTPres = LoadPPTFile(PPTNameReader, True, Mobil_PPTBox)
            Mobil_AxWindowsMediaPlayer.URL = VideoNameReader
            ' The main player is muted; recorded audio comes from the capture device, and
            ' Mobil_VolumeBar sets only the preview player's volume.
            Mobil_AxWindowsMediaPlayer.settings.mute = True
            Mobil_DurationTimer.Enabled = True

            Mobil_PreviewPlayer.URL = VideoNameReader
            ' The preview pane starts on the presentation, matching Mobil_MixerPPT being checked
            ' below.
            Mobil_PreviewPlayer.Visible = False
            Mobil_PPTPreviewer.Visible = True
            oPPTPresPreview = LoadPPTFile(PPTNameReader, True, Mobil_PPTPreviewer)


            'timereader
            stopIndex = 1
            ' Remaining lines fill TimerReader from index 1 until a line equal to "stop", which is
            ' stored too and ends the list.
            TimerReader(stopIndex) = fileReader.ReadLine
            While TimerReader(stopIndex) <> "stop"
                stopIndex = stopIndex + 1
                TimerReader(stopIndex) = fileReader.ReadLine
            End While
            slidesAdvanced = 0
            ' The reader is closed before recording starts; the catch block closes it again.
            fileReader.Close()

            ' These window and button states persist until initMobilePage or the catch block below
            ' restores them.
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None

            Mobil_StopBtn.Enabled = True
            Mobil_MixerPPT.Checked = True

            disableTabSelection = True
            Mobil_OpenVIPPresBtn.Enabled = False

            ' If recording cannot start, the catch block reverses everything set above.
            ' Presentations are closed only if they loaded, the preview shows the presentation
            ' again, and the window becomes sizable and non-topmost.
            Try
                StartRecording(VideoNameReader)


            Catch ex As Exception
                disableTabSelection = False
                StopPlayer(Mobil_AxWindowsMediaPlayer, Mobil_Duration, Mobil_DurationTimer)
                Mobil_OpenVIPPresBtn.Enabled = True
                AudioDeviceCombo.Enabled = True
                UserInputPinCombo.Enabled = True
                Mobil_StopBtn.Enabled = False

                If (Not oPPTPres Is Nothing) Then oPPTPres.Close()
                If (Not oPPTPresPreview Is Nothing) Then oPPTPresPreview.Close()
                Mobil_PreviewPlayer.close()

                Mobil_PreviewPlayer.Visible = False
                Mobil_PPTPreviewer.Visible = True

                fileReader.Close()
                Me.TopMost = False
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable

            End Try


        End If

    End Sub

    Private Sub Mobil_OpenVIPPres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mobil_OpenVIPPresBtn.Click
        Mobile_OpenVIPFile()
    End Sub


    ''' <summary>
    ''' Stop is only requested here; the save dialog follows from Encoder_OnStateChange when the
    ''' encoder reports it has stopped. If Stop throws, the page is reset directly and nothing is
    ''' saved. The wait cursor stays until initMobilePage restores it.
    ''' </summary>
    Private Sub Mobil_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mobil_StopBtn.Click


        Try
            Me.Cursor = Cursors.WaitCursor
            Mobil_StopBtn.Enabled = False
            Mobil_PreviewPlayer.Visible = False
            Mobil_PPTPreviewer.Visible = True
            WMVEncoder.Stop()

        Catch ex As Exception
            initMobilePage()
        End Try


    End Sub

    ''' <summary>
    ''' Only the newly checked option acts, so the event raised when this option is unchecked does
    ''' nothing; Mobil_MixerVideo_CheckedChanged shows the other pane.
    ''' </summary>
    Private Sub Mobil_MixerPPT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mobil_MixerPPT.CheckedChanged
        If Mobil_MixerPPT.Checked Then
            Mobil_PreviewPlayer.Visible = False
            Mobil_PPTPreviewer.Visible = True
        End If

    End Sub


    Private Sub Mobil_MixerVideo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mobil_MixerVideo.CheckedChanged
        If Mobil_MixerVideo.Checked Then
            Mobil_PreviewPlayer.Visible = True
            Mobil_PPTPreviewer.Visible = False
        End If
    End Sub


    Private Sub Mobil_VolumeBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mobil_VolumeBar.Scroll
        ' Only the preview player is affected; the main player stays muted.
        Mobil_PreviewPlayer.settings.volume = Mobil_VolumeBar.Value
    End Sub


    Private Sub Mobil_DurationTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mobil_DurationTimer.Tick

        DoTimerTick(Mobil_AxWindowsMediaPlayer, True, Mobil_Duration, Mobil_DurationTimer)
    End Sub
#End Region

#Region "View and Analyse Evaluation"

    ''' <summary>
    ''' Parses an .evl file up to a line equal to "end" into headingList and dataList. A line
    ''' starting with a space is a heading that opens a new group, and each other line is a data row
    ''' of the latest group. Selecting index 0 at the end raises SelectedIndexChanged, which builds
    ''' the grid and summary.
    ''' </summary>
    Private Sub openEval()
        Dim line As String = "", heading_index As Integer = 0
        OpenFile.Filter = "Evaluation File (*.evl)|*.evl"
        OpenFile.FileName = ""

        If ((OpenFile.ShowDialog() = Windows.Forms.DialogResult.OK) And (OpenFile.FileName <> "")) Then

            ViewEval_SelectTypesCombo.Items.Clear()
            ' Clearing the data source makes the next SelectedIndexChanged treat the grid as
            ' empty, so rows shown from a previous file are not written back into the new lists.
            ViewEval_SelectTypesCombo.SelectedIndex = -1
            ViewEval_EvalView.DataSource = Nothing

            headingList = New System.Collections.ArrayList()
            dataList = New System.Collections.ArrayList()

            openEvalName = OpenFile.FileName
            fileReader = My.Computer.FileSystem.OpenTextFileReader(openEvalName)
            line = fileReader.ReadLine()

            While (line <> "end")
                If (line.StartsWith(" ")) Then
                    heading_index = headingList.Add(line)
                    dataList.Add(New System.Collections.ArrayList())
                    ' The heading text after its first nine characters is the ";"-separated aspect
                    ' list that SelectedIndexChanged turns into columns.
                    ViewEval_SelectTypesCombo.Items.Add(line.Substring(9))
                Else
                    ' Each heading's row list is created with it, so a heading with no rows keeps an
                    ' empty list. heading_index keeps the index returned by the latest
                    ' headingList.Add, so rows join the most recent heading.
                    Dim temp As System.Collections.ArrayList = CType(dataList.Item(heading_index), System.Collections.ArrayList)
                    temp.Add(line)
                End If
                line = fileReader.ReadLine()
            End While

            fileReader.Close()
            ViewEval_AppendBtn.Enabled = True
            ViewEval_SaveBtn.Enabled = True
            ViewEval_ExportBtn.Enabled = True

            ViewEval_SelectTypesCombo.SelectedIndex = 0


        End If

    End Sub


    Private Sub ViewEval_OpenBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewEval_OpenBtn.Click
        openEval()
    End Sub

    ''' <summary>
    ''' Before showing the new group, writes the grid's rows back into the group shown before, so
    ''' edits survive switching. Each row is rebuilt as ";"-joined cell text. Then a DataTable for
    ''' the selected group is built and the evaluator summary is produced.
    ''' </summary>
    Private Sub ViewEval_SelectTypesCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewEval_SelectTypesCombo.SelectedIndexChanged
        If (ViewEval_SelectTypesCombo.SelectedIndex > -1) Then

            If (ViewEval_EvalView.DataSource Is Nothing) Then
                previousSelectedIndex = 0
            Else
                'save the marks data into list
                Dim i As Integer = 0, j As Integer = 0, value As String
                For i = 0 To ViewEval_EvalView.Rows.Count - 1
                    value = ""
                    For j = 0 To ViewEval_EvalView.Columns.Count - 1
                        Dim v As String = ViewEval_EvalView.Item(j, i).Value.ToString()
                        ' Replacing ";" keeps the field count stable; for example, a comment
                        ' "good; clear" is stored as "good  clear".
                        If (v.IndexOf(";") > -1) Then
                            v = v.Replace(";", " ")
                        End If
                        value = value & v & ";"
                    Next
                    ' The trailing ";" is dropped, and row i of the previous group's list is
                    ' replaced in place, so grid rows and list rows must line up one to one.
                    dataList.Item(previousSelectedIndex)(i) = value.Substring(0, value.Length - 1)
                Next
                ' Updated only after saving, so previousSelectedIndex names the group the grid is
                ' about to show.
                previousSelectedIndex = ViewEval_SelectTypesCombo.SelectedIndex
            End If

            Dim EvalData As New DataTable("Eval")

            'add default columns
            EvalData.Columns.Add("Date Time")
            ' The layout is four fixed columns, then a pair per aspect: its mark followed by
            ' "CommentsN", with N counted from 1. For example, "Voice;Slides" gives Date Time,
            ' Evaluator, Title, ID, Voice, Comments1, Slides, Comments2. BuildEvalSummary relies
            ' on this when it reads marks from index 4 in steps of 2.
            EvalData.Columns.Add("Evaluator")
            EvalData.Columns.Add("Title")
            EvalData.Columns.Add("ID")


            'add aspects column
            Dim index As Integer = 0
            aspects = ViewEval_SelectTypesCombo.SelectedItem.ToString().Split(";")
            While (index < aspects.Length)
                Dim adding_column As String = aspects(index)
                index = index + 1
                EvalData.Columns.Add(adding_column)
                EvalData.Columns.Add("Comments" & index)
            End While

            'add rows into EvalData
            Dim list As System.Collections.ArrayList = CType(dataList.Item(ViewEval_SelectTypesCombo.SelectedIndex), System.Collections.ArrayList)
            index = 0
            While (index < list.Count)
                Dim st As String = list.Item(index).ToString
                ' Split fields fill the columns in order; a row with more fields than columns
                ' makes Rows.Add throw.
                EvalData.Rows.Add(st.Split(";"))
                index = index + 1
            End While

            ViewEval_EvalView.DataSource = EvalData


            ' If the radio was not already checked, this raises its CheckedChanged, which builds
            ' the summary too. The explicit call covers the case where it was already checked.
            ' BuildEvalSummary clears the grid first, so a second build gives the same result.
            ViewEval_EvaluatorRB.Checked = True
            If BuildEvalSummary("Evaluator") Then
                buildSummaryForEvaluator()
            End If

        End If
    End Sub

   
    Private Sub ViewEval_EvaluatorRB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewEval_EvaluatorRB.CheckedChanged
        If (ViewEval_SelectTypesCombo.SelectedIndex > -1) And (ViewEval_EvaluatorRB.Checked = True) Then
            If BuildEvalSummary("Evaluator") Then
                buildSummaryForEvaluator()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Like the evaluator handler, only the radio that becomes checked rebuilds; the one being
    ''' unchecked does nothing.
    ''' </summary>
    Private Sub ViewEval_TitleRB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewEval_TitleRB.CheckedChanged
        If (ViewEval_SelectTypesCombo.SelectedIndex > -1) And (ViewEval_TitleRB.Checked = True) Then
            If BuildEvalSummary("Title") Then
                buildSummaryForTitle()
            End If
        End If

    End Sub

    Private Sub ViewEval_IDRB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewEval_IDRB.CheckedChanged
        If (ViewEval_SelectTypesCombo.SelectedIndex > -1) And (ViewEval_IDRB.Checked = True) Then
            If BuildEvalSummary("ID") Then
                buildSummaryForID()
            End If
        End If

    End Sub

    Private Sub ViewEval_AllRB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewEval_AllRB.CheckedChanged
        If (ViewEval_SelectTypesCombo.SelectedIndex > -1) And (ViewEval_AllRB.Checked = True) Then
            If BuildEvalSummary("All") Then
                buildSummaryForAll()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Resets the summary grid to two header rows over 2 + 4 × aspects columns. It then parses
    ''' every row of the selected group into evaluators, titles, ids and marks, with one list of
    ''' clamped integer marks per row. Returns False on a non-integer mark, any exception or a group
    ''' with no rows, and callers then add no summary rows.
    ''' </summary>
    Private Function BuildEvalSummary(ByVal summaryBy As String) As Boolean
        ViewEval_EvalSummary.Columns.Clear()
        ViewEval_EvalSummary.Rows.Clear()

        ' Example: three aspects give 2 + 12 = 14 columns: the key, Count, then Mean, Min, Max and
        ' Stdev for each aspect.
        Dim merge_col As Integer = 2 + aspects.Length * 4

        Dim i, j, start_column, column_index As Integer
        Dim merged_cell As HMergedCell
        Dim summary_col As DataGridViewColumn

        'add reault column
        For index As Integer = 0 To merge_col - 1
            Dim current_name As String = "col" + index.ToString()
            ViewEval_EvalSummary.Columns.Add(current_name, index.ToString())
            summary_col = ViewEval_EvalSummary.Columns(current_name)
            summary_col.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Next

        'add two rows
        ViewEval_EvalSummary.Rows.Add(2)

        'merge cell (0 to 1, 0)
        start_column = 0
        ' The first two header cells are merged cells whose left and right columns are both their
        ' own column.
        For i = 0 To 1
            For j = start_column To start_column + 1 - 1
                ViewEval_EvalSummary.Rows(0).Cells.Item(j) = New HMergedCell
                merged_cell = ViewEval_EvalSummary.Rows(0).Cells.Item(j)
                merged_cell.LeftColumn = start_column
                merged_cell.RightColumn = start_column + 0
            Next
            start_column = start_column + 1
        Next


        'merge cell (fixed width, 3) 

        start_column = 2
        ' Each aspect's four cells share one LeftColumn and a RightColumn three further on; with
        ' two aspects these spans are 2–5 and 6–9.
        For i = 0 To aspects.Length - 1
            For j = start_column To start_column + 4 - 1
                ViewEval_EvalSummary.Rows(0).Cells.Item(j) = New HMergedCell
                merged_cell = ViewEval_EvalSummary.Rows(0).Cells.Item(j)
                merged_cell.LeftColumn = start_column
                merged_cell.RightColumn = start_column + 3
            Next
            start_column = start_column + 4
        Next

        'fill cell value
        ViewEval_EvalSummary.Rows(0).Cells.Item(0).Value = summaryBy
        ViewEval_EvalSummary.Rows(0).Cells.Item(1).Value = "Count"
        column_index = 2
        ' Each aspect name goes in the first cell of its four-column group, at column 2 + 4 × (i −
        ' 2).
        For i = 2 To aspects.Length + 1
            ViewEval_EvalSummary.Rows(0).Cells.Item(column_index).Value = aspects(i - 2)
            column_index = column_index + 4
        Next

        start_column = 0
        For i = 0 To merge_col - 1
            For j = start_column To start_column + 1 - 1
                ViewEval_EvalSummary.Rows(1).Cells.Item(j) = New HMergedCell
                merged_cell = ViewEval_EvalSummary.Rows(1).Cells.Item(j)
                merged_cell.LeftColumn = start_column
                merged_cell.RightColumn = start_column + 0
            Next
            start_column = start_column + 1
        Next

        j = 2
        ' The condition stops at the start of the last group: with 14 columns, j takes 2, 6 and
        ' 10.
        While (j < merge_col - 3)
            ViewEval_EvalSummary.Rows(1).Cells.Item(j).Value = "Mean"
            ViewEval_EvalSummary.Rows(1).Cells.Item(j + 1).Value = "Min"
            ViewEval_EvalSummary.Rows(1).Cells.Item(j + 2).Value = "Max"
            ViewEval_EvalSummary.Rows(1).Cells.Item(j + 3).Value = "Stdev"
            j = j + 4
        End While

        Dim evaluateList As System.Collections.ArrayList = CType(dataList.Item(ViewEval_SelectTypesCombo.SelectedIndex), System.Collections.ArrayList)
        ' Arrays get one slot per row, since ReDim takes the upper bound Count − 1; an empty group
        ' gives zero-length arrays.
        Dim number As Integer = evaluateList.Count - 1
        ReDim evaluators(number)
        ReDim titles(number)
        ReDim ids(number)
        ReDim all(number)
        marks = New System.Collections.ArrayList()


        Try
            For i = 1 To evaluateList.Count
                Dim data As String() = evaluateList(i - 1).ToString().Split(";")
                ' Fields 1 to 3 are the evaluator, title and ID; field 0, the date and time, takes
                ' no part in the summary.
                evaluators(i - 1) = data(1)
                titles(i - 1) = data(2)
                ids(i - 1) = data(3)
                j = 4

                Dim oneMark As New System.Collections.ArrayList()

                ' Marks sit at fields 4, 6, 8 and so on, skipping the comment fields. Each mark is
                ' clamped to 0..5, so "7" becomes 5 and "-2" becomes 0. A value such as "4.5" or a
                ' blank fails TryParse, shows a warning and returns False.
                While (j < data.Length)
                    Dim current_data As Integer
                    If (Integer.TryParse(data(j), current_data)) Then
                        If (current_data < 0) Then
                            current_data = 0
                        ElseIf (current_data > 5) Then
                            current_data = 5
                        End If

                        ' The clamped value is written back to the grid's table, so it is what
                        ' gets saved when the group is switched.
                        ViewEval_EvalView.Rows(i - 1).Cells(j).Value = current_data
                        oneMark.Add(current_data)

                    Else
                        MessageBox.Show("The value " & data(j) & " is not a number. Please change it and try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return False
                    End If
                    j = j + 2
                End While
                marks.Add(oneMark)
            Next


        Catch

            ' Any other failure, such as a row with fewer than four fields, returns False without
            ' a message, leaving only the header rows.
            Return False

        End Try
           
        summary_col = Nothing

        Return evaluateList.Count > 0


    End Function

    ''' <summary>
    ''' Groups the parsed marks by evaluator in a Hashtable whose value is a list of per-aspect mark
    ''' lists. It then adds one summary row per evaluator with the count, plus mean, min, max and
    ''' standard deviation per aspect. It relies on a successful BuildEvalSummary for evaluators,
    ''' marks and the header rows.
    ''' </summary>
    Private Sub buildSummaryForEvaluator()
        ' Asp title id
        Dim table As New Hashtable()
        Dim marksListByKey As System.Collections.ArrayList


        For i = 0 To evaluators.Length - 1

            ' For a known key, row i's mark for each aspect j is appended to that aspect's list.
            ' Example: evaluator "A" with rows [3,4] and [5,2] ends with the lists [3,5] and
            ' [4,2].
            If (table.ContainsKey(evaluators(i))) Then
                marksListByKey = CType(table.Item(evaluators(i)), System.Collections.ArrayList)
                For j = 0 To aspects.Length - 1
                    CType((marksListByKey(j)), System.Collections.ArrayList).Add(CType(marks.Item(i), System.Collections.ArrayList)(j))
                Next
                ' The lists were already updated in place, so Remove followed by Add stores the
                ' same object again under the same key.
                table.Remove(evaluators(i))
                table.Add(evaluators(i), marksListByKey)


            Else

                'table not contain key
                Dim [each] As New System.Collections.ArrayList()
                For j = 0 To aspects.Length - 1
                    Dim one As New System.Collections.ArrayList()
                    one.Add(CType(marks.Item(i), System.Collections.ArrayList)(j))
                    [each].Add(one)
                Next
                table.Add(evaluators(i), [each])

            End If

        Next

        ' Rows are added after the two header rows, so key i lands in row i + 2; Hashtable order
        ' is unspecified, so keys are not sorted.
        ViewEval_EvalSummary.Rows.Add(table.Count)


        Dim iter As Collections.IEnumerator = table.Keys.GetEnumerator()

        For i = 0 To table.Count - 1
            iter.MoveNext()
            ViewEval_EvalSummary.Rows(i + 2).Cells(0).Value = iter.Current()
            Dim current_each As System.Collections.ArrayList = CType(table.Item(iter.Current), System.Collections.ArrayList)

            ' Count is the length of the first aspect's list, which equals the key's row count
            ' because every row adds one mark per aspect.
            ViewEval_EvalSummary.Rows(i + 2).Cells(1).Value = CType(current_each(0), System.Collections.ArrayList).Count

            Dim j As Integer = 2, k As Integer = 0 'k for each aspects

            ' j steps through the four-column groups and k through the aspects; with two aspects,
            ' j = 2 with k = 0, then j = 6 with k = 1.
            While (j < aspects.Length * 4 + 2)
                Dim col As System.Collections.ArrayList = CType(current_each(k), System.Collections.ArrayList)
                ' The mean is computed once and passed into StandardDeviation.
                Dim Mean As Double = Average(col.ToArray())

                ViewEval_EvalSummary.Rows(i + 2).Cells(j).Value = Mean
                ViewEval_EvalSummary.Rows(i + 2).Cells(j + 1).Value = Min(col.ToArray)
                ViewEval_EvalSummary.Rows(i + 2).Cells(j + 2).Value = Max(col.ToArray)
                ViewEval_EvalSummary.Rows(i + 2).Cells(j + 3).Value = StandardDeviation(col.ToArray, Mean)

                k = k + 1
                j = j + 4
            End While

        Next


    End Sub

    ''' <summary>
    ''' Same grouping and row layout as buildSummaryForEvaluator, keyed by title instead.
    ''' </summary>
    Private Sub buildSummaryForTitle()
        ' Asp title id
        Dim table As New Hashtable()
        Dim marksListByKey As System.Collections.ArrayList


        For i = 0 To titles.Length - 1

            ' Example: two rows titled "Intro" fold into one summary row with Count 2, and each
            ' aspect's statistics are taken over both marks.
            If (table.ContainsKey(titles(i))) Then
                marksListByKey = CType(table.Item(titles(i)), System.Collections.ArrayList)
                For j = 0 To aspects.Length - 1
                    CType((marksListByKey(j)), System.Collections.ArrayList).Add(CType(marks.Item(i), System.Collections.ArrayList)(j))
                Next
                table.Remove(titles(i))
                table.Add(titles(i), marksListByKey)


            Else

                'table not contain key
                Dim [each] As New System.Collections.ArrayList()
                For j = 0 To aspects.Length - 1
                    Dim one As New System.Collections.ArrayList()
                    one.Add(CType(marks.Item(i), System.Collections.ArrayList)(j))
                    [each].Add(one)
                Next
                table.Add(titles(i), [each])

            End If

        Next

        ViewEval_EvalSummary.Rows.Add(table.Count)


        Dim iter As Collections.IEnumerator = table.Keys.GetEnumerator()

        For i = 0 To table.Count - 1
            iter.MoveNext()
            ViewEval_EvalSummary.Rows(i + 2).Cells(0).Value = iter.Current()
            Dim current_each As System.Collections.ArrayList = CType(table.Item(iter.Current), System.Collections.ArrayList)

            ViewEval_EvalSummary.Rows(i + 2).Cells(1).Value = CType(current_each(0), System.Collections.ArrayList).Count

            Dim j As Integer = 2, k As Integer = 0 'k for each aspects

            While (j < aspects.Length * 4 + 2)
                Dim col As System.Collections.ArrayList = CType(current_each(k), System.Collections.ArrayList)
                Dim Mean As Double = Average(col.ToArray())

                ViewEval_EvalSummary.Rows(i + 2).Cells(j).Value = Mean
                ViewEval_EvalSummary.Rows(i + 2).Cells(j + 1).Value = Min(col.ToArray)
                ViewEval_EvalSummary.Rows(i + 2).Cells(j + 2).Value = Max(col.ToArray)
                ViewEval_EvalSummary.Rows(i + 2).Cells(j + 3).Value = StandardDeviation(col.ToArray, Mean)

                k = k + 1
                j = j + 4
            End While

        Next


    End Sub


#End Region

End Class
