' Stand-in for the automation objects of the PowerPoint host program (Microsoft.Office.Interop.PowerPoint and the
' Microsoft.Office.Core parts the program names). PowerPoint can't be had here and is not rebuilt: it renders nothing.
' A presentation reads its slide count from the deck itself (OOXML zip content, whatever its extension); its slide
' show is a plain window that shows the deck's file name and "Slide N of M", and a click on it moves the show on.
' Its X window carries PowerPoint's show window class, "screenClass", so the program finds it and moves it into its
' box. The Application raises SlideShowNextSlide at each slide change and SlideShowEnd when a show ends.
Imports System.IO
Imports System.IO.Compression
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core

Namespace Microsoft.Office.Core

    Public Enum MsoTriState
        msoFalse = 0
        msoTrue = -1
    End Enum

    Public Class CommandBar
        Public Property Enabled As Boolean = True
    End Class

End Namespace

Namespace Microsoft.Office.Interop.PowerPoint

    Public Enum PpSlideShowType
        ppShowTypeSpeaker = 1
    End Enum

    Public Enum PpSlideShowPointerType
        ppSlideShowPointerAlwaysHidden = 1
    End Enum

    <ProgId("PowerPoint.Application")>
    Public Class Application
        ' The instance last started by CreateObject; GetObject(, "PowerPoint.Application") gives it.
        Friend Shared Running As Application

        Public Event SlideShowNextSlide(ByVal Wn As SlideShowWindow)
        ' Builds are the animation steps within a slide; no deck's animations are read here, so this is never raised.
        Public Event SlideShowNextBuild(ByVal Wn As SlideShowWindow)
        Public Event SlideShowEnd(ByVal Pres As Presentation)

        Public ReadOnly Property Presentations As Presentations
        Public ReadOnly Property CommandBars As New List(Of CommandBar) From {New CommandBar}
        Public Property ShowWindowsInTaskbar As MsoTriState = MsoTriState.msoTrue

        Public Sub New()
            _Presentations = New Presentations(Me)
            Running = Me
        End Sub

        Friend Sub OnNextSlide(ByVal Wn As SlideShowWindow)
            RaiseEvent SlideShowNextSlide(Wn)
        End Sub

        Friend Sub OnShowEnd(ByVal Pres As Presentation)
            RaiseEvent SlideShowEnd(Pres)
        End Sub
    End Class

    Public Class Presentations
        Implements IEnumerable

        Private ReadOnly App As Application
        Friend ReadOnly Items As New List(Of Presentation)

        Friend Sub New(ByVal app As Application)
            Me.App = app
        End Sub

        Public Function Open(ByVal FileName As String, ByVal [ReadOnly] As MsoTriState, ByVal Untitled As MsoTriState, ByVal WithWindow As MsoTriState) As Presentation
            Dim pres As New Presentation(App, FileName)
            Items.Add(pres)
            Return pres
        End Function

        ' A copy is gone through, so a loop may close the presentations it visits.
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.ToArray().GetEnumerator()
        End Function
    End Class

    Public Class Presentation
        Friend ReadOnly App As Application
        Friend ReadOnly FileName As String

        Public ReadOnly Property Slides As Slides
        Public ReadOnly Property SlideShowSettings As SlideShowSettings
        ' The running show's window; Nothing before Run and after the show ends.
        Public ReadOnly Property SlideShowWindow As SlideShowWindow

        Friend Sub New(ByVal app As Application, ByVal fileName As String)
            Me.App = app
            Me.FileName = fileName
            _Slides = New Slides(fileName)
            _SlideShowSettings = New SlideShowSettings(Me)
        End Sub

        Friend Function StartShow() As SlideShowWindow
            _SlideShowWindow = New SlideShowWindow(Me)
            Return _SlideShowWindow
        End Function

        ' Called when the show window has closed, however it was closed.
        Friend Sub EndShow()
            _SlideShowWindow = Nothing
            App.OnShowEnd(Me)
        End Sub

        Public Sub Close()
            App.Presentations.Items.Remove(Me)
            If Not _SlideShowWindow Is Nothing Then _SlideShowWindow.Form.Close()
        End Sub
    End Class

    Public Class Slides
        Public ReadOnly Property Count As Integer

        ' The slides are the deck's ppt/slides/slideN.xml parts.
        Friend Sub New(ByVal fileName As String)
            Using stream As New FileStream(fileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite),
                  zip As New ZipArchive(stream, ZipArchiveMode.Read)
                For Each entry As ZipArchiveEntry In zip.Entries
                    If entry.FullName Like "ppt/slides/slide*.xml" Then _Count += 1
                Next
            End Using
        End Sub
    End Class

    Public Class SlideShowSettings
        Private ReadOnly Pres As Presentation
        Public Property ShowType As PpSlideShowType = PpSlideShowType.ppShowTypeSpeaker

        Friend Sub New(ByVal pres As Presentation)
            Me.Pres = pres
        End Sub

        ' Starts the show on its first slide and gives its window.
        Public Function Run() As SlideShowWindow
            Return Pres.StartShow()
        End Function
    End Class

    Public Class SlideShowWindow
        Friend ReadOnly Pres As Presentation
        Friend ReadOnly Form As ShowForm
        Public ReadOnly Property View As SlideShowView

        Friend Sub New(ByVal pres As Presentation)
            Me.Pres = pres
            _View = New SlideShowView(Me)
            Form = New ShowForm(Me)
            Form.ShowInTaskbar = pres.App.ShowWindowsInTaskbar <> MsoTriState.msoFalse
            Form.Show()
        End Sub

        Public Property Height As Single
            Get
                Return Form.Height
            End Get
            Set(ByVal value As Single)
                Form.Height = CInt(value)
            End Set
        End Property

        Public Property Width As Single
            Get
                Return Form.Width
            End Get
            Set(ByVal value As Single)
                Form.Width = CInt(value)
            End Set
        End Property
    End Class

    Public Class SlideShowView
        Private ReadOnly Wn As SlideShowWindow

        ' 1 to Slides.Count; Slides.Count + 1 is the end of the show.
        Public ReadOnly Property CurrentShowPosition As Integer = 1
        Public Property PointerType As PpSlideShowPointerType
        Public Property AcceleratorsEnabled As MsoTriState = MsoTriState.msoTrue

        Friend Sub New(ByVal wn As SlideShowWindow)
            Me.Wn = wn
        End Sub

        Public Sub First()
            If _CurrentShowPosition <> 1 Then GoToPosition(1)
        End Sub

        ' Past the end of the show, one more Next ends it.
        Public Sub [Next]()
            If _CurrentShowPosition > Wn.Pres.Slides.Count Then
                Wn.Form.Close()
            Else
                GoToPosition(_CurrentShowPosition + 1)
            End If
        End Sub

        Private Sub GoToPosition(ByVal position As Integer)
            _CurrentShowPosition = position
            Wn.Form.ShowPosition()
            Wn.Pres.App.OnNextSlide(Wn)
        End Sub
    End Class

    ' The show's window: the deck's file name and where the show is. A click moves the show on.
    Friend Class ShowForm
        Inherits Form

        Private ReadOnly Wn As SlideShowWindow
        Private ReadOnly Label As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter,
                                                  .BackColor = Color.Black, .ForeColor = Color.White, .Font = New Font(FontFamily.GenericSansSerif, 14)}

        Public Sub New(ByVal wn As SlideShowWindow)
            Me.Wn = wn
            Text = Path.GetFileName(wn.Pres.FileName)
            StartPosition = FormStartPosition.Manual
            Bounds = Screen.PrimaryScreen.Bounds
            Controls.Add(Label)
            AddHandler Label.Click, Sub() wn.View.Next()
            AddHandler FormClosed, Sub() wn.Pres.EndShow()
            ShowPosition()
        End Sub

        ' Mono sets no WM_CLASS; the class is set on the X window (the form's Handle) once it exists.
        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            Dim hint As New XClassHint With {.Name = "screenClass", .ClassName = "screenClass"}
            Dim display As IntPtr = XOpenDisplay(IntPtr.Zero)
            XSetClassHint(display, Handle, hint)
            XCloseDisplay(display)
        End Sub

        Private Structure XClassHint
            <MarshalAs(UnmanagedType.LPStr)> Public Name As String
            <MarshalAs(UnmanagedType.LPStr)> Public ClassName As String
        End Structure

        Private Declare Function XOpenDisplay Lib "libX11" (ByVal name As IntPtr) As IntPtr
        Private Declare Function XSetClassHint Lib "libX11" (ByVal display As IntPtr, ByVal window As IntPtr, ByRef hint As XClassHint) As Integer
        Private Declare Function XCloseDisplay Lib "libX11" (ByVal display As IntPtr) As Integer

        Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Sub ShowPosition()
            Dim count As Integer = Wn.Pres.Slides.Count
            If Wn.View.CurrentShowPosition > count Then
                Label.Text = Text & vbCrLf & "End of slide show, click to exit."
            Else
                Label.Text = Text & vbCrLf & "Slide " & Wn.View.CurrentShowPosition & " of " & count
            End If
        End Sub
    End Class

End Namespace
