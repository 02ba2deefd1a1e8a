Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core

Partial Public Class Player
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PowerPoint instance shared by LoadPPTFile and the close routines; LoadPPTFile either rebinds
    ''' it to the running instance or creates a new one.
    ''' </summary>
    Public WithEvents oPPTApp As Microsoft.Office.Interop.PowerPoint.Application

    '@@@@@@@@@@@@@@@ WMVEncoderLib @@@@@@@@@@@@@@@@@
    Private WithEvents WMVEncoder As WMEncoderLib.WMEncoder

    ''' <summary>
    ''' Closes every presentation open in the PowerPoint instance, not only those this form opened.
    ''' </summary>
    Private Sub closePresentations()
        If Not oPPTApp Is Nothing Then
            For Each PPTPresUser As PowerPoint.Presentation In oPPTApp.Presentations
                PPTPresUser.Close()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Rebinds to the running PowerPoint and re-enables the command bars that LoadPPTFile disabled
    ''' before closing presentations; the application itself is left running. Any error, such as no
    ''' running instance making GetObject throw, ends the cleanup quietly.
    ''' </summary>
    Private Sub closePresetationApp()
        If Not oPPTApp Is Nothing Then
            Try
                oPPTApp = GetObject(, "PowerPoint.Application")
                For Each Command As CommandBar In oPPTApp.CommandBars
                    Command.Enabled = True
                Next
                closePresentations()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Stops both players before releasing PowerPoint, so no tick drives a deck that is being
    ''' closed.
    ''' </summary>
    Private Sub Library_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If forceClose = False Then
            Create_AxWindowsMediaPlayer.Ctlcontrols.stop()
            View_AxWindowsMediaPlayer.Ctlcontrols.stop()

            closePresetationApp()
        End If

    End Sub

    Private Sub Library_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The initial volume comes from View_VolumeBar, so the bar must hold its value before this
        ' runs.
        View_AxWindowsMediaPlayer.settings.autoStart = True
        ' -------------------------------------------------------------------
        ' Recording View player
        ' -------------------------------------------------------------------
        View_AxWindowsMediaPlayer.settings.volume = View_VolumeBar.Value
        ' disable error dialog
        View_AxWindowsMediaPlayer.settings.enableErrorDialogs = False
        ' disable the context menu
        View_AxWindowsMediaPlayer.enableContextMenu = False
        PlayAgain = False

    End Sub

    ''' <summary>
    ''' Plays only when a media URL is set, and otherwise disables the timer so ticks do not run
    ''' against an empty player. After a stop (pauseState = 0), slidesAdvanced is reset so slide
    ''' sync starts again from the first timestamp; after a pause, the count is kept.
    ''' </summary>
    Private Sub ResumePlayer(ByVal player As AxWMPLib.AxWindowsMediaPlayer, ByVal timer As Timer)
        If player.URL <> "" Then
            player.Ctlcontrols.play()
            timer.Enabled = True
        Else
            timer.Enabled = False
        End If
        If pauseState = 0 Then
            slidesAdvanced = 0
        End If
    End Sub

    Private Sub PausePlayer(ByVal player As AxWMPLib.AxWindowsMediaPlayer)
        player.Ctlcontrols.pause()
        pauseState = 1
    End Sub

    ''' <summary>
    ''' Returns the player, label, timer and optional bar to their start state, and marks the stop
    ''' for ResumePlayer.
    ''' </summary>
    Private Sub StopPlayer(ByVal player As AxWMPLib.AxWindowsMediaPlayer, ByVal timerLabel As Label, ByVal timer As Timer, Optional ByVal playBar As HScrollBar = Nothing)
        player.Ctlcontrols.stop()
        timerLabel.Text = "00:00"
        timer.Enabled = False
        If Not playBar Is Nothing Then playBar.Value = 0
        pauseState = 0
    End Sub

    ''' <summary>
    ''' On Error Resume Next skips any failing step, so the result is Nothing when Open fails, and
    ''' the slide show setup is then skipped. Once open, the deck runs as a speaker show with the
    ''' pointer hidden and key shortcuts off, so only this code's First and Next calls move it. Its
    ''' 360 by 270 window is found by class name and reparented into the parent GroupBox.
    ''' </summary>
    Private Function LoadPPTFile(ByVal fileName As String, ByVal isReadOnly As Boolean, ByVal parent As GroupBox) As PowerPoint.Presentation

        On Error Resume Next

        ' Start a new PowerPoint application.
        If Not oPPTApp Is Nothing Then
            oPPTApp = GetObject(, "PowerPoint.Application")
        Else
            oPPTApp = CreateObject("PowerPoint.Application")
        End If

        ' Every PowerPoint command bar is disabled here; closePresetationApp turns them back on.
        For Each Command As CommandBar In oPPTApp.CommandBars
            Command.Enabled = False
        Next

        oPPTApp.ShowWindowsInTaskbar = False

        ' Open the local voice presentation in the new application.
        LoadPPTFile = oPPTApp.Presentations.Open(fileName, ReadOnly:=isReadOnly, Untitled:=False, WithWindow:=False)

        If Not LoadPPTFile Is Nothing Then

            LoadPPTFile.SlideShowSettings.ShowType = PowerPoint.PpSlideShowType.ppShowTypeSpeaker

            ' Run starts the slide show and returns its window, whose View is then configured.
            Dim oView As PowerPoint.SlideShowView = LoadPPTFile.SlideShowSettings.Run.View


            oView.PointerType = PowerPoint.PpSlideShowPointerType.ppSlideShowPointerAlwaysHidden

            oView.AcceleratorsEnabled = False

            ' 270 by 360 keeps the window at a 3:4 ratio.
            LoadPPTFile.SlideShowWindow.Height = 270
            LoadPPTFile.SlideShowWindow.Width = 360

            ' findWindow accepts a string for the classname and the caption of the window you want to search for

            Dim hTwo As Integer = FindWindow("screenClass", 0)
            ' change second window's parent to the first one
            SetParent(hTwo, parent.Handle.ToInt32())

        End If

    End Function

    '************************************************************************************************************************************
    '                                                       * START PLAYER EVENTS *
    '************************************************************************************************************************************

    Private Sub DoTimerTick(ByVal player As AxWMPLib.AxWindowsMediaPlayer, ByVal withPreview As Boolean, ByVal timerLabel As Label, ByVal timer As Timer, Optional ByVal playBar As HScrollBar = Nothing)
        ' All work sits in a Try with an empty Catch, so a missing deck, media or bad timestamp
        ' just skips that tick.
        Try
            Dim OCurrentPositionMsec As Integer
            Dim OTotalLengthMsec As Integer
            Dim TempTimer As String
            Dim TimerWalker As Integer
            Dim minutes As Integer
            Dim seconds As Integer
            Dim moment As Integer
            Dim nextMoment As Integer
            Dim i As Integer
            ' Both values are in milliseconds.
            OCurrentPositionMsec = Convert.ToInt32(player.Ctlcontrols.currentPosition * 1000)
            OTotalLengthMsec = Convert.ToInt32(player.currentMedia.duration * 1000)

            ' Change the playBar scroll value acording to the current time
            If OTotalLengthMsec > 0 And Not playBar Is Nothing Then
                ' The bar runs from 0 to 100; for example, 30000 ms of 120000 gives 25.
                playBar.Value = Convert.ToInt32(OCurrentPositionMsec * 100 / OTotalLengthMsec)
            End If

            timerLabel.Text = player.Ctlcontrols.currentPositionString

            keepingtime = timerLabel.Text

            ' Whole seconds rounded by CInt; 65.4 gives 65. The seek branch compares this value
            ' with the timestamps.
            Dim total As Integer = CInt(player.Ctlcontrols.currentPosition)

            ' After a seek, finds the interval holding total and rebuilds the slide position from
            ' the first slide with i Next calls.
            If PlayBarScrolled = True Then
                nextMoment = 1
                For i = 1 To stopIndex - 1

                    TempTimer = TimerReader(i)
                    TimerWalker = TempTimer.IndexOf(":")


                    ' Implicit String to Integer conversion: "1:05" splits at index 1 into minutes
                    ' 1 and seconds 5, so moment = 65.
                    minutes = TempTimer.Substring(0, TimerWalker)
                    seconds = TempTimer.Substring(TimerWalker + 1)

                    moment = minutes * 60 + seconds

                    TempTimer = TimerReader(i + 1)
                    ' A "stop" entry has no end time, so only its start is tested, in the Else
                    ' branch.
                    If TempTimer.ToLower <> "stop" Then
                        TimerWalker = TempTimer.IndexOf(":")


                        minutes = TempTimer.Substring(0, TimerWalker)
                        seconds = TempTimer.Substring(TimerWalker + 1)

                        nextMoment = minutes * 60 + seconds

                        ' With ascending times this only happens at i = 1, when the position is
                        ' before the first timestamp; the deck stays on slide one.
                        If total < moment Then
                            oPPTPres.SlideShowWindow.View.First()
                            slidesAdvanced = 0
                            PlayBarScrolled = False
                            Exit For
                        End If

                        ' Example: TimerReader(1) = "0:10", TimerReader(2) = "0:30", total = 15.
                        ' The deck goes to First plus one Next, and slidesAdvanced = 1, so normal play next
                        ' fires at TimerReader(2).
                        If total >= moment And total < nextMoment Then

                            oPPTPres.SlideShowWindow.View.First()

                            For j = 1 To i
                                oPPTPres.SlideShowWindow.View.Next()
                                System.Threading.Thread.Sleep(10)
                            Next

                            slidesAdvanced = i
                            PlayBarScrolled = False
                            Exit For

                        End If

                        ' A position exactly on the next boundary fails the test above (<
                        ' nextMoment), so it is handled here by one extra advance.
                        If total = nextMoment Then
                            oPPTPres.SlideShowWindow.View.First()

                            For j = 1 To i + 1
                                oPPTPres.SlideShowWindow.View.Next()
                                System.Threading.Thread.Sleep(10)
                            Next

                            slidesAdvanced = i + 1
                            PlayBarScrolled = False
                            Exit For

                        End If
                    Else
                        ' Past the start of the "stop" entry: i advances are made.
                        If total >= moment Then
                            oPPTPres.SlideShowWindow.View.First()

                            For j = 1 To i
                                oPPTPres.SlideShowWindow.View.Next()
                                System.Threading.Thread.Sleep(10)
                            Next

                            PlayBarScrolled = False
                        End If
                    End If

                Next
            Else
                ' Normal play compares the label text exactly with each timestamp, so entries must
                ' use the same format as currentPositionString to ever match.
                For i = 1 To stopIndex - 1

                    If timerLabel.Text = TimerReader(i) And slidesAdvanced = i - 1 Then
                        oPPTPres.SlideShowWindow.View.Next()
                        If withPreview And Not oPPTPresPreview Is Nothing Then
                            oPPTPresPreview.SlideShowWindow.View.Next()
                        End If
                        slidesAdvanced = slidesAdvanced + 1
                    End If
                Next
            End If

            ' When playback ends, the label, timer and bar reset and the deck returns to its first
            ' slide.
            If player.playState = WMPLib.WMPPlayState.wmppsStopped Then
                timerLabel.Text = "00:00"
                timer.Enabled = False
                If Not playBar Is Nothing Then playBar.Value = 0
                pauseState = 0
                oPPTPres.SlideShowWindow.View.First()
            End If


            If PlayAgain = True And player.playState = WMPLib.WMPPlayState.wmppsStopped Then
                ResumePlayer(player, timer)
            End If


        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Turns the bar's 0 to 100 value into a seek in whole seconds and flags the next tick to
    ''' resync the slides.
    ''' </summary>
    Private Sub DoPlayBarScroll(ByVal player As AxWMPLib.AxWindowsMediaPlayer, ByVal playBar As HScrollBar)
        Try
            If Not player.currentMedia.duration = 0 Then
                Dim pctDone As Double
                Dim secDone As Int32
                Dim mSecTotal As Int32
                ' Example: value 25 with a 120 s duration gives mSecTotal 120000 and secDone 30.
                pctDone = Convert.ToDouble(playBar.Value) / 100

                mSecTotal = Convert.ToInt32(player.currentMedia.duration * 1000)
                secDone = mSecTotal * pctDone / 1000

                player.Ctlcontrols.currentPosition = secDone


                ' DoTimerTick reads this flag to rebuild the slide position instead of waiting for
                ' an exact timestamp match.
                PlayBarScrolled = True

            Else
                playBar.Value = 0
            End If
        Catch ex As Exception
            ' Unlike the timer tick, a seek failure is shown to the user.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
