''' <summary>
''' Help > About: the product name and the trial status that Player_Load hands in through
''' trialDaysLeft and isRegistered.
''' </summary>
Public Class VIP_About

    Public trialDaysLeft As Integer
    Public isRegistered As Boolean

    Private Sub VIP_About_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If isRegistered Then
            StatusLabel.Text = "Registered"
        Else
            StatusLabel.Text = "Trial: " & trialDaysLeft.ToString & " Day(s) left"
        End If
    End Sub

End Class
