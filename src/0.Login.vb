Public Class frmLogin
#Region "Attributes"
    'Create an object for the clsDatabase class
    Dim objDatabase As New clsDatabase
#End Region

    Private Sub btnLogIn_Click(sender As System.Object, e As System.EventArgs) Handles btnLogIn.Click
        'Check the password against the stored hash of that user name
        If objDatabase.fcnVerifyCredentials(txtUsername.Text, txtPassword.Text) = True Then
            'Fill clsUser for the greeting, then open the articles and hide the login window
            objDatabase.fcnGetUserInfo(txtUsername.Text, txtPassword.Text)
            frmArticles.Show()
            Me.Hide()
        Else
            MessageBox.Show("The user name or password is wrong, please try again.", "Error")
        End If
    End Sub

    Private Sub btnCreateAccount_Click(sender As System.Object, e As System.EventArgs) Handles btnCreateAccount.Click
        'Validate user input, every empty box is listed in one message
        Dim strAccountValidationString As String = ""

        If txtFirstName.Text = "" Then
            strAccountValidationString &= "Please type First Name" & vbNewLine
        End If
        If txtLastName.Text = "" Then
            strAccountValidationString &= "Please type Last Name" & vbNewLine
        End If
        If txtNewUsername.Text = "" Then
            strAccountValidationString &= "Please type User Name" & vbNewLine
        End If
        If txtNewPassword.Text = "" Then
            strAccountValidationString &= "Please type Password" & vbNewLine
        End If

        If strAccountValidationString <> "" Then
            MessageBox.Show(strAccountValidationString)
            'Only the hash of the password is stored
        ElseIf objDatabase.fcnCreateNewUser(txtNewUsername.Text, objDatabase.fcnEncrypt(txtNewPassword.Text), txtFirstName.Text, txtLastName.Text) = 2 Then
            MessageBox.Show("That user name is already taken, please choose another.", "Error")
        End If
    End Sub
End Class
