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

    ''' <summary>Answers the next file dialog by typing the path as its file name and clicking Open or Save.</summary>
    Public Sub AnswerFileDialog(ByVal path As String)
        WhenShown(Function(f) f.GetType.Name = "DialogForm", Sub(f)
                                                                 Dim label As Control = f.Controls.OfType(Of Label)().First(Function(l) l.Text = "File name:")
                                                                 f.Controls.OfType(Of ComboBox)().First(Function(c) c.Top = label.Top).Text = path
                                                                 f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" Or b.Text = "Save").PerformClick()
                                                             End Sub)
    End Sub

    ''' <summary>Cancels the next file dialog.</summary>
    Public Sub CancelFileDialog()
        WhenShown(Function(f) f.GetType.Name = "DialogForm", Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick())
    End Sub

    ''' <summary>Shows a new Player, going on with the trial as the user does, on the tab page named if one is.</summary>
    Public Function OpenPlayer(Optional ByVal tab As String = Nothing) As Player
        ClickWhenShown(Of VIPTrial)("ContinueButton")
        Dim p As New Player
        p.Show()
        If tab IsNot Nothing Then SelectTab(p, tab)
        Return p
    End Function

    ''' <summary>Picks the tab page of that name, as the user does.</summary>
    Public Sub SelectTab(ByVal p As Player, ByVal tab As String)
        CType(Member(p, "TabBar"), TabControl).SelectedTab = CType(Member(p, tab), TabPage)
    End Sub

    Public Function Member(ByVal target As Object, ByVal name As String) As Object
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim f As FieldInfo = target.GetType.GetField(name, flags)
        If f IsNot Nothing Then Return f.GetValue(target)
        Return target.GetType.GetProperty(name, flags).GetValue(target, Nothing)
    End Function

    ''' <summary>Clicks the form's button of that name.</summary>
    Public Sub Click(ByVal form As Form, ByVal button As String)
        CType(Member(form, button), Button).PerformClick()
    End Sub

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

Public Module Files

    ''' <summary>Writes a deck with the given number of slides (OOXML zip content) and returns its path.</summary>
    Public Function MakeDeck(ByVal path As String, ByVal slides As Integer) As String
        Using zip As New Compression.ZipArchive(File.Create(path), Compression.ZipArchiveMode.Create)
            For n As Integer = 1 To slides
                Using w As New StreamWriter(zip.CreateEntry("ppt/slides/slide" & n & ".xml").Open())
                    w.Write("<p:sld/>")
                End Using
            Next
        End Using
        Return path
    End Function

    ''' <summary>A new empty folder for one test's files.</summary>
    Public Function NewFolder() As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "vip-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    ''' <summary>The ten-second test video, copied into the folder given.</summary>
    Public Function CopyVideo(ByVal dir As String, ByVal name As String) As String
        Dim path As String = IO.Path.Combine(dir, name)
        File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "talk.wmv"), path)
        Return path
    End Function

End Module
