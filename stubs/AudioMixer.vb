' Stand-in for an audio mixer library: the playback and recording mixers of the sound devices, each
' device with its input lines that can be muted and selected. The recording devices are the
' capture devices of CaptureStandIn.CaptureDevices; the playback side is one speaker device. It
' captures and plays nothing: the settings are only kept, and selecting a line of a device clears
' the device's other lines.
Namespace WaveLib.AudioMixer

    Public Class Mixers
        Public ReadOnly Playback As New Mixer(New String() {"Speakers (Stand-in Audio)"}, New String() {"Wave", "Microphone"})
        Public ReadOnly Recording As New Mixer(CaptureStandIn.CaptureDevices.AudioDevices, New String() {"Microphone", "Stereo Mix"})
    End Class

    Public Class Mixer
        Public ReadOnly Devices As New List(Of MixerDetail)
        ' The device UserLines lists.
        Public DeviceId As Integer

        Friend Sub New(ByVal deviceNames() As String, ByVal lineNames() As String)
            For id As Integer = 0 To deviceNames.Length - 1
                Dim device As New MixerDetail With {.DeviceId = id, .MixerName = deviceNames(id)}
                For Each lineName As String In lineNames
                    device.Lines.Add(New MixerLine(device, lineName))
                Next
                device.Lines(0).Selected = True
                Devices.Add(device)
            Next
        End Sub

        Public ReadOnly Property UserLines() As List(Of MixerLine)
            Get
                Return Devices(DeviceId).Lines
            End Get
        End Property
    End Class

    Public Class MixerDetail
        Public DeviceId As Integer
        Public MixerName As String
        Friend ReadOnly Lines As New List(Of MixerLine)
    End Class

    Public Class MixerLine
        Public ReadOnly Name As String
        Public ReadOnly ContainsMute As Boolean = True
        Public ReadOnly ContainsSelected As Boolean = True
        Public Mute As Boolean
        Private ReadOnly device As MixerDetail
        Private isSelected As Boolean

        Friend Sub New(ByVal owner As MixerDetail, ByVal lineName As String)
            device = owner
            Name = lineName
        End Sub

        Public Property Selected() As Boolean
            Get
                Return isSelected
            End Get
            Set(ByVal value As Boolean)
                If value Then
                    For Each line As MixerLine In device.Lines
                        line.isSelected = False
                    Next
                End If
                isSelected = value
            End Set
        End Property
    End Class

End Namespace
