' Stand-in for Windows Media Encoder: an encoder with its system profiles, one source group of an
' audio and a video source, the output file and the device plug-ins that list the capture devices
' (CaptureStandIn.CaptureDevices). It encodes and captures nothing: Start creates the output file
' and Stop writes into it a plain-text note of the session (the profile, the sources' inputs, the
' picture size and crop margins, the seconds recorded). OnStateChange is raised on the caller's
' thread, inside Start and Stop.
Namespace WMEncoderLib

    Public Enum WMENC_ENCODER_STATE
        WMENC_ENCODER_STARTING
        WMENC_ENCODER_RUNNING
        WMENC_ENCODER_STOPPING
        WMENC_ENCODER_STOPPED
    End Enum

    Public Enum WMENC_SOURCE_TYPE
        WMENC_AUDIO = 1
        WMENC_VIDEO = 2
    End Enum

    Public Enum WMENC_CROPPING_MODE
        WMENC_CROPPING_ABSOLUTE
    End Enum

    Public Class WMEncoder
        Public Event OnStateChange(ByVal enumState As WMENC_ENCODER_STATE)

        Public ReadOnly ProfileCollection As New IWMEncProfileCollection
        Public ReadOnly SourceGroupCollection As New IWMEncSourceGroupCollection
        Public ReadOnly DisplayInfo As New IWMEncDisplayInfo
        Public ReadOnly Property Attributes As New Dictionary(Of String, Object)
        Public ReadOnly File As New IWMEncFile
        Public ReadOnly SourcePluginInfoManager As New IWMEncSourcePluginInfoManager
        Public ReadOnly DeviceControlPluginInfoManager As New IWMEncDeviceControlPluginInfoManager

        Private started As Date

        ' Nothing is held between sessions here, so there is nothing to prepare or reset.
        Public Sub PrepareToEncode(ByVal prepare As Boolean)
        End Sub

        Public Sub Reset()
        End Sub

        ' An output file that can't be made fails the start before it is reported.
        Public Sub Start()
            System.IO.File.Create(File.LocalFileName).Close()
            RaiseEvent OnStateChange(WMENC_ENCODER_STATE.WMENC_ENCODER_STARTING)
            started = Date.Now
            RaiseEvent OnStateChange(WMENC_ENCODER_STATE.WMENC_ENCODER_RUNNING)
        End Sub

        Public Sub [Stop]()
            RaiseEvent OnStateChange(WMENC_ENCODER_STATE.WMENC_ENCODER_STOPPING)
            Dim note As New System.Text.StringBuilder
            note.AppendLine("Stand-in recording: nothing was encoded.")
            For Each group As IWMEncSourceGroup In SourceGroupCollection.Groups
                note.AppendLine("Profile: " & group.Profile.Name)
                For Each source As IWMEncSource In group.Sources
                    If TypeOf source Is IWMEncVideoSource Then
                        Dim video As IWMEncVideoSource = source
                        note.AppendLine("Video input: " & video.Input)
                        note.AppendLine("Picture size: " & video.Width & " x " & video.Height)
                        note.AppendLine("Crop margins (left, top, right, bottom): " & video.CroppingLeftMargin & ", " & video.CroppingTopMargin & ", " & video.CroppingRightMargin & ", " & video.CroppingBottomMargin)
                    Else
                        note.AppendLine("Audio input: " & source.Input)
                    End If
                Next
            Next
            note.AppendLine("Seconds recorded: " & Int((Date.Now - started).TotalSeconds))
            System.IO.File.WriteAllText(File.LocalFileName, note.ToString)
            RaiseEvent OnStateChange(WMENC_ENCODER_STATE.WMENC_ENCODER_STOPPED)
        End Sub
    End Class

    Public Class IWMEncFile
        Public LocalFileName As String
    End Class

    Public Class IWMEncDisplayInfo
        Public Author As String
        Public Copyright As String
        Public Description As String
        Public Rating As String
        Public Title As String
    End Class

    ' The encoder's system profiles; only their names are kept.
    Public Class IWMEncProfileCollection
        Inherits List(Of IWMEncProfile)

        Friend Sub New()
            For Each name As String In New String() {"Stand-in Audio Only (64 Kbps)", _
                    "Windows Media Video 8 for Dial-up Modems (56 Kbps)", _
                    "Windows Media Video 8 for Local Area Network (100 Kbps)", _
                    "Windows Media Video 8 for Color Pocket PCs (150 Kbps)", _
                    "Windows Media Video 8 for Local Area Network (256 Kbps)", _
                    "Windows Media Video 8 for Local Area Network (384 Kbps)"}
                Add(New IWMEncProfile(name))
            Next
        End Sub
    End Class

    Public Class IWMEncProfile
        Public ReadOnly Name As String

        Friend Sub New(ByVal profileName As String)
            Name = profileName
        End Sub
    End Class

    Public Class IWMEncSourceGroupCollection
        Friend ReadOnly Groups As New List(Of IWMEncSourceGroup)

        Public Function Add(ByVal groupName As String) As IWMEncSourceGroup
            Dim group As New IWMEncSourceGroup
            Groups.Add(group)
            Return group
        End Function
    End Class

    Public Class IWMEncSourceGroup
        Public Profile As IWMEncProfile
        Friend ReadOnly Sources As New List(Of IWMEncSource)

        Public Function AddSource(ByVal sourceType As WMENC_SOURCE_TYPE) As IWMEncSource
            Dim source As IWMEncSource = New IWMEncSource
            If sourceType = WMENC_SOURCE_TYPE.WMENC_VIDEO Then source = New IWMEncVideoSource2
            Sources.Add(source)
            Return source
        End Function
    End Class

    Public Class IWMEncSource
        Friend Input As String

        Public Sub SetInput(ByVal url As String, ByVal scheme As String, ByVal stream As String)
            Input = url
        End Sub
    End Class

    Public Class IWMEncVideoSource
        Inherits IWMEncSource

        Public Height As Integer
        Public Width As Integer
        Public CroppingTopMargin As Integer
        Public CroppingBottomMargin As Integer
        Public CroppingLeftMargin As Integer
        Public CroppingRightMargin As Integer
        Public CroppingMode As WMENC_CROPPING_MODE
        Public ReadOnly PreviewCollection As New IWMEncDataViewCollection

        Public Function GetSourcePlugin() As WMPREVIEWLib.WMEncPrepreview
            Return New WMPREVIEWLib.WMEncPrepreview
        End Function
    End Class

    Public Class IWMEncVideoSource2
        Inherits IWMEncVideoSource
    End Class

    Public Class IWMEncDataViewCollection
        Private ReadOnly views As New List(Of WMPREVIEWLib.WMEncDataView)

        ' Gives the index the view is then started by.
        Public Function Add(ByVal view As WMPREVIEWLib.WMEncDataView) As Integer
            views.Add(view)
            Return views.Count - 1
        End Function
    End Class

    ' The device plug-ins: one for the audio and one for the video capture devices, each listing
    ' the devices' names as its items.
    Public Class IWMEncSourcePluginInfoManager
        Inherits List(Of IWMEncPluginInfo)

        Friend Sub New()
            Add(New IWMEncPluginInfo(WMENC_SOURCE_TYPE.WMENC_AUDIO, CaptureStandIn.CaptureDevices.AudioDevices))
            Add(New IWMEncPluginInfo(WMENC_SOURCE_TYPE.WMENC_VIDEO, CaptureStandIn.CaptureDevices.VideoDevices))
        End Sub
    End Class

    ' No device-control plug-ins are installed here.
    Public Class IWMEncDeviceControlPluginInfoManager
        Inherits List(Of IWMEncPluginInfo)
    End Class

    Public Class IWMEncPluginInfo
        Inherits List(Of String)

        Public ReadOnly SchemeType As String = "DEVICE"
        Public ReadOnly Resources As Boolean = True
        Public ReadOnly MediaType As WMENC_SOURCE_TYPE

        Friend Sub New(ByVal kind As WMENC_SOURCE_TYPE, ByVal deviceNames() As String)
            MyBase.New(deviceNames)
            MediaType = kind
        End Sub
    End Class

End Namespace
