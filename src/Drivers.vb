''' <summary>
''' Stores the typed user name and password in fields when login is clicked; cancel closes the form.
''' </summary>
Public Class Drivers

    Dim userName As String
    Dim password As String
    Private Sub loginBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loginBTN.Click
        userName = userNameTB.Text
        password = passwordTB.Text
        ' Shows one mask character per password character, so a five-letter password shows five.
        displayLBL.Text = New String(passwordTB.PasswordChar, password.Length)
    End Sub

    Private Sub cancelBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelBTN.Click
        Me.Close()
    End Sub
End Class
