Public Class Warehouse

    Dim userName As String
    Dim password As String

    ''' <summary>
    ''' Each click overwrites both fields and shows the typed password in displayLBL, masked as in passwordTB.
    ''' </summary>
    Private Sub loginBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles loginBTN.Click
        userName = userNameTB.Text
        password = passwordTB.Text
        displayLBL.Text = New String(passwordTB.PasswordChar, password.Length)

    End Sub

    Private Sub cancelBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cancelBTN.Click
        Me.Close()
    End Sub
End Class
