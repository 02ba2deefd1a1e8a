' Stand-in for VB's GetObject where it looks up a running host program: no running-object table exists here, so
' GetObject(, "PowerPoint.Application") gives the running PowerPoint stand-in (PowerPoint.vb), and throws as VB's
' does when none runs. The program's unqualified GetObject calls bind to this global module before
' Microsoft.VisualBasic's; other classes are handed on to it.
Public Module RunningObjects

    Public Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
        If [Class] = "PowerPoint.Application" Then
            If Microsoft.Office.Interop.PowerPoint.Application.Running Is Nothing Then Throw New Exception("Cannot create ActiveX component.")
            Return Microsoft.Office.Interop.PowerPoint.Application.Running
        End If
        Return Interaction.GetObject(PathName, [Class])
    End Function

End Module
