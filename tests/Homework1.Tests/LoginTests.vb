''' <summary>
''' Tests drive the login window's default instance, both through its account-creation boxes and its
''' login boxes. The constructor closes open windows, deletes only the "ada" account and shows a new
''' login window. CreateAccount and LogInAs fill the boxes, press the button, and return the texts
''' of any message boxes.
''' </summary>
Public Class LoginTests

    Private ReadOnly login As Global.Homework1.frmLogin

    Public Sub New()
        CloseAll()
        Db("DELETE FROM tblUsers WHERE userUsername = @p0", "ada")
        login = Global.Homework1.My.MyProject.Forms.frmLogin
        login.Show()
    End Sub

    Private Function CreateAccount(first As String, last As String, user As String, password As String) As List(Of String)
        Find(Of TextBox)(login, "txtFirstName").Text = first
        Find(Of TextBox)(login, "txtLastName").Text = last
        Find(Of TextBox)(login, "txtNewUsername").Text = user
        Find(Of TextBox)(login, "txtNewPassword").Text = password
        ' An empty list means the button showed no message box.
        Return Press(login, "btnCreateAccount")
    End Function

    Private Function LogInAs(user As String, password As String) As List(Of String)
        Find(Of TextBox)(login, "txtUsername").Text = user
        Find(Of TextBox)(login, "txtPassword").Text = password
        Return Press(login, "btnLogIn")
    End Function

    Private Function ArticlesOpen() As Boolean
        Return Application.OpenForms.OfType(Of Global.Homework1.frmArticles)().Any()
    End Function

    <Fact>
    Public Sub CreatedAccountLogsInAndIsGreeted()
        Assert.Equal({"You have successfully created a new user"}, CreateAccount("Ada", "Lovelace", "ada", "engine"))
        ' The stored password must differ from the typed one, since only a hash is saved.
        Assert.NotEqual("engine", Db("SELECT userPassword FROM tblUsers WHERE userUsername = @p0", "ada"))

        ' A successful login shows no message box and opens exactly one articles window.
        Assert.Empty(LogInAs("ada", "engine"))
        Dim articles = Application.OpenForms.OfType(Of Global.Homework1.frmArticles)().Single()
        Assert.Equal("Ada Lovelace", Find(Of Label)(articles, "lblFirstNameTopArticles").Text)
        Assert.Equal("Ada Lovelace", Find(Of Label)(articles, "lblFirstNameNewArticles").Text)
        Assert.False(login.Visible)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrUnknownUserIsRefused()
        CreateAccount("Ada", "Lovelace", "ada", "engine")

        ' "Engine" differs from the password only in case and is still refused.
        Assert.Contains("wrong", LogInAs("ada", "Engine").Single())
        ' An unknown user gets the same "wrong" message as a bad password.
        Assert.Contains("wrong", LogInAs("nobody-here", "engine").Single())
        Assert.False(ArticlesOpen())
        Assert.True(login.Visible)
    End Sub

    <Fact>
    Public Sub TakenUserNameIsRefused()
        CreateAccount("Ada", "Lovelace", "ada", "engine")

        Assert.Contains("taken", CreateAccount("Ada", "Byron", "ada", "other").Single())
        'The database matches user names in any case, so the check does too.
        Assert.Contains("taken", CreateAccount("Ada", "Byron", "ADA", "other").Single())
        ' The query also matches "ADA", so a count of 1 shows that neither refused attempt added a
        ' row.
        Assert.Equal(1L, Db("SELECT COUNT(*) FROM tblUsers WHERE userUsername = @p0", "ada"))
    End Sub

    <Fact>
    Public Sub EmptyBoxesAreRefused()
        ' Only the last name and password are empty, so the single message lists just those two.
        Dim message = CreateAccount("Ada", "", "ada", "").Single()

        Assert.Contains("Last Name", message)
        Assert.Contains("Password", message)
        Assert.DoesNotContain("First Name", message)
        Assert.Equal(0L, Db("SELECT COUNT(*) FROM tblUsers WHERE userUsername = @p0", "ada"))
    End Sub
End Class
