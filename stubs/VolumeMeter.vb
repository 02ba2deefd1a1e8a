' Stand-in for a volume meter control that shows the sound level of a capture device. Its device
' names are the audio capture devices of CaptureStandIn.CaptureDevices. Nothing is captured here,
' so it draws an empty meter: its border and the dark, unlit track inside its padding.
Namespace User.DirectX.DirectSound

    Public Class VolumeMeter
        Inherits Control

        Public AutoStart As Boolean
        Public FrameDelay As Integer
        Public SampleDelay As Integer
        Public Orientation As Orientation
        Public VisualizerOn As Boolean
        Public SelectedDeviceName As String = "(none)"
        Private border As BorderStyle

        Public Sub New()
            ResizeRedraw = True
        End Sub

        Public ReadOnly Property DeviceNames() As String()
            Get
                Return CaptureStandIn.CaptureDevices.AudioDevices
            End Get
        End Property

        ' -1 (and the name "(none)") when no device is chosen.
        Public Property SelectedDeviceIndex() As Integer
            Get
                Return Array.IndexOf(DeviceNames, SelectedDeviceName)
            End Get
            Set(ByVal value As Integer)
                SelectedDeviceName = If(value < 0, "(none)", DeviceNames(value))
            End Set
        End Property

        Public Property BorderStyle() As BorderStyle
            Get
                Return border
            End Get
            Set(ByVal value As BorderStyle)
                border = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If border = Windows.Forms.BorderStyle.Fixed3D Then ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle)
            If border = Windows.Forms.BorderStyle.FixedSingle Then ControlPaint.DrawBorder(e.Graphics, ClientRectangle, Color.Black, ButtonBorderStyle.Solid)
            e.Graphics.FillRectangle(Brushes.Black, Padding.Left, Padding.Top, Width - Padding.Horizontal, Height - Padding.Vertical)
        End Sub
    End Class

End Namespace
