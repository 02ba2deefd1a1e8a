Imports System
Imports System.Reflection
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Resources
Imports System.IO
Imports System.Text
Imports System.Media
Imports Microsoft.Office.Interop.PowerPoint
Imports Microsoft.Office.Core
Imports System.Windows.Forms
Imports WMEncoderLib
Imports WMPREVIEWLib
Imports WaveLib
Imports WaveLib.AudioMixer
Imports VolumeMeter
Imports System.Collections.Generic

Partial Public Class Player
    Inherits Form

    '******************************************************************************
    'Record Button - Start Recording
    '******************************************************************************
    Private Sub Create_RecordBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Create_RecordBtn.Click
        ' The timer is stopped before the save dialog opens so it does not keep advancing
        ' m_seconds while the user picks a name. With a 1000 ms interval, each Tick adds one to
        ' m_seconds, so m_seconds counts seconds.
        Create_DurationTimer.Stop()

        Create_DurationTimer.Interval = 1000

        SaveFileDialog1.Filter = "ViP File|"
        SaveFileDialog1.FileName = ""
        Dim ReturnVal As DialogResult = SaveFileDialog1.ShowDialog
        If ReturnVal = Windows.Forms.DialogResult.OK Then
            ' The chosen path becomes VIPfilenameBase. StopAndSavePres later builds the .vip, deck
            ' and .wmv paths from this base name.
            VIPfilenameBase = SaveFileDialog1.FileName
            ' The last four characters are dropped when the name ends with ".vip". For example,
            ' "C:\talks\demo.vip" becomes "C:\talks\demo".
            If VIPfilenameBase.ToLower.EndsWith(".vip") Then
                VIPfilenameBase = VIPfilenameBase.Substring(0, VIPfilenameBase.Length - 4)
            End If

            Try
                ' The Create_FullScreen check box decides which recording routine starts the
                ' capture.
                If Create_FullScreen.Checked Then
                    RecordFullScreen()
                Else
                    RecordNormalScreen()
                End If

                ' Once recording has started, these buttons stay off. Setting disableTabSelection
                ' makes cancelTabSelection block tab changes until StopAndSavePres clears the
                ' flag.
                Create_OpenPPTBtn.Enabled = False 'cannot change presentation during a recording

                Create_RecordBtn.Enabled = False      'don't allow them to record again

                Create_StopPreviewVidBtn.Enabled = False

                disableTabSelection = True

            Catch ex As Exception
                ' If starting fails, only the source pickers and the preview button come back. The
                ' user must preview again before opening a presentation or recording.
                MsgBox("An error occurred during the recording. Please try again!", MsgBoxStyle.Critical, APP_NAME)
                cboVideoSource.Enabled = True
                cboAudioSource.Enabled = True
                cboAudioInputLine.Enabled = True
                Create_PreviewVidBtn.Enabled = True
                Create_NextSlideBtn.Enabled = False
                Create_OpenPPTBtn.Enabled = False    'cannot change presentation during a recording
                Create_RecordBtn.Enabled = False     'don't allow them to record again
                Create_StopPreviewVidBtn.Enabled = False
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Resets the Create tab after a save. StopAndSavePres calls it through the worker thread Strt.
    ''' On that thread InvokeRequired is true, so the method calls itself again on the UI thread,
    ''' because controls may only be changed from the thread that created them.
    ''' </summary>
    Private Sub AccessControl()
        If Me.InvokeRequired Then

            Me.Invoke(New MethodInvoker(AddressOf AccessControl))

        Else
            'Back to main thread
            Title_TextBox2.Text = ""
            Create_timeLabel.Text = "00:00"
            cboVideoSource.Enabled = True
            cboAudioSource.Enabled = True
            cboAudioInputLine.Enabled = True
            Create_PreviewVidBtn.Enabled = True
            Create_VolumeMeter.VisualizerOn = False
            ' Strt only runs MyThread1, so once this reset is done the thread has nothing left to
            ' do and is aborted.
            Strt.Abort()
        End If

    End Sub
    ''' <summary>
    ''' Entry point for the Strt thread. It forwards to AccessControl, which moves the work onto the
    ''' UI thread.
    ''' </summary>
    Public Sub MyThread1()
        AccessControl()
    End Sub
    ''' <summary>
    ''' Ends a recording and saves its outputs. The steps run in this order: take the encoder's
    ''' temporary output path, stop the views and encoder, stop the timer, close the presentation
    ''' and player, write the .vip text, copy the slides and video next to it, delete the temporary
    ''' video, then reset the UI on a worker thread. It is called from the stop button and from
    ''' SlideShowEnd in full-screen mode.
    ''' </summary>
    Private Sub StopAndSavePres()
        ' Without a chosen save name no recording was started, so there is nothing to save.
        If VIPfilenameBase Is Nothing Then
            Exit Sub
        End If
        Try
            ' The temporary output path is read first, while the encoder still holds the file
            ' settings made in Create_PreviewVidBtn_Click. This file is copied and then deleted at
            ' the end.
            Dim pathwmvfile As String = Create_Preview_Encoder.File.LocalFileName

            Preview.StopAllViews()

            Create_Preview_Encoder.Stop()
            Create_Preview_Encoder.PrepareToEncode(False)

            Create_DurationTimer.Stop()
            closePresentations()

            Create_AxWindowsMediaPlayer.close()

            Create_Preview_Encoder.Reset()


            ' Recording is over, so switching tabs is allowed again.
            disableTabSelection = False

            Create_StopSavePresBtn.Enabled = False
            Create_NextSlideBtn.Enabled = False

            Dim fso As StreamWriter
            ' The .vip layout is: video name, slides name, one mm:ss line per recorded slide
            ' change, the literal "stop", then title, ID and the EvalGroup line. selectVIPFile and
            ' Eval_DoneBtn_Click find the title and ID by looking for the "stop" marker.
            fso = New StreamWriter(VIPfilenameBase + ".vip")

            ' Only the bare name is written, so the three files are found beside each other. For
            ' example, "C:\talks\demo" gives "demo", which produces the lines "demo.wmv" and
            ' "demo.ppt" (or "demo.pptx", after the deck's own extension).
            Dim idx As Integer = VIPfilenameBase.LastIndexOf(Path.DirectorySeparatorChar)
            Dim name As String = VIPfilenameBase
            If idx > -1 Then
                name = VIPfilenameBase.Substring(idx + 1)
            End If

            fso.WriteLine(name + ".wmv")
            fso.WriteLine(name + Path.GetExtension(opptfile2))

            Dim i As Integer
            Dim timeSec As Integer
            ' Slide times sit in time_vip_arr(1) to time_vip_arr(nextTimeSlot - 1), because
            ' nextTimeSlot is the next free slot. Each value is m_seconds at a slide change; for
            ' example, 75 is written as "01:15" and 3675 as "61:15".
            For i = 1 To nextTimeSlot - 1 Step 1
                timeSec = time_vip_arr(i)
                fso.WriteLine((timeSec \ 60).ToString("00") & ":" & (timeSec Mod 60).ToString("00"))
            Next i
            fso.WriteLine("stop")

            Dim actVIPTitle As String
            actVIPTitle = Title_TextBox2.Text
            ' An empty title is saved as "No title", so the line after the timings and "stop" is
            ' never blank.
            If actVIPTitle = "" Then actVIPTitle = "No title"
            fso.WriteLine(actVIPTitle)        'Need the lable for VIP title
            fso.WriteLine(ID_txt.Text)    'Add ViP ID
            ' The group is written as a fixed "Group 3". Eval_DoneBtn_Click can replace it later.
            fso.WriteLine("EvalGroup=Group 3")
            fso.Close()

            ' opptfile2 is copied as the recording's slides file under the chosen base name,
            ' keeping its extension.
            CopyUnlessSameFile(opptfile2, VIPfilenameBase + Path.GetExtension(opptfile2))

            ' An old video at the target is deleted first, because CopyFile without the overwrite
            ' flag throws when the destination exists.
            If My.Computer.FileSystem.FileExists(VIPfilenameBase + ".wmv") Then
                My.Computer.FileSystem.DeleteFile(VIPfilenameBase + ".wmv")
            End If


            My.Computer.FileSystem.CopyFile(pathwmvfile, VIPfilenameBase + ".wmv")

            ' The temporary video is removed once it is copied, because every preview writes to
            ' the same recFiledir & tmpRecFile path.
            My.Computer.FileSystem.DeleteFile(pathwmvfile)
            ' The UI reset runs on a new thread, and AccessControl moves it back to the UI thread.
            Strt = New Thread(AddressOf MyThread1)
            Strt.Start()

        Catch ex As Exception
            ' On any failure the error is shown and the form goes back to its state before
            ' preview: tabs can be changed, source pickers and the preview button are on, the
            ' presentation is closed, and the other buttons are off.
            MsgBox("An error occurred during the recording. Please try again!", MsgBoxStyle.Critical, APP_NAME)
            disableTabSelection = False
            cboVideoSource.Enabled = True
            cboAudioSource.Enabled = True
            cboAudioInputLine.Enabled = True
            Create_PreviewVidBtn.Enabled = True
            closePresentations()
            Create_NextSlideBtn.Enabled = False
            Create_OpenPPTBtn.Enabled = False    'can change presentation ony if preview is enabled
            Create_RecordBtn.Enabled = False     'don't allow them to record even if the capture has been disabled.
            Create_StopPreviewVidBtn.Enabled = False

        End Try


    End Sub


    '******************************************************************************
    'Record Button - Stop Recording
    '******************************************************************************
    Private Sub Create_StopPresBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Create_StopSavePresBtn.Click
        StopAndSavePres()
    End Sub

    Private Sub Create_ShowPreview_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Create_ShowPreview.CheckedChanged
        ' Show and hide form a radio pair. CheckedChanged fires on both the newly checked and the
        ' newly unchecked button, so each handler acts only when its own button becomes checked.
        If Create_ShowPreview.Checked Then
            Create_AxWindowsMediaPlayer.Visible = True
        End If

    End Sub
    Private Sub Create_HidePreview_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Create_HidePreview.CheckedChanged
        If Create_HidePreview.Checked Then
            Create_AxWindowsMediaPlayer.Visible = False
        End If

    End Sub


    '******************************************************************************
    'Preview Button - Stop Delivery
    '******************************************************************************
    Private Sub stopPreview()
        ' Returns the Create tab to its state before preview: the meter is off, views are stopped,
        ' the encoder is reset and the presentation is closed. Only source selection and preview
        ' stay enabled. It is used by the stop button and when leaving the Create tab.
        Create_VolumeMeter.VisualizerOn = False
        Preview.StopAllViews()
        Create_Preview_Encoder.Reset()
        cboVideoSource.Enabled = True            'can swap video and audio source.
        cboAudioSource.Enabled = True
        cboAudioInputLine.Enabled = True
        Create_PreviewVidBtn.Enabled = True      'can preview
        closePresentations()
        Create_NextSlideBtn.Enabled = False
        Create_OpenPPTBtn.Enabled = False    'can change presentation ony if preview is enabled
        Create_RecordBtn.Enabled = False     'don't allow them to record even if the capture has been disabled.
        Create_StopPreviewVidBtn.Enabled = False
    End Sub
    Private Sub Create_StopPreviewVidBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Create_StopPreviewVidBtn.Click
        stopPreview()
    End Sub

    '******************************************************************************
    'Next Slide Button
    '******************************************************************************
    Private Sub SlideShowEnd(ByVal Wn As Microsoft.Office.Interop.PowerPoint.Presentation) Handles oPPTApp.SlideShowEnd
        ' In full-screen mode the end of the PowerPoint show ends the recording. The flag is
        ' cleared before saving, so a repeated end event does not run StopAndSavePres a second
        ' time.
        If isFullScreen Then
            isFullScreen = False
            StopAndSavePres()
        End If
    End Sub
    Private Sub SlideShowNextSlideBuild(ByVal Wn As Microsoft.Office.Interop.PowerPoint.SlideShowWindow) Handles oPPTApp.SlideShowNextBuild
        If isFullScreen Then
            ' A slide change within 2 seconds of the last recorded one is ignored. For example,
            ' with the last time at 40, a change at 41 gives 41 - 40 = 1 and is skipped, while 42
            ' is recorded. The nextTimeSlot > 1 test keeps the first change from being compared with the
            ' unused slot 0.
            If (nextTimeSlot > 1) And (m_seconds - time_vip_arr(nextTimeSlot - 1) < 2) Then
                Exit Sub
            Else
                time_vip_arr(nextTimeSlot) = m_seconds
                nextTimeSlot = nextTimeSlot + 1
            End If
        Else
            ' Outside full-screen recording this handler records nothing.
            If View_PlayBtn.Enabled And Not IsNothing(oPPTPres) Then

            End If
        End If

    End Sub
    Private Sub SlideShowNextSlide(ByVal Wn As Microsoft.Office.Interop.PowerPoint.SlideShowWindow) Handles oPPTApp.SlideShowNextSlide
        If isFullScreen Then
            ' Unlike SlideShowNextSlideBuild, every slide change is recorded here, with no
            ' 2-second filter.
            time_vip_arr(nextTimeSlot) = m_seconds
            nextTimeSlot = nextTimeSlot + 1
        Else
            If View_PlayBtn.Enabled And Not IsNothing(oPPTPres) Then

            End If
        End If

    End Sub
    Private Sub Create_NextSlideBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Create_NextSlideBtn.Click

        Try
            ' Once the show position is past the last slide, the button turns off and the
            ' presentation closes. Otherwise the show moves on and the time is stored.
            If oPPTPres.SlideShowWindow.View.CurrentShowPosition > oPPTPres.Slides.Count Then
                Create_NextSlideBtn.Enabled = False
                closePresentations()
            Else
                oPPTPres.SlideShowWindow.View.Next()
                ' The time is recorded after Next, using the current m_seconds. Any exception, for
                ' example when no show window exists, is shown.
                time_vip_arr(nextTimeSlot) = m_seconds
                nextTimeSlot = nextTimeSlot + 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, APP_NAME)
        End Try
    End Sub


    '******************************************************************************
    'Preview Button - Init Presentation
    '******************************************************************************
    Private Sub Create_PreviewVidBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Create_PreviewVidBtn.Click
        Create_Preview_Encoder = New WMEncoderLib.WMEncoder

        Preview = New WMEncDataView
        Dim SrcGrpColl_Preview As IWMEncSourceGroupCollection = Create_Preview_Encoder.SourceGroupCollection
        Dim SrcGrp_Preview As IWMEncSourceGroup = SrcGrpColl_Preview.Add("SG_1")
        Dim AudSrc_Preview As IWMEncSource = SrcGrp_Preview.AddSource(WMENC_SOURCE_TYPE.WMENC_AUDIO)
        Dim VidSrc_Preview As IWMEncVideoSource = SrcGrp_Preview.AddSource(WMENC_SOURCE_TYPE.WMENC_VIDEO)
        Dim proColl_Preview As IWMEncProfileCollection = Create_Preview_Encoder.ProfileCollection
        Dim pro_Preview As IWMEncProfile = proColl_Preview.Item(getSelectedProfile)
        Dim meterDeviceName As String

        AudSrc_Preview.SetInput("Device://" & cboAudioSource.SelectedItem, "", "")
        VidSrc_Preview.SetInput("Device://" & cboVideoSource.SelectedItem, "", "")
        SrcGrp_Preview.Profile = pro_Preview

        ' begin preview.
        Create_Preview_Encoder.PrepareToEncode(True)

        initAudioDevicesForCreateRecording()

        For Each meterDeviceName In Create_VolumeMeter.DeviceNames

            ' The meter's device names need not match the encoder's exactly, so a name that equals
            ' or contains the chosen audio source is accepted. If several match, the last one is
            ' used.
            If meterDeviceName = cboAudioSource.SelectedItem Or meterDeviceName.Contains(cboAudioSource.SelectedItem) Then
                Create_VolumeMeter.SelectedDeviceName = meterDeviceName
                Create_VolumeMeter.VisualizerOn = True


            End If
        Next

        ' The video source's plugin draws the capture inside the media player control, using that
        ' control's window handle as its parent.
        PrePreview = VidSrc_Preview.GetSourcePlugin
        PrePreview.SetCaptureParent(Create_AxWindowsMediaPlayer.Handle.ToInt32)
        DVColl_Preview = VidSrc_Preview.PreviewCollection
        Dim file As IWMEncFile = Create_Preview_Encoder.File
        ' The recording is written to this temporary path, and StopAndSavePres copies it to the
        ' chosen name.
        file.LocalFileName = recFiledir & tmpRecFile

        cboVideoSource.Enabled = False            'cannot swap video and audio source, or profile
        cboAudioSource.Enabled = False
        cboAudioInputLine.Enabled = False
        Create_PreviewVidBtn.Enabled = False      'cannot preview
        Create_OpenPPTBtn.Enabled = True          'can change presentation ony if preview is enabled
        Create_StopPreviewVidBtn.Enabled = True   'can stop preview.


        Exit Sub

    End Sub

    '******************************************************************************
    'Record Button - Record timeLabel
    '******************************************************************************
    Private Sub Create_DurationTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Create_DurationTimer.Tick
        ' The label shows m_seconds before it is incremented, so the first tick shows "00:00". A
        ' value of 125 shows as "02:05".
        Create_timeLabel.Text = Date.MinValue.Add(TimeSpan.FromSeconds(m_seconds)).ToString("mm:ss")
        m_seconds = m_seconds + 1
    End Sub


    ''' <summary>
    ''' Returns "Group 1" to "Group 3" for the matching radio button, or "Group 0" when none is
    ''' checked. For Group 4 the four aspect texts are joined with ";", as in "Group 4;A;B;;D". If
    ''' validation fails, a message is shown but plain "Group 4" is still returned.
    ''' </summary>
    Private Function GetEvalGroup() As String
        Dim selectedGroup As String = "Group 0"
        If EvalGroup1RB.Checked Then
            selectedGroup = "Group 1"
        ElseIf EvalGroup2RB.Checked Then
            selectedGroup = "Group 2"
        ElseIf EvalGroup3RB.Checked Then
            selectedGroup = "Group 3"
        ElseIf EvalGroup4RB.Checked Then
            Dim result As String = "Group 4"
            Dim v1 As String = CreateEval_TypeX_Combo1.Text()
            Dim v2 As String = CreateEval_TypeX_Combo2.Text()
            Dim v3 As String = CreateEval_TypeX_Combo3.Text()
            Dim v4 As String = CreateEval_TypeX_Combo4.Text()
            If v1 = "" And v2 = "" And v3 = "" And v4 = "" Then
                MsgBox("Evaluation aspects for Type 4 have not been specified.")
            ElseIf v1 = v2 And Not v1 = "" Or v1 = v3 And Not v1 = "" Or v1 = v4 And Not v1 = "" Or v2 = v3 And Not v2 = "" Or v2 = v4 And Not v2 = "" Or v3 = v4 And Not v3 = "" Then
                MsgBox("Evaluation aspects have duplicate values.")
            Else

                result = result & ";" & v1 & ";" & v2 & ";" & v3 & ";" & v4
            End If

            selectedGroup = result
        End If

        Return selectedGroup
    End Function

    ''' <summary>
    ''' Returns "Web" when UploadToWeb is checked, otherwise "File".
    ''' </summary>
    Private Function GetSaveTo() As String
        Dim result As String = "File"
        If UploadToWeb.Checked Then
            result = "Web"
        End If
        Return result
    End Function

    Private Sub selectVIPFile()
        OpenFile.Filter = "vip File (*.vip)|*.vip"
        OpenFile.FileName = ""
        If OpenFile.ShowDialog = Windows.Forms.DialogResult.OK And Not OpenFile.FileName = "" Then
            EvalVipDirTB.Text = OpenFile.FileName
            evlfileReader = My.Computer.FileSystem.OpenTextFileReader(OpenFile.FileName)

            Dim line As String
            line = evlfileReader.ReadLine
            ' Skips everything up to the "stop" line written by StopAndSavePres. The next two
            ' lines are the title and the ID. Without a "stop" line the loop ends at end of file,
            ' and both reads return Nothing.
            While line IsNot Nothing AndAlso line <> "stop"
                line = evlfileReader.ReadLine
            End While


            CreateEval_PresTitle.Text = evlfileReader.ReadLine()
            CreateEval_PresID.Text = evlfileReader.ReadLine()

            evlfileReader.Close()
        End If
    End Sub

    Private Sub Eval_SelectVIPBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Eval_SelectVIPBtn.Click
        selectVIPFile()
    End Sub

    Private Sub Eval_DoneBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Eval_DoneBtn.Click
        ' Rebuilds the whole .vip in memory, one line at a time. The EvalGroup and SaveTo values
        ' are replaced, and the title and ID after "stop" are swapped for the form's values. The
        ' file is then overwritten.
        Dim newFileContent As String = ""
        Dim targetFile As String = EvalVipDirTB.Text
        If Not targetFile = "" Then

            If Not My.Computer.FileSystem.FileExists(targetFile) Then
                MessageBox.Show("Please select a VIP file first.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim evalGroup As String = GetEvalGroup()
            ' Group 4 without its aspects has been warned about and is not saved.
            If evalGroup = "Group 4" Then Exit Sub
            Dim saveto As String = GetSaveTo()

            Dim line As String
            fileReader = My.Computer.FileSystem.OpenTextFileReader(targetFile)

            While fileReader.Peek <> -1
                'Read a line from the file.
                line = fileReader.ReadLine

                ' The key is searched for in the lowercased line, so evalGroupStr matches only in
                ' its lowercase form. All text after the key is replaced with the new group.
                If line.ToLower.Contains(evalGroupStr) Then
                    Dim idx As Integer = line.ToLower.IndexOf(evalGroupStr)
                    line = line.Replace(line.Substring(idx + evalGroupStr.Length), evalGroup)
                End If

                If line.ToLower.Contains(saveToStr) Then
                    Dim idx As Integer = line.ToLower.IndexOf(saveToStr)
                    line = line.Replace(line.Substring(idx + saveToStr.Length), saveto)
                End If

                'If the file contains any other header lines, just add them
                newFileContent = newFileContent & line & Environment.NewLine

                ' After "stop", the stored title and ID lines are read and thrown away. The form's
                ' title and ID are written in their place, which keeps the layout StopAndSavePres
                ' uses.
                If line.Equals("stop") Then
                    line = fileReader.ReadLine
                    line = CreateEval_PresTitle.Text
                    newFileContent = newFileContent & line & Environment.NewLine
                    line = fileReader.ReadLine
                    line = CreateEval_PresID.Text
                    newFileContent = newFileContent & line & Environment.NewLine
                End If

            End While

            fileReader.Close()
            ' If no line held a key, a new setting line is added, so the file always ends up with
            ' both EvalGroup and SaveTo.
            If Not newFileContent.ToLower.Contains(evalGroupStr) Then
                newFileContent = newFileContent & "EvalGroup=" & evalGroup & Environment.NewLine
            End If
            If Not newFileContent.ToLower.Contains(saveToStr) Then
                newFileContent = newFileContent & "SaveTo=" & saveto & Environment.NewLine
            End If

            'Updating {evaluation group} in the vip file 
            Dim writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(targetFile, False)
            ' The writer was opened with append set to False, so the rebuilt text replaces the old
            ' file. The reader is closed beforehand.
            writer.Write(newFileContent)
            writer.Flush()
            writer.Close()

            MessageBox.Show("Evaluation type, title, and ID have been saved to " & targetFile, "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Please select a VIP file first.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub CreateEval_CriteriaHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateEval_CriteriaHelp.Click
        ' Opens the criteria help as a modal dialog.
        Dim myform As New EvalCriteriaHelp
        myform.ShowDialog()
    End Sub

    '******************************************************************************
    '*Function    : Init encoder - WMEncoder & common encoder settings
    '*Inputs      : no
    '*Description: initialize WMEncoder instances
    '******************************************************************************
    Private Sub InitEncoder()

        ' Creates the recording encoder with one source group, "SG_1", holding audio and video
        ' sources, and keeps the collections in fields. It also sets the display info and a URL
        ' attribute, which are stored as metadata in the output.
        WMVEncoder = New WMEncoder()
        EncoderProColl = WMVEncoder.ProfileCollection
        EncoderSrcGrpColl = WMVEncoder.SourceGroupCollection
        EncoderSrcGrp = EncoderSrcGrpColl.Add("SG_1")
        EncoderAudSrc = EncoderSrcGrp.AddSource(WMENC_SOURCE_TYPE.WMENC_AUDIO)
        EncoderVidSrc = EncoderSrcGrp.AddSource(WMENC_SOURCE_TYPE.WMENC_VIDEO)

        With WMVEncoder.DisplayInfo

            .Author = "Virtual-i Presenter"
            .Copyright = "Zendevan"
            .Description = "Presentation Training"
            .Rating = "Rating"
            .Title = "Presentation Training"

        End With

        With WMVEncoder.Attributes()

            .Add("URL", "http://www.training-app.example/")

        End With

    End Sub


    Private Sub initAudioDevicesForMobileRecording()
        ' If the mixers cannot be created, the user is warned and the method returns, leaving
        ' mMixers as it was.
        Try
            mMixers = New Mixers
        Catch ex As Exception
            MessageBox.Show("There is no audio device pluged into this computer. Please plug in a audio device and restart ViP.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End Try


        ' Mute all lines on the playback mixer device.
        If OS = OSTypes.WindowsXP Then
            For Each md As MixerDetail In mMixers.Playback.Devices

                ' Setting DeviceId changes which device UserLines lists, so each playback device
                ' is chosen before its microphone line is muted.
                mMixers.Playback.DeviceId = md.DeviceId
                For Each l As MixerLine In mMixers.Playback.UserLines
                    If l.ContainsMute And l.Name.ToLower = "microphone" Then
                        l.Mute = True
                    End If
                Next

            Next
        End If

        'When windows 7 is used: 
        '       The default setting (Recording/Stereo Mix) is selected

        'List all recording devices and lines.
        AudioDeviceCombo.Items.Clear()

        ' Lists every recording device and selects one whose name contains "stereo mix".
        For Each md As MixerDetail In mMixers.Recording.Devices

            AudioDeviceCombo.Items.Add(md.MixerName)
            If md.MixerName.ToLower.Contains("stereo mix") Then
                AudioDeviceCombo.SelectedItem = md.MixerName
            End If

        Next

        ' An index below 0 means no stereo mix device was found, so the first device is used
        ' instead.
        If AudioDeviceCombo.SelectedIndex < 0 And AudioDeviceCombo.Items.Count > 0 Then
            AudioDeviceCombo.SelectedIndex = 0
        End If


    End Sub


    Private Sub AudioDeviceCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AudioDeviceCombo.SelectedIndexChanged

        ' Points mMixers.Recording at the device whose name matches the chosen entry. When OS =
        ' OSTypes.WindowsXP, it also lists that device's input lines and preselects a selectable
        ' line whose name contains "mix", falling back to the first line.
        If Not mMixers Is Nothing Then
            UserInputPinCombo.Items.Clear()

            For Each md As MixerDetail In mMixers.Recording.Devices

                If md.MixerName = AudioDeviceCombo.SelectedItem Then
                    mMixers.Recording.DeviceId = md.DeviceId
                End If
            Next


            If OS = OSTypes.WindowsXP Then
                Dim mixLineSelected As Boolean = False
                For Each l As MixerLine In mMixers.Recording.UserLines

                    UserInputPinCombo.Items.Add(l.Name)
                    If l.ContainsSelected And l.Name.ToLower.Contains("mix") Then
                        mixLineSelected = True
                        ' Setting SelectedItem raises UserInputPinCombo_SelectedIndexChanged,
                        ' which then selects that line on the mixer.
                        UserInputPinCombo.SelectedItem = l.Name
                    End If

                Next

                If Not mixLineSelected Then
                    UserInputPinCombo.SelectedIndex = 0
                End If
            End If


        End If

    End Sub
    Private Sub UserInputPinCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserInputPinCombo.SelectedIndexChanged

        If Not mMixers Is Nothing Then
            ' Toggle (select) the new user input line on the recording mixer device.
            For Each l As MixerLine In mMixers.Recording.UserLines

                If l.Name = UserInputPinCombo.SelectedItem Then
                    ' A line is switched on only if it supports selection. Lines without that
                    ' ability are left unchanged.
                    If l.ContainsSelected Then
                        l.Selected = True
                    End If
                End If

            Next
        End If

    End Sub

    Private Sub TabBar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabBar.SelectedIndexChanged
        ' The Create tab warns when no audio or video device is present. The ViP_Convert tab
        ' rebuilds the mixer lists. Any other tab stops a running preview.
        If TabBar.SelectedTab.Name = CreateVIP.Name Then
            If cboAudioSource.Items.Count = 0 Then
                MessageBox.Show("There is no audio device (e.g. microphone) pluged into this computer. Please plug in a audio device and restart ViP.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            If cboVideoSource.Items.Count = 0 Then
                MessageBox.Show("There is no video device (e.g. webcam) pluged into this computer. Please plug in a video device and restart ViP.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf TabBar.SelectedTab.Name = ViP_Convert.Name Then
            initAudioDevicesForMobileRecording()
        Else
            If Create_StopPreviewVidBtn.Enabled Then
                stopPreview()
            End If
        End If

    End Sub

    Private Sub cancelTabSelection(ByVal sender As System.Object, ByVal ev As System.Windows.Forms.TabControlCancelEventArgs) Handles TabBar.Selecting
        ' While a recording runs, tab changes are cancelled so the user cannot leave the Create
        ' tab.
        If disableTabSelection Then ev.Cancel = True
    End Sub

End Class
