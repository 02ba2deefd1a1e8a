''' <summary>
''' Shown when the trial ends: one button opens the purchase page, the other runs LoginForm and
''' closes this dialog with Yes once that form returns OK.
''' </summary>
Public Class EvalExpireDialog

    Dim VIPPurchaseURL As String = "http://www.product-site.example/purchase/"

    Private Sub BuyNowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyNowButton.Click
        Process.Start(VIPPurchaseURL)

    End Sub

    Private Sub LoginButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginButton.Click
        ' Hidden while LoginForm is shown; made visible again unless it returns OK.
        Me.Opacity = 0
        LoginForm.ShowDialog()
        If LoginForm.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.DialogResult = Windows.Forms.DialogResult.Yes
            Me.Close()
        Else
            Me.Opacity = 100
        End If

     
    End Sub


End Class
