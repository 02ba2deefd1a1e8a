''' <summary>
''' Stand-in for the vendor's sign-in and licence service, which can't be had here. It asks for a
''' user name and a key like the real dialog, but no licence server answers: OK always gets a
''' refusal and never closes with OK, so the copy stays unregistered. Cancel closes the dialog.
''' </summary>
Public Class LoginForm

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        MessageBox.Show("The key could not be verified: the licence server refused it.", "Register ViP", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

End Class
