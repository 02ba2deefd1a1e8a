' Stand-in for the Windows Media Encoder preview control: the data view that shows a video
' source's stream in a window and the capture pre-preview of a device source. It draws nothing;
' the calls only let the program's preview steps run.
Namespace WMPREVIEWLib

    Public Class WMEncDataView
        Public Sub SetViewProperties(ByVal viewIndex As Long, ByVal parentWindow As Integer)
        End Sub

        Public Sub StartView(ByVal viewIndex As Long)
        End Sub

        Public Sub StopAllViews()
        End Sub
    End Class

    Public Class WMEncPrepreview
        Public Sub SetCaptureParent(ByVal parentWindow As Integer)
        End Sub
    End Class

End Namespace
