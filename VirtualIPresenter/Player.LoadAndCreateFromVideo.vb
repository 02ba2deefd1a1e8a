Imports System
Imports System.IO
Imports System.Runtime.InteropServices


Partial Public Class Player
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Values stored in the OS field; Player_Load tests for Windows7 to collapse the extra
    ''' audio rows of the form.
    ''' </summary>
    Public Enum OSTypes
        WindowsXP = 1
        Windows7 = 2
    End Enum

    ''' <summary>
    ''' Four integer edges in the order Left, Top, Right, Bottom, the same field layout as a
    ''' native window rectangle.
    ''' </summary>
    Public Structure RECT
        Dim Left As Integer
        Dim Top As Integer
        Dim Right As Integer
        Dim Bottom As Integer
    End Structure

    ''' <summary>
    ''' Scans the encoder profile collection and, for each of five known profile names, adds a
    ''' short quality label and records its index and name. Other profiles are skipped, and a
    ''' name found twice would make Hashtable.Add throw. EncoderProColl must already be filled,
    ''' which is why Player_Load calls InitEncoder first.
    ''' </summary>
    Private Sub iniEncoderQualityMenu()
        EncoderQualityTable = New System.Collections.Hashtable
        ComboBox_EncoderProfiles.AutoSize = True
        ' With sorting off the labels keep the order in which their profiles appear in the
        ' collection.
        ComboBox_EncoderProfiles.Sorted = False

        ' Count is read once; with zero profiles the loop body never runs and the combo stays
        ' empty.
        lLength = EncoderProColl.Count

        For i = 0 To lLength - 1

            If (EncoderProColl.Item(i).Name = "Windows Media Video 8 for Dial-up Modems (56 Kbps)") Then
                ComboBox_EncoderProfiles.Items.Add("Low")
                EncoderQualityTable.Add("Low", New Object() {i, "Windows Media Video 8 for Dial-up Modems (56 Kbps)"})
            ElseIf (EncoderProColl.Item(i).Name = "Windows Media Video 8 for Local Area Network (100 Kbps)") Then
                ComboBox_EncoderProfiles.Items.Add("Low-Medium")
                EncoderQualityTable.Add("Low-Medium", New Object() {i, "Windows Media Video 8 for Local Area Network (100 Kbps)"})
            ElseIf (EncoderProColl.Item(i).Name = "Windows Media Video 8 for Color Pocket PCs (150 Kbps)") Then
                ComboBox_EncoderProfiles.Items.Add("Medium")
                EncoderQualityTable.Add("Medium", New Object() {i, "Windows Media Video 8 for Color Pocket PCs (150 Kbps)"})
            ElseIf (EncoderProColl.Item(i).Name = "Windows Media Video 8 for Local Area Network (256 Kbps)") Then
                ComboBox_EncoderProfiles.Items.Add("Medium-High")
                EncoderQualityTable.Add("Medium-High", New Object() {i, "Windows Media Video 8 for Local Area Network (256 Kbps)"})
            ElseIf (EncoderProColl.Item(i).Name = "Windows Media Video 8 for Local Area Network (384 Kbps)") Then
                ComboBox_EncoderProfiles.Items.Add("High")
                EncoderQualityTable.Add("High", New Object() {i, "Windows Media Video 8 for Local Area Network (384 Kbps)"})
                ' "High" becomes the default choice only when its profile exists; otherwise
                ' nothing is selected.
                ComboBox_EncoderProfiles.SelectedItem = "High"
            End If
        Next
    End Sub


    ''' <summary>
    ''' Defaults to Windows7 and only switches to WindowsXP for an NT-family version 5.1, so any
    ''' other version, newer or older, is treated as Windows7.
    ''' </summary>
    Public Sub OS_Version()
        OS = OSTypes.Windows7

        Dim osInfo As OperatingSystem = System.Environment.OSVersion
        If (osInfo.Platform = PlatformID.Win32NT) Then
            '    //Building string: Major.Minor.Build.Revision
            Debug.WriteLine("VIP DEBUG: " + osInfo.Platform.ToString() + " " + osInfo.Version.Major.ToString() + "." + osInfo.Version.Minor.ToString() + " SP" + osInfo.ServicePack)

            ' Windows XP reports 5.1; Windows 7 reports 6.1 and falls through, leaving OS as
            ' Windows7.
            If (osInfo.Version.Major = 5 And osInfo.Version.Minor = 1) Then 'Windows XP
                OS = OSTypes.WindowsXP
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs in a fixed order: OS detection, the trial gate (which may end the app), encoder
    ''' setup, quality menu, capture device lists, then layout changes that depend on OS.
    ''' </summary>
    Private Sub Player_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OS_Version()


        about = New VIP_About

        If Not AppRegistered() Then
            Dim TrialDaysLeft As Integer = TrialPeriodDaysLeft(15)
            ' A negative count means the trial has run out; zero still gets the ordinary trial
            ' dialog.
            If TrialDaysLeft < 0 Then
                Dim expired As New EvalExpireDialog
                expired.ShowDialog()
                ' Cancel ends the app and skips the rest of the load; Yes marks the app
                ' registered; any other result lets loading continue.
                If expired.DialogResult = DialogResult.Cancel Then
                    forceClose = True
                    Application.Exit()
                    Exit Sub
                ElseIf expired.DialogResult = DialogResult.Yes Then
                    AppSetRegistered(True)
                End If
            Else
                ' The about dialog receives the remaining days so it can show trial status.
                about.trialDaysLeft = TrialDaysLeft
                about.isRegistered = False

                VIPTrial.TrialDayLeft.Text = TrialDaysLeft.ToString & " Day(s)"
                VIPTrial.ShowDialog()
                If VIPTrial.DialogResult = DialogResult.Cancel Then
                    forceClose = True
                    Application.Exit()
                    Exit Sub
                ElseIf VIPTrial.DialogResult = DialogResult.Yes Then
                    AppSetRegistered(True)
                End If
            End If
        End If

        Me.Opacity = 100
        ' iniEncoderQualityMenu reads EncoderProColl, so the encoder must be set up before it
        ' runs.
        InitEncoder()
        iniEncoderQualityMenu()

        'Sets the focus on the first available audio source
        Dim WMEnc As New WMEncoderLib.WMEncoder
        ' A separate encoder instance, used here only to list the source plugins installed on
        ' the machine.
        Dim pluginInf As WMEncoderLib.IWMEncPluginInfo
        Dim SrcPluginInfMgr As WMEncoderLib.IWMEncSourcePluginInfoManager
        SrcPluginInfMgr = WMEnc.SourcePluginInfoManager

        Dim ctrlPluginInfoMgr As WMEncoderLib.IWMEncDeviceControlPluginInfoManager
        ctrlPluginInfoMgr = WMEnc.DeviceControlPluginInfoManager

        ' For each device-type plugin that reports resources, its items go to the audio combo
        ' when MediaType is WMENC_AUDIO and to the video combo when it is WMENC_VIDEO.
        For i As Integer = 0 To SrcPluginInfMgr.Count - 1
            pluginInf = SrcPluginInfMgr.Item(i)
            If pluginInf.SchemeType = "DEVICE" And pluginInf.Resources = True Then
                For j = 0 To pluginInf.Count - 1
                    If pluginInf.MediaType = WMEncoderLib.WMENC_SOURCE_TYPE.WMENC_AUDIO Then
                        cboAudioSource.Items.Add(pluginInf.Item(j))
                    End If
                    If pluginInf.MediaType = WMEncoderLib.WMENC_SOURCE_TYPE.WMENC_VIDEO Then
                        cboVideoSource.Items.Add(pluginInf.Item(j))
                    End If
                Next
            End If
        Next


        ' The first device of each kind is preselected; the preview button is enabled only if
        ' at least one video device was found.
        If cboAudioSource.Items.Count > 0 Then cboAudioSource.SelectedIndex = 0
        If cboVideoSource.Items.Count > 0 Then
            cboVideoSource.SelectedIndex = 0
            'Setup only the preview vid browse button
            Create_PreviewVidBtn.Enabled = True
        End If


        ' The input line rows are hidden and the remaining labels and combos move up into
        ' their places, so the form shows no gap.
        If (OS = OSTypes.Windows7) Then
            AudioDeviceLabel.Top = AudioDeviceInputLineLabel.Top
            AudioDeviceInputLineLabel.Visible = False

            AudioDeviceCombo.Top = UserInputPinCombo.Top
            UserInputPinCombo.Visible = False


            'Reposition audio and visual devices in the Create From Live Tab
            VideoSourceLabel.Top = AudioSourceLabel.Top
            cboVideoSource.Top = cboAudioSource.Top

            AudioSourceLabel.Top = AudioInputLineLabel.Top
            AudioInputLineLabel.Visible = False
            cboAudioSource.Top = cboAudioInputLine.Top
            cboAudioInputLine.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Loads the chosen deck into the group box and keeps its path for the later copy; opening
    ''' a video is only enabled once a deck is loaded.
    ''' </summary>
    Private Sub CreateFromVideo_OpenPPTBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreateFromVideo_OpenPPTBtn.Click
        OpenFile.Filter = "PowerPoint Presentation (*.ppt; *.pptx)|*.ppt;*.pptx"
        OpenFile.FileName = ""
        ' Cancelling or an empty name leaves the current deck and button states as they were.
        If (OpenFile.ShowDialog() = DialogResult.OK And OpenFile.FileName <> "") Then

            oPPTPres = LoadPPTFile(OpenFile.FileName, False, CreateFromVideo_PPTBox)
            opptfile2 = OpenFile.FileName
            CreateFromVideo_OpenVideoBtn.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts a timing session: only Next and Stop stay usable, the one-second timer restarts,
    ''' the player gets the file, and the counters are reset.
    ''' </summary>
    Private Sub CreateFromVideo_OpenVideoBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreateFromVideo_OpenVideoBtn.Click
        OpenFile.Filter = "WMV File (*.wmv)|*.wmv"
        OpenFile.FileName = ""
        If (OpenFile.ShowDialog() = DialogResult.OK And OpenFile.FileName <> "") Then
            CreateFromVideo_StopRecBtn.Enabled = True
            CreateFromVideo_NextSlideBtn.Enabled = True
            CreateFromVideo_OpenPPTBtn.Enabled = False
            CreateFromVideo_OpenVideoBtn.Enabled = False

            ' Stopping before starting makes the first tick come a full interval after the
            ' video is chosen.
            CreateFromVideo_DurationTimer.Stop()
            Me.CreateFromVideo_DurationTimer.Interval = 1000
            Me.CreateFromVideo_DurationTimer.Enabled = True
            Me.CreateFromVideo_DurationTimer.Start()
            CreateFromVideo_Player.URL = OpenFile.FileName
            CreateFromVideo_TimeLabel.Enabled = True
            m_seconds = 0

            ' Slide times are stored from slot 1, matching the stop handler's loop.
            nextTimeSlot = 1

            ' Disable Tab selection
            disableTabSelection = True
        End If

    End Sub

    ''' <summary>
    ''' Advances the slide show and records the elapsed second for that change. If the show is
    ''' already past the last slide, the deck is closed and the button disabled instead. Example: a
    ''' click at 42 s with nextTimeSlot = 1 stores time_vip_arr(1) = 42 and makes nextTimeSlot 2.
    ''' Any exception is shown; if it is thrown before the increment, nextTimeSlot stays the same.
    ''' </summary>
    Private Sub CreateFromVideo_NextSlideBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateFromVideo_NextSlideBtn.Click
        Try
            If oPPTPres.SlideShowWindow.View.CurrentShowPosition > oPPTPres.Slides.Count Then
                CreateFromVideo_NextSlideBtn.Enabled = False
                closePresentations()
                Exit Sub
            Else
                oPPTPres.SlideShowWindow.View.Next()
            End If

            ' Times are recorded only while a session is active, which is while the stop
            ' button is enabled.
            If CreateFromVideo_StopRecBtn.Enabled Then
                time_vip_arr(nextTimeSlot) = Me.m_seconds
            End If
            nextTimeSlot = nextTimeSlot + 1
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, APP_NAME)
        End Try

    End Sub

    ''' <summary>
    ''' Ends the session, then asks for a save name and writes the package: a text .vip file
    ''' plus copies of the deck and video under the same base name.
    ''' </summary>
    Private Sub CreateFromVideo_StopRecBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreateFromVideo_StopRecBtn.Click

        CreateFromVideo_DurationTimer.Stop()
        closePresentations()

        ' The URL must be read before close() releases the media.
        Dim originalWmv As String = CreateFromVideo_Player.URL

        CreateFromVideo_Player.close()
        ' Reset disabled Tab selection
        disableTabSelection = False

        CreateFromVideo_StopRecBtn.Enabled = False
        CreateFromVideo_NextSlideBtn.Enabled = False
        CreateFromVideo_OpenPPTBtn.Enabled = True
        CreateFromVideo_OpenVideoBtn.Enabled = False

        SaveFileDialog1.Filter = "ViP File|"
        SaveFileDialog1.FileName = ""
        Dim SaveFileDialog1Result As DialogResult
        SaveFileDialog1Result = SaveFileDialog1.ShowDialog()

        If SaveFileDialog1Result = DialogResult.OK Then

            VIPfilenameBase = SaveFileDialog1.FileName

            ' Cuts the ".vip" ending, e.g. "C:\talks\intro.vip" becomes
            ' "C:\talks\intro".
            If VIPfilenameBase.ToLower().EndsWith(".vip") Then
                VIPfilenameBase = VIPfilenameBase.Substring(0, VIPfilenameBase.Length - 4)
            End If

            Dim timeSec As Integer
            Try
                Dim f2 As StreamWriter
                f2 = New StreamWriter(VIPfilenameBase & ".vip")

                Dim idx As Integer
                Dim name As String
                ' Only the bare name is written, so the .vip refers to its .wmv and deck as
                ' files in the same folder; "C:\talks\intro" gives "intro".
                idx = VIPfilenameBase.LastIndexOf(Path.DirectorySeparatorChar)

                name = VIPfilenameBase
                If idx > -1 Then
                    name = VIPfilenameBase.Substring(idx + 1)
                End If

                ' Layout: video name, deck name, one mm:ss line per slide change, "stop",
                ' title, ID, then a group line.
                f2.WriteLine(name & ".wmv")
                f2.WriteLine(name & Path.GetExtension(opptfile2))

                ' With nextTimeSlot = 3, slots 1 and 2 are written; with no advances (nextTimeSlot = 1) no time
                ' lines appear.
                For ik = 1 To nextTimeSlot - 1
                    timeSec = time_vip_arr(ik)
                    ' Seconds become a minutes:seconds string, e.g. 75 gives "01:15" and 3675
                    ' gives "61:15".
                    f2.WriteLine((timeSec \ 60).ToString("00") & ":" & (timeSec Mod 60).ToString("00"))
                Next

                f2.WriteLine("stop")
                Dim videoTitle As String = CreateFromVideo_TitleBox.Text
                If videoTitle = "" Then videoTitle = "No title"
                f2.WriteLine(videoTitle)
                f2.WriteLine(CreateFromVideo_IDBox.Text)

                f2.WriteLine("EvalGroup=Group 3")

                f2.Close()

                ' The user's own deck and video are copied and kept; the deck keeps its
                ' extension, .ppt or .pptx.
                CopyUnlessSameFile(opptfile2, VIPfilenameBase & Path.GetExtension(opptfile2))
                CopyUnlessSameFile(originalWmv, VIPfilenameBase & ".wmv")
            Catch ex As Exception
                MsgBox("An error occurred during the recording. Please try again!", MsgBoxStyle.Critical, APP_NAME)
            End Try
        End If

        ' Reset whether the package was saved or the dialog was cancelled.
        CreateFromVideo_TitleBox.Text = ""
        CreateFromVideo_TimeLabel.Text = "00:00"

    End Sub

    ''' <summary>
    ''' Shows the current count and then increments it, so the first tick shows "00:00" and
    ''' leaves m_seconds at 1.
    ''' </summary>
    Private Sub CreateFromVideo_DurationTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateFromVideo_DurationTimer.Tick
        CreateFromVideo_TimeLabel.Text = Date.MinValue.AddSeconds(m_seconds).ToString("mm:ss")
        m_seconds += 1
    End Sub

    ''' <summary>
    ''' Copies a file the user chose over any old copy at target. Saved under its own name, the
    ''' file is already in place and is left as it is.
    ''' </summary>
    Private Sub CopyUnlessSameFile(ByVal source As String, ByVal target As String)
        If String.Compare(Path.GetFullPath(source), Path.GetFullPath(target), True) <> 0 Then
            My.Computer.FileSystem.CopyFile(source, target, True)
        End If
    End Sub

End Class
