Imports System.Reflection
Imports VirtualIPresenter

' Every test drives WinForms windows and the program's settings: run them one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: answer the program's modal dialogs from a timer, reach Player's private members,
''' and open a Player past the trial dialog as a user does.
''' </summary>
Public Module Ui

    Public Const AppName As String = "Virtual-i Presenter 2.0"

    ''' <summary>Runs action once on the first visible open form that match accepts.</summary>
    Public Sub WhenShown(ByVal match As Func(Of Form, Boolean), ByVal action As Action(Of Form))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Visible AndAlso match(f) Then
                                       t.Stop()
                                       t.Dispose()
                                       action(f)
                                       Return
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Answers the next dialog of type T by clicking the button with that name.</summary>
    Public Sub ClickWhenShown(Of T As Form)(ByVal button As String)
        WhenShown(Function(f) TypeOf f Is T, Sub(f) CType(f.Controls.Find(button, True)(0), Button).PerformClick())
    End Sub

    ''' <summary>Closes the next message box and keeps its text in the list given.</summary>
    Public Sub CloseMessageBox(ByVal texts As List(Of String))
        WhenShown(Function(f) f.GetType.Name = "MessageBoxForm", Sub(f)
                                                                     texts.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                                                     f.Close()
                                                                 End Sub)
    End Sub

    ''' <summary>Answers the next file dialog with the given path.</summary>
    Public Sub AnswerFileDialog(ByVal dialog As FileDialog, ByVal path As String)
        WhenShown(Function(f) f.GetType.Name = "FileDialogForm", Sub(f)
                                                                      dialog.FileName = path
                                                                      f.DialogResult = DialogResult.OK
                                                                  End Sub)
    End Sub

    ''' <summary>Shows a new Player, going on with the trial as the user does.</summary>
    Public Function OpenPlayer() As Player
        ClickWhenShown(Of VIPTrial)("ContinueButton")
        Dim p As New Player
        p.Show()
        Return p
    End Function

    Public Function Member(ByVal target As Object, ByVal name As String) As Object
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim f As FieldInfo = target.GetType.GetField(name, flags)
        If f IsNot Nothing Then Return f.GetValue(target)
        Return target.GetType.GetProperty(name, flags).GetValue(target, Nothing)
    End Function

    Public Function CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType.GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, args)
    End Function

    ''' <summary>Lets queued window messages and timers run for the given time.</summary>
    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

End Module
