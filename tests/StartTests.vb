' Starts the program the way it starts on its own, through its My.Application class, with the
' trial start set to today. Nested WhenShown callbacks read the trial dialog's days-left text and
' press Continue. They then list the main window's tab titles and close it, which ends Run, so the
' assertions run afterwards.
Imports System.Reflection

Public Class StartTests

    <Fact>
    Public Sub StartShowsTrialThenMainWindowWithSixTabs()
        ' A trial started today leaves the 15 days asserted below.
        SaveSetting(AppName, "Trial Period", "Date Start", Date.Today.ToString)
        Dim trialText As String = Nothing
        Dim tabs As New List(Of String)
        WhenShown(Function(f) TypeOf f Is VirtualIPresenter.VIPTrial, Sub(f)
                                                                          trialText = f.Controls.Find("TrialDayLeft", True)(0).Text
                                                                          ' The main window is looked for only once the trial dialog is answered.
                                                                          WhenShown(Function(m) TypeOf m Is VirtualIPresenter.Player AndAlso Not f.Visible, Sub(m)
                                                                                                                                          For Each page As TabPage In CType(m.Controls.Find("TabBar", True)(0), TabControl).TabPages
                                                                                                                                              tabs.Add(page.Text)
                                                                                                                                          Next
                                                                                                                                          m.Close()
                                                                                                                                      End Sub)
                                                                          ' Continue is pressed only after the main-window
                                                                          ' callback is registered, so that callback is in
                                                                          ' place when the main window appears.
                                                                          CType(f.Controls.Find("ContinueButton", True)(0), Button).PerformClick()
                                                                      End Sub)
        ' The program's own start: My.Application creates Player as its main form and runs it.
        Dim appType As Type = GetType(VirtualIPresenter.Player).Assembly.GetType("VirtualIPresenter.My.MyApplication")
        ' The True argument lets Activator use a constructor that is not public.
        Dim app As Object = Activator.CreateInstance(appType, True)
        ' Run takes the command-line arguments, here none, and returns once the main form has
        ' closed.
        appType.GetMethod("Run", New Type() {GetType(String())}).Invoke(app, New Object() {New String() {}})

        Assert.Equal("15 Day(s)", trialText)
        Assert.Equal(New String() {"View VIP", "Create VIP", "Create VIP from Video", "Set Evaluation", "Manage Evaluations", "Convert VIP"}, tabs.ToArray)
    End Sub

End Class
