Imports VirtualIPresenter

''' <summary>
''' The trial and licence gate and the Help menu's Register ViP and About. The expired path is reached
''' by an older trial start in this run's own settings; each test puts today back at its end.
''' </summary>
Public Class TrialTests

    <Fact>
    Public Sub ExpiredTrialShowsExpiryDialogWhoseCloseEndsTheProgram()
        SaveSetting(AppName, "Trial Period", "Date Start", Date.Today.AddDays(-20).ToString)
        Dim messages As New List(Of String)
        Dim shownAgain As Boolean = False
        Dim shownInstead As Boolean = False
        Dim closed As Boolean = False
        Dim login As Form = Nothing
        ' Enter Key: the licence stand-in refuses the key, then the dialog shows again and is closed.
        WhenShown(Function(f) TypeOf f Is EvalExpireDialog, Sub(dialog)
                                                                 WhenShown(Function(f) TypeOf f Is LoginForm, Sub(f)
                                                                                                                  login = f
                                                                                                                  login.Controls.Find("KeyTextBox", True)(0).Text = "ABCD-1234"
                                                                                                                  CloseMessageBox(messages)
                                                                                                                  CType(login.Controls.Find("OK", True)(0), Button).PerformClick()
                                                                                                                  CType(login.Controls.Find("Cancel", True)(0), Button).PerformClick()
                                                                                                              End Sub)
                                                                 CType(dialog.Controls.Find("LoginButton", True)(0), Button).PerformClick()
                                                                 shownAgain = dialog.Visible And dialog.Opacity > 0
                                                                 dialog.Close()
                                                                 closed = True
                                                             End Sub)
        ' Neither the trial dialog nor, once a dialog has ended the start, the main window may show;
        ' one that does is closed again. The main form is visible while it loads: a tick in the same
        ' timer round as the closing one is let pass.
        Dim ticksAfter As Integer = 0
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick, Sub()
                                   If closed Or shownInstead Then ticksAfter += 1
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(w) w.Visible And (TypeOf w Is VIPTrial Or (ticksAfter > 1 And TypeOf w Is Player))).ToList
                                       shownInstead = True
                                       f.Close()
                                   Next
                               End Sub
        watch.Start()
        Try
            Dim appType As Type = GetType(Player).Assembly.GetType("VirtualIPresenter.My.MyApplication")
            Dim app As Object = Activator.CreateInstance(appType, True)
            appType.GetMethod("Run", New Type() {GetType(String())}).Invoke(app, New Object() {New String() {}})
        Finally
            ' The program's Application.Exit ends a process; here it leaves a quit message on this
            ' thread and the unshown main form behind: let the one pass and dispose the other.
            Pump(100)
            Application.OpenForms.OfType(Of Player)().ToList.ForEach(Sub(f) f.Dispose())
            watch.Dispose()
            login?.Dispose()
            SaveSetting(AppName, "Trial Period", "Date Start", Date.Today.ToString)
        End Try

        Assert.Contains("refused", messages.Single)
        Assert.True(shownAgain)
        Assert.False(shownInstead)
        Assert.Equal("", GetSetting(AppName, "Trial Period", "Registered", ""))
    End Sub

    <Fact>
    Public Sub RegisterViPIsRefusedAndCopyStaysUnregistered()
        Dim p As Player = OpenPlayer()
        Dim messages As New List(Of String)
        Dim hidden As Boolean = False
        Dim login As Form = Nothing
        Try
            WhenShown(Function(f) TypeOf f Is LoginForm, Sub(f)
                                                             login = f
                                                             hidden = p.Opacity = 0
                                                             login.Controls.Find("KeyTextBox", True)(0).Text = "ABCD-1234"
                                                             CloseMessageBox(messages)
                                                             CType(login.Controls.Find("OK", True)(0), Button).PerformClick()
                                                             CType(login.Controls.Find("Cancel", True)(0), Button).PerformClick()
                                                         End Sub)
            CType(Member(p, "Menu_Login"), ToolStripMenuItem).PerformClick()

            Assert.Contains("refused", messages.Single)
            Assert.True(hidden)
            Assert.True(p.Opacity > 0)
            Assert.False(CallPrivate(p, "AppRegistered"))
        Finally
            login?.Dispose()
            p.Close()
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub LaterDayShowsDaysLeftInTrialDialogAndAbout()
        SaveSetting(AppName, "Trial Period", "Date Start", Date.Today.AddDays(-3).ToString)
        Dim trialText As String = Nothing
        Dim aboutText As String = Nothing
        WhenShown(Function(f) TypeOf f Is VIPTrial, Sub(f)
                                                        trialText = f.Controls.Find("TrialDayLeft", True)(0).Text
                                                        CType(f.Controls.Find("ContinueButton", True)(0), Button).PerformClick()
                                                    End Sub)
        Dim p As New Player
        Try
            p.Show()
            WhenShown(Function(f) TypeOf f Is VIP_About, Sub(f)
                                                             aboutText = f.Controls.Find("StatusLabel", True)(0).Text
                                                             CType(f.Controls.Find("OKButton", True)(0), Button).PerformClick()
                                                         End Sub)
            CType(Member(p, "Menu_About"), ToolStripMenuItem).PerformClick()
        Finally
            SaveSetting(AppName, "Trial Period", "Date Start", Date.Today.ToString)
            p.Close()
            p.Dispose()
        End Try

        Assert.Equal("12 Day(s)", trialText)
        Assert.Equal("Trial: 12 Day(s) left", aboutText)
    End Sub

End Class
