' The capture devices of this machine as the stand-ins see them: the one list the encoder's device
' plug-ins, the audio mixer's recording devices and the volume meter's device names all read, so
' a name chosen from one of them is found in the others. No real device is behind these names and
' nothing is captured from them.
Namespace CaptureStandIn

    Public Module CaptureDevices
        Public ReadOnly AudioDevices() As String = {"Microphone (Stand-in Audio)", "Stereo Mix (Stand-in Audio)"}
        Public ReadOnly VideoDevices() As String = {"Stand-in Video Capture"}
    End Module

End Namespace
