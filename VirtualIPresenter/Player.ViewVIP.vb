Imports Microsoft.Office.Core
Imports System.Web
Imports VolumeMeter
Imports System.Runtime.InteropServices
Imports WMPLib
Imports WMPREVIEWLib

Partial Public Class Player
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Encoder that both recording paths start, in the window and in full screen; it is declared
    ''' WithEvents so the form can receive its events.
    ''' </summary>
    Private WithEvents Create_Preview_Encoder As WMEncoderLib.WMEncoder

    ''' <summary>
    ''' Loads a .vip file chosen by the user and sets up the viewer from it, returning True only
    ''' when a file was picked and read to its end. The file is read in a fixed order: the video
    ''' name, the slide file name, timing lines up to a "stop" line, the title, the ID, then any
    ''' number of lines that are scanned for the evaluation group and the save target. Cancelling
    ''' the dialog leaves every control and field unchanged and returns False.
    ''' </summary>
    Private Function openVIP() As Boolean

        Dim success As Boolean = False

        OpenFile.Filter = "vip File (*.vip)|*.vip"
        OpenFile.FileName = ""
        If OpenFile.ShowDialog = DialogResult.OK And OpenFile.FileName <> "" Then
            ' The slide position restarts at zero for every newly opened file.
            currentSlide = 0
            fileReader = My.Computer.FileSystem.OpenTextFileReader(OpenFile.FileName)
            ' Only the folder part of the chosen path is kept. For example, "C:\talks\demo.vip"
            ' keeps "C:\talks\", so the video and slide names on the first two lines are resolved
            ' relative to the folder of the .vip file.
            Dim directoryName As String = OpenFile.FileName
            Dim idx As Integer = directoryName.LastIndexOf(IO.Path.DirectorySeparatorChar)
            If idx > -1 Then
                directoryName = directoryName.Substring(0, idx + 1)
            End If
            Dim wmvFileNameReader As String = directoryName & fileReader.ReadLine
            PPTNameReader = directoryName & fileReader.ReadLine
            oPPTPres = LoadPPTFile(PPTNameReader, True, View_PPTBox)

            View_AxWindowsMediaPlayer.URL = wmvFileNameReader

            ' Timing lines are stored from index 1 upward. After the loop, stopIndex points at the "stop"
            ' line itself, so entries 1 through stopIndex - 1 hold the real timings.
            stopIndex = 1
            TimerReader(stopIndex) = fileReader.ReadLine
            While TimerReader(stopIndex) <> "stop"
                stopIndex = stopIndex + 1
                TimerReader(stopIndex) = fileReader.ReadLine

            End While
            ' The two lines right after "stop" are the title and ID shown on the form; both are
            ' later copied into every saved evaluation record.
            Lable_vip_title.Text = fileReader.ReadLine
            ID_lable1.Text = fileReader.ReadLine
            ' Every remaining line is checked for both markers, so the group line and the
            ' save-target line may come in either order, and a later match overrides an earlier
            ' one.
            Do Until fileReader.Peek() = -1

                Dim line As String = fileReader.ReadLine
                ' The search runs on the lower-cased line, but the group name is cut from the
                ' original line; this works because ToLower keeps the length, so startIdx is valid
                ' in both. A match can only happen if evalGroupStr itself has no upper-case
                ' letters.
                If line.ToLower.Contains(evalGroupStr) Then
                    Dim startIdx As Integer = line.ToLower.IndexOf(evalGroupStr)
                    Dim group As String = line.Substring(startIdx + evalGroupStr.Length)

                    ' Group names are compared exactly and case-sensitively, so any other text
                    ' falls to Case Else and is ignored unless it contains "Group 4". Each fixed
                    ' group shows its own panel, hides the others and clears its marks and
                    ' comments, so no rating from a previous file carries over.
                    Select Case group
                        Case "Group 0"
                            evaluationGroup = "Group 0"
                            View_EvalGroup1.Visible = False
                            View_EvalGroup2.Visible = False
                            View_EvalGroup3.Visible = False
                            View_EvalGroup4.Visible = False
                            View_EvalGroup0.Visible = True

                            View_EvalGroup0_Mark1.CurrentStarValue = 0
                            View_EvalGroup0_Comments1.Text = ""

                        Case "Group 1"
                            evaluationGroup = "Group 1"
                            View_EvalGroup0.Visible = False
                            View_EvalGroup2.Visible = False
                            View_EvalGroup3.Visible = False
                            View_EvalGroup4.Visible = False
                            View_EvalGroup1.Visible = True

                            View_EvalGroup1_Mark1.CurrentStarValue = 0
                            View_EvalGroup1_Comments1.Text = ""

                            View_EvalGroup1_Mark2.CurrentStarValue = 0
                            View_EvalGroup1_Comments2.Text = ""

                        Case "Group 2"
                            evaluationGroup = "Group 2"
                            View_EvalGroup0.Visible = False
                            View_EvalGroup3.Visible = False
                            View_EvalGroup1.Visible = False
                            View_EvalGroup4.Visible = False
                            View_EvalGroup2.Visible = True

                            View_EvalGroup2_Mark1.CurrentStarValue = 0
                            View_EvalGroup2_Comments1.Text = ""

                            View_EvalGroup2_Mark2.CurrentStarValue = 0
                            View_EvalGroup2_Comments2.Text = ""

                            View_EvalGroup2_Mark3.CurrentStarValue = 0
                            View_EvalGroup2_Comments3.Text = ""

                        Case "Group 3"
                            evaluationGroup = "Group 3"
                            View_EvalGroup0.Visible = False
                            View_EvalGroup2.Visible = False
                            View_EvalGroup1.Visible = False
                            View_EvalGroup4.Visible = False
                            View_EvalGroup3.Visible = True

                            View_EvalGroup3_Mark1.CurrentStarValue = 0
                            View_EvalGroup3_Comments1.Text = ""

                            View_EvalGroup3_Mark2.CurrentStarValue = 0
                            View_EvalGroup3_Comments2.Text = ""

                            View_EvalGroup3_Mark3.CurrentStarValue = 0
                            View_EvalGroup3_Comments3.Text = ""

                            View_EvalGroup3_Mark4.CurrentStarValue = 0
                            View_EvalGroup3_Comments4.Text = ""

                        ' Group 4 carries its own criterion names after the group name, separated
                        ' by semicolons, for example "Group 4;Clarity;Pace;Slides".
                        Case Else
                            If group.Contains("Group 4") Then

                                ' Empty pieces, such as one left by a trailing semicolon, are
                                ' dropped. i only advances when a piece is kept, because Remove
                                ' shifts the later items down one place. Remove takes the first
                                ' equal item, which is the one at i, since every earlier item is
                                ' non-empty.
                                Dim candidate As New ArrayList
                                candidate.AddRange(Split(group, ";"))
                                Dim x As String = ""
                                Dim i As Integer = 0
                                While i < candidate.Count
                                    x = CStr(candidate.Item(i))
                                    If x Is Nothing Or x.Length = 0 Then
                                        candidate.Remove(x)
                                    Else
                                        i = i + 1
                                    End If
                                End While
                                ' n counts the criteria, because item 0 is the group name itself:
                                ' "Group 4;Clarity;Pace;Slides" splits into 4 items, so n = 3.
                                Dim n As Integer = candidate.Count - 1

                                evaluationGroup = "Group 4"
                                View_EvalGroup0.Visible = False
                                View_EvalGroup2.Visible = False
                                View_EvalGroup1.Visible = False
                                View_EvalGroup3.Visible = False
                                View_EvalGroup4.Visible = True

                                ' All four rows are first made visible and cleared; the cases
                                ' below then hide the rows that have no criterion.
                                View_EvalGroup4_Mark1.CurrentStarValue = 0
                                View_EvalGroup4_Mark1.Visible = True
                                View_EvalGroup4_Comments1.Text = ""
                                View_EvalGroup4_Comments1.Visible = True

                                View_EvalGroup4_Mark2.CurrentStarValue = 0
                                View_EvalGroup4_Mark2.Visible = True
                                View_EvalGroup4_Comments2.Text = ""
                                View_EvalGroup4_Comments2.Visible = True

                                View_EvalGroup4_Mark3.CurrentStarValue = 0
                                View_EvalGroup4_Mark3.Visible = True
                                View_EvalGroup4_Comments3.Text = ""
                                View_EvalGroup4_Comments3.Visible = True

                                View_EvalGroup4_Mark4.CurrentStarValue = 0
                                View_EvalGroup4_Mark4.Visible = True
                                View_EvalGroup4_Comments4.Text = ""
                                View_EvalGroup4_Comments4.Visible = True

                                ' n - 1 picks the layout: one criterion uses row 2 only, two use
                                ' rows 2 and 3, three use rows 1 to 3, and four use all rows. In
                                ' the example, n = 3 gives Case 2, so Clarity, Pace and Slides
                                ' label rows 1, 2 and 3 and row 4 is hidden. With no criteria or
                                ' more than four, Case Else leaves all four rows visible and the
                                ' labels unchanged.
                                Select Case n - 1
                                    Case 0
                                        View_EvalGroup4_Label2.Text = CStr(candidate.Item(1))
                                        View_EvalGroup4_Label2.Visible = True

                                        View_EvalGroup4_Label1.Visible = False
                                        View_EvalGroup4_Mark1.Visible = False
                                        View_EvalGroup4_Comments1.Visible = False

                                        View_EvalGroup4_Label3.Visible = False
                                        View_EvalGroup4_Mark3.Visible = False
                                        View_EvalGroup4_Comments3.Visible = False

                                        View_EvalGroup4_Label4.Visible = False
                                        View_EvalGroup4_Mark4.Visible = False
                                        View_EvalGroup4_Comments4.Visible = False

                                    Case 1
                                        View_EvalGroup4_Label2.Text = CStr(candidate.Item(1))
                                        View_EvalGroup4_Label3.Text = CStr(candidate.Item(2))
                                        View_EvalGroup4_Label2.Visible = True
                                        View_EvalGroup4_Label3.Visible = True

                                        View_EvalGroup4_Label1.Visible = False
                                        View_EvalGroup4_Mark1.Visible = False
                                        View_EvalGroup4_Comments1.Visible = False

                                        View_EvalGroup4_Label4.Visible = False
                                        View_EvalGroup4_Mark4.Visible = False
                                        View_EvalGroup4_Comments4.Visible = False

                                    Case 2
                                        View_EvalGroup4_Label1.Text = CStr(candidate.Item(1))
                                        View_EvalGroup4_Label2.Text = CStr(candidate.Item(2))
                                        View_EvalGroup4_Label3.Text = CStr(candidate.Item(3))
                                        View_EvalGroup4_Label1.Visible = True
                                        View_EvalGroup4_Label2.Visible = True
                                        View_EvalGroup4_Label3.Visible = True

                                        View_EvalGroup4_Label4.Visible = False
                                        View_EvalGroup4_Mark4.Visible = False
                                        View_EvalGroup4_Comments4.Visible = False

                                    Case 3
                                        View_EvalGroup4_Label1.Text = CStr(candidate.Item(1))
                                        View_EvalGroup4_Label2.Text = CStr(candidate.Item(2))
                                        View_EvalGroup4_Label3.Text = CStr(candidate.Item(3))
                                        View_EvalGroup4_Label4.Text = CStr(candidate.Item(4))

                                        View_EvalGroup4_Label1.Visible = True
                                        View_EvalGroup4_Label2.Visible = True
                                        View_EvalGroup4_Label3.Visible = True
                                        View_EvalGroup4_Label4.Visible = True

                                    Case Else
                                        'no need to crash and burn -- just don't overload the user

                                End Select
                            End If


                    End Select

                End If

                ' The save-target line decides which button is offered: "File" shows Save and
                ' hides Upload, "Web" does the reverse, and any other value leaves both buttons as
                ' they were.
                If line.ToLower.Contains(saveToStr) Then
                    Dim startIdx As Integer = line.ToLower.IndexOf(saveToStr)
                    Dim where As String = line.Substring(startIdx + saveToStr.Length)
                    If where = "File" Then
                        View_UploadBtn.Visible = False
                        View_SaveBtn.Visible = True
                    ElseIf where = "Web" Then
                        View_SaveBtn.Visible = False
                        View_UploadBtn.Visible = True
                    End If
                End If
            Loop

            ' The running total is reset for the new file, and the reader is closed only after the
            ' last line has been consumed.
            View_TotalMarksLabel.Text = "0"
            fileReader.Close()
            slidesAdvanced = 0
            success = True

        End If

        Return success

    End Function

    ''' <summary>
    ''' The play controls, the duration timer and Save are enabled only when a file was really
    ''' loaded; cancelling keeps the previous state.
    ''' </summary>
    Private Sub View_Open_VIP_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles View_OpenVIPPresBtn.Click

        If openVIP() Then
            View_DurationTimer.Enabled = True
            View_PlayBtn.Enabled = True
            View_PauseBtn.Enabled = True
            View_StopBtn.Enabled = True
            View_SaveBtn.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The play, pause and stop buttons delegate to shared helpers, passing this view's player and,
    ''' where needed, its timer, duration label and play bar.
    ''' </summary>
    Private Sub View_PlayBtn_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles View_PlayBtn.Click

        ResumePlayer(View_AxWindowsMediaPlayer, View_DurationTimer)

    End Sub


    Private Sub View_PauseBtn_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles View_PauseBtn.Click

        PausePlayer(View_AxWindowsMediaPlayer)

    End Sub


    Private Sub View_StopBtn_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles View_StopBtn.Click

        ' Stop also returns the slide show to its first slide so that slides and video restart
        ' together. Any exception, such as one raised when no presentation has been loaded, is
        ' caught and ignored.
        Try

            StopPlayer(View_AxWindowsMediaPlayer, View_Duration, View_DurationTimer, View_PlayBar)

            oPPTPres.SlideShowWindow.View.First()

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Shuts the viewer down before a presentation is opened for recording: playback is stopped,
    ''' the media is released, the presentations are closed and the viewer buttons are disabled.
    ''' Because everything sits in one Try, an exception in an early step skips the later ones,
    ''' including disabling the buttons.
    ''' </summary>
    Private Sub View_CloseVIP()

        Try

            StopPlayer(View_AxWindowsMediaPlayer, View_Duration, View_DurationTimer, View_PlayBar)

            View_AxWindowsMediaPlayer.close()

            closePresentations()

            View_PlayBtn.Enabled = False
            View_PauseBtn.Enabled = False
            View_StopBtn.Enabled = False
            View_SaveBtn.Enabled = False

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' The Windows Media Player volume setting runs from 0 to 100, so the bar value is passed
    ''' straight through and the bar's range has to stay within those limits.
    ''' </summary>
    Private Sub View_VolumeBar_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles View_VolumeBar.Scroll

        View_AxWindowsMediaPlayer.settings.volume = View_VolumeBar.Value

    End Sub

    Private Sub View_DurationTimer_Tick(ByVal sender As System.Object, ByVal e As EventArgs) Handles View_DurationTimer.Tick

        DoTimerTick(View_AxWindowsMediaPlayer, False, View_Duration, View_DurationTimer, View_PlayBar)

    End Sub

    Private Sub View_PlayBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles View_PlayBar.Scroll

        DoPlayBarScroll(View_AxWindowsMediaPlayer, View_PlayBar)

    End Sub

    ''' <summary>
    ''' Adds the current evaluation to an .evl file, grouped by evaluation group. The file is a list
    ''' of header lines, each followed by its records, and it ends with a line reading "end". A
    ''' header is " Group n" with a leading space followed by the criterion labels, for example "
    ''' Group 1;Clarity;Pace". A record holds the date and time, evaluator, title and ID, then one
    ''' mark and comment per criterion, for example "date time;Evaluator;Demo;42;3;Good;4;Too fast".
    ''' </summary>
    Private Sub writeEvalGroupDetailToFile(ByVal fileName As String)

        Dim lineCount As Integer
        Dim curRecCurInfo As String
        Dim curRecComment1 As String = ""
        Dim curRecComment2 As String = ""
        Dim curRecComment3 As String = ""
        Dim curRecComment4 As String = ""
        Dim curRecEvalGroup As String = ""
        Dim i As Integer
        ' Holds the rewritten lines, the existing file plus the inserted record.
        Dim lines As New List(Of String)
        Dim fileExistOld As Boolean
        Dim curStrFromFile As String
        Dim headerFound As Boolean = False
        Dim curDateAndTime As Date = Now


        ' Leading spaces are stripped from the evaluator name; trailing spaces are kept.
        Dim evaluatorName = EvaluatorBox.Text
        While evaluatorName.StartsWith(" ")
            evaluatorName = evaluatorName.Substring(1)
        End While

        ' These are the fields common to every record. The string ends with a semicolon so that
        ' the marks can follow directly.
        curRecCurInfo = curDateAndTime.ToShortDateString & " " & curDateAndTime.ToShortTimeString & ";" & evaluatorName _
                        & ";" & Lable_vip_title.Text & ";" & ID_lable1.Text & ";"


        'adding the evaluation details of the current evaluation group to the evaluation file

        Select Case evaluationGroup

            ' Each case builds the header from its label texts and appends one mark and comment
            ' pair per criterion, in label order. When evaluationGroup matches no case, the header
            ' stays empty and the record holds only the common fields.
            Case "Group 0"
                curRecEvalGroup = " Group 0" & ";" & View_EvalGroup0_Label1.Text
                curRecComment1 = View_EvalGroup0_Comments1.Text
                ' The semicolon separates fields, so semicolons inside a comment are replaced with
                ' spaces: "good;clear" is stored as "good clear".
                If curRecComment1.IndexOf(";") > -1 Then
                    curRecComment1 = curRecComment1.Replace(";", " ")
                End If

                curRecCurInfo = curRecCurInfo & View_EvalGroup0_Mark1.CurrentStarValue & ";" & curRecComment1


            Case "Group 1"
                curRecEvalGroup = " Group 1" & ";" & View_EvalGroup1_Label1.Text & ";" & View_EvalGroup1_Label2.Text
                curRecComment1 = View_EvalGroup1_Comments1.Text
                If curRecComment1.IndexOf(";") > -1 Then
                    curRecComment1 = curRecComment1.Replace(";", " ")
                End If

                curRecComment2 = View_EvalGroup1_Comments2.Text
                If curRecComment2.IndexOf(";") > -1 Then
                    curRecComment2 = curRecComment2.Replace(";", " ")
                End If

                curRecCurInfo = curRecCurInfo & View_EvalGroup1_Mark1.CurrentStarValue & ";" _
                        & curRecComment1 & ";" & View_EvalGroup1_Mark2.CurrentStarValue & ";" & curRecComment2

            Case "Group 2"
                curRecEvalGroup = " Group 2" & ";" & View_EvalGroup2_Label1.Text & ";" & View_EvalGroup2_Label2.Text _
                                             & ";" & View_EvalGroup2_Label3.Text

                curRecComment1 = View_EvalGroup2_Comments1.Text
                If curRecComment1.IndexOf(";") > -1 Then
                    curRecComment1 = curRecComment1.Replace(";", " ")
                End If

                curRecComment2 = View_EvalGroup2_Comments2.Text
                If curRecComment2.IndexOf(";") > -1 Then
                    curRecComment2 = curRecComment2.Replace(";", " ")
                End If

                curRecComment3 = View_EvalGroup2_Comments3.Text
                If curRecComment3.IndexOf(";") > -1 Then
                    curRecComment3 = curRecComment3.Replace(";", " ")
                End If

                curRecCurInfo = curRecCurInfo & View_EvalGroup2_Mark1.CurrentStarValue & ";" & curRecComment1 _
                 & ";" & View_EvalGroup2_Mark2.CurrentStarValue & ";" & curRecComment2 & ";" _
                 & View_EvalGroup2_Mark3.CurrentStarValue & ";" & curRecComment3

            Case "Group 3"
                curRecEvalGroup = " Group 3" & ";" & View_EvalGroup3_Label1.Text & ";" & View_EvalGroup3_Label2.Text _
                                             & ";" & View_EvalGroup3_Label3.Text & ";" & View_EvalGroup3_Label4.Text
                curRecComment1 = View_EvalGroup3_Comments1.Text
                If curRecComment1.IndexOf(";") > -1 Then
                    curRecComment1 = curRecComment1.Replace(";", " ")
                End If

                curRecComment2 = View_EvalGroup3_Comments2.Text
                If curRecComment2.IndexOf(";") > -1 Then
                    curRecComment2 = curRecComment2.Replace(";", " ")
                End If

                curRecComment3 = View_EvalGroup3_Comments3.Text
                If curRecComment3.IndexOf(";") > -1 Then
                    curRecComment3 = curRecComment3.Replace(";", " ")
                End If

                curRecComment4 = View_EvalGroup3_Comments4.Text
                If curRecComment4.IndexOf(";") > -1 Then
                    curRecComment4 = curRecComment4.Replace(";", " ")
                End If

                curRecCurInfo = curRecCurInfo & View_EvalGroup3_Mark1.CurrentStarValue & ";" & curRecComment1 _
                   & ";" & View_EvalGroup3_Mark2.CurrentStarValue & ";" & curRecComment2 & ";" _
                   & View_EvalGroup3_Mark3.CurrentStarValue & ";" & curRecComment3 & ";" _
                   & View_EvalGroup3_Mark4.CurrentStarValue & ";" & curRecComment4

            ' Group 4 always writes all four labels, marks and comments, including rows hidden for
            ' a shorter criterion list, so its records always contain four pairs.
            Case "Group 4"
                curRecEvalGroup = " Group 4" & ";" & View_EvalGroup4_Label1.Text & ";" & View_EvalGroup4_Label2.Text _
                                             & ";" & View_EvalGroup4_Label3.Text & ";" & View_EvalGroup4_Label4.Text
                curRecComment1 = View_EvalGroup4_Comments1.Text
                If curRecComment1.IndexOf(";") > -1 Then
                    curRecComment1 = curRecComment1.Replace(";", " ")
                End If

                curRecComment2 = View_EvalGroup4_Comments2.Text
                If curRecComment2.IndexOf(";") > -1 Then
                    curRecComment2 = curRecComment2.Replace(";", " ")
                End If

                curRecComment3 = View_EvalGroup4_Comments3.Text
                If curRecComment3.IndexOf(";") > -1 Then
                    curRecComment3 = curRecComment3.Replace(";", " ")
                End If

                curRecComment4 = View_EvalGroup4_Comments4.Text
                If curRecComment4.IndexOf(";") > -1 Then
                    curRecComment4 = curRecComment4.Replace(";", " ")
                End If

                curRecCurInfo = curRecCurInfo & View_EvalGroup4_Mark1.CurrentStarValue & ";" & curRecComment1 _
                   & ";" & View_EvalGroup4_Mark2.CurrentStarValue & ";" & curRecComment2 & ";" _
                   & View_EvalGroup4_Mark3.CurrentStarValue & ";" & curRecComment3 & ";" _
                   & View_EvalGroup4_Mark4.CurrentStarValue & ";" & curRecComment4

        End Select



        'create the file only if it does not exist otherwise keep the old data and add the record under its matching group line

        fileExistOld = My.Computer.FileSystem.FileExists(fileName)

        ' For an existing file, lines are copied up to "end". Whenever a line equals the current
        ' header, the new record is inserted right after it, so the newest record sits directly
        ' under its header, above the older ones. A header that appears twice receives the record
        ' twice.
        If fileExistOld Then
            evlfileReader = My.Computer.FileSystem.OpenTextFileReader(fileName)
            Try
                lineCount = 0
                curStrFromFile = evlfileReader.ReadLine
                While curStrFromFile <> "end"
                    lines.Add(curStrFromFile)
                    lineCount = lineCount + 1
                    If curStrFromFile.Equals(curRecEvalGroup) Then
                        headerFound = True
                        lines.Add(curRecCurInfo)
                        lineCount = lineCount + 1
                    End If
                    curStrFromFile = evlfileReader.ReadLine
                End While
            Finally
                evlfileReader.Close()
            End Try


            ' Output goes to SaveFileDialog1.FileName, the same path that View_SaveBtn_Click passes in as
            ' fileName. The whole file is rewritten from the copied lines rather than appended to.
            Dim outputfwriter As New System.IO.StreamWriter(SaveFileDialog1.FileName)
            i = 0
            For i = 0 To lineCount - 1
                outputfwriter.WriteLine(lines(i))
            Next

            ' If no matching header was found, a new header and the record are added just before
            ' the closing "end".
            If Not headerFound Then
                outputfwriter.WriteLine(curRecEvalGroup)
                outputfwriter.WriteLine(curRecCurInfo)
            End If

            outputfwriter.WriteLine("end")
            outputfwriter.Close()
        Else
            ' A new file gets only the header, the record and "end".
            Dim outputfwriter As New System.IO.StreamWriter(SaveFileDialog1.FileName)
            outputfwriter.WriteLine(curRecEvalGroup)
            outputfwriter.WriteLine(curRecCurInfo)
            outputfwriter.WriteLine("end")
            outputfwriter.Close()

        End If

        MessageBox.Show("The evaluation details have been saved to " & fileName, "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' The overwrite prompt is turned off because choosing an existing file merges the new record
    ''' into it instead of discarding its content.
    ''' </summary>
    Private Sub View_SaveBtn_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles View_SaveBtn.Click

        SaveFileDialog1.Filter = "evl File (*.evl)|*.evl"
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.OverwritePrompt = False
        If SaveFileDialog1.ShowDialog = DialogResult.OK And SaveFileDialog1.FileName <> "" Then
            writeEvalGroupDetailToFile(SaveFileDialog1.FileName)
        End If


    End Sub

    ''' <summary>
    ''' For every playback mixer device, selects that device and, when OS equals 1, mutes each of
    ''' its lines named "microphone" (in any case) that supports muting.
    ''' </summary>
    Private Sub initAudioDevicesForCreateRecording()
        Dim allMixers As New WaveLib.AudioMixer.Mixers
        Dim md As WaveLib.AudioMixer.MixerDetail
        For Each md In allMixers.Playback.Devices
            allMixers.Playback.DeviceId = md.DeviceId
            If OS = OSTypes.WindowsXP Then
                For Each ml As WaveLib.AudioMixer.MixerLine In allMixers.Playback.UserLines
                    If ml.ContainsMute And ml.Name.ToLower = "microphone" Then
                        ml.Mute = True
                    End If
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' When the encoder reports that it is starting, the recording timer is switched on and
    ''' m_seconds is reset, so elapsed time counts from the encoder start rather than from the
    ''' button press.
    ''' </summary>
    Private Sub PreviewEncoder_OnStateChange(ByVal enumState As WMEncoderLib.WMENC_ENCODER_STATE) Handles Create_Preview_Encoder.OnStateChange

        If enumState = WMEncoderLib.WMENC_ENCODER_STATE.WMENC_ENCODER_STARTING Then
            Create_DurationTimer.Enabled = True
            m_seconds = 0

            nextTimeSlot = 1
        End If

    End Sub


    ''' <summary>
    ''' Any open viewer presentation is closed first. The chosen slide file loads into PPTBox2, and
    ''' its path is kept in opptfile2, which RecordFullScreen reopens. Recording is allowed only
    ''' after a file has been chosen.
    ''' </summary>
    Private Sub Create_OpenPPTBtn_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Create_OpenPPTBtn.Click

        View_CloseVIP()

        OpenFile.Filter = "PowerPoint Presentation (*.ppt; *.pptx)|*.ppt;*.pptx"
        OpenFile.FileName = ""
        If OpenFile.ShowDialog = DialogResult.OK And OpenFile.FileName <> "" Then
            oPPTPres = LoadPPTFile(OpenFile.FileName, False, PPTBox2)
            opptfile2 = OpenFile.FileName

            Create_RecordBtn.Enabled = True

        End If

    End Sub


    ''' <summary>
    ''' Recording in the window: the slide show returns to its first slide when a presentation is
    ''' loaded, the preview is added to DVColl_Preview, and the encoder starts. Only then is the
    ''' preview drawn into the Create_AxWindowsMediaPlayer window, using the index returned by Add.
    ''' Stop/save and next-slide become available only once recording is under way.
    ''' </summary>
    Private Sub RecordNormalScreen()

        If Not oPPTPres Is Nothing Then oPPTPres.SlideShowWindow.View.First()
        Dim deviceIndex As Long
        deviceIndex = DVColl_Preview.Add(Preview)
        Create_Preview_Encoder.Start()
        Preview.SetViewProperties(deviceIndex, Create_AxWindowsMediaPlayer.Handle.ToInt32)
        Preview.StartView(deviceIndex)

        Create_StopSavePresBtn.Enabled = True
        Create_NextSlideBtn.Enabled = True

    End Sub

    ''' <summary>
    ''' Full-screen recording: closes the viewer, reuses or starts PowerPoint, disables its command
    ''' bars, opens opptfile2 and runs it as a speaker slide show, then starts the encoder and the
    ''' timer. It depends on opptfile2 having been set by Create_OpenPPTBtn_Click.
    ''' </summary>
    Private Sub RecordFullScreen()

        Dim cmdbar As CommandBar

        View_CloseVIP()

        ' When a reference already exists, the running PowerPoint instance is fetched with
        ' GetObject; otherwise a new instance is created.
        If Not oPPTApp Is Nothing Then
            oPPTApp = CType(GetObject(, "PowerPoint.Application"), Microsoft.Office.Interop.PowerPoint.Application)
        Else
            oPPTApp = CType(CreateObject("PowerPoint.Application"), Microsoft.Office.Interop.PowerPoint.Application)
        End If

        For Each cmdbar In oPPTApp.CommandBars
            cmdbar.Enabled = False
        Next cmdbar

        ' The Open arguments make the copy read-only, not untitled and without a document window,
        ' so only the slide show window appears.
        oPPTPres = oPPTApp.Presentations.Open(opptfile2, MsoTriState.msoTrue, MsoTriState.msoFalse, MsoTriState.msoFalse)
        oPPTPres.SlideShowSettings.ShowType = Microsoft.Office.Interop.PowerPoint.PpSlideShowType.ppShowTypeSpeaker
        ' Unlike RecordNormalScreen, this path leaves the stop-and-save button disabled during the
        ' full-screen run.
        Create_StopSavePresBtn.Enabled = False

        ' The counter is reset here, before the show runs, as well as in
        ' PreviewEncoder_OnStateChange.
        m_seconds = 0
        nextTimeSlot = 1

        ' Run starts the show. The pointer is hidden and keyboard accelerators are turned off, so
        ' shortcut keys do not act on the show while it is being recorded.
        Dim view As Microsoft.Office.Interop.PowerPoint.SlideShowView = oPPTPres.SlideShowSettings.Run.View
        view.PointerType = Microsoft.Office.Interop.PowerPoint.PpSlideShowPointerType.ppSlideShowPointerAlwaysHidden
        view.AcceleratorsEnabled = MsoTriState.msoFalse

        Create_Preview_Encoder.Start() 'to start capturing the voice and sound if any
        Create_DurationTimer.Enabled = True
        Create_DurationTimer.Start()

        ' The flag is set only after the show, the encoder and the timer have all been started.
        isFullScreen = True

    End Sub
End Class
