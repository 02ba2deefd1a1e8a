Imports System.Runtime.InteropServices
Partial Public Class Player
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim OS As Integer = 0
    ''' <summary>
    ''' VB bounds are upper indexes, so this array holds 151 strings, indexes 0 to 150.
    ''' </summary>
    Dim TimerReader(150) As String
    ''' <summary>
    ''' Holds 101 integers, indexes 0 to 100.
    ''' </summary>
    Dim time_vip_arr(100) As Integer

    Dim evalGroupStr As String = "evalgroup="
    Dim saveToStr As String = "saveto="
    Dim tmpRecFile As String = "RecordTmp.wmv"
    ''' <summary>
    ''' Read once when the form is created, so later changes to the current directory are not seen;
    ''' the trailing backslash lets a file name be appended directly.
    ''' </summary>
    Dim recFiledir As String = My.Computer.FileSystem.CurrentDirectory & "\"

    Private disableTabSelection As Boolean = False

    ''' <summary>
    ''' Captured once at construction, so later resolution changes are not reflected.
    ''' </summary>
    Dim screen_width As Integer = Screen.PrimaryScreen.Bounds.Width
    Dim screen_height As Integer = Screen.PrimaryScreen.Bounds.Height

    Dim forceClose As Boolean = False

    Dim isFullScreen As Boolean = False

    Dim currentSlide As Integer = 0
    Dim headingList As New ArrayList
    Dim dataList As New ArrayList
    Dim dataListToSave As New ArrayList

    ''' <summary>
    ''' -1 means nothing has been selected yet.
    ''' </summary>
    Dim previousSelectedIndex As Integer = -1

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose call releases components, never finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
