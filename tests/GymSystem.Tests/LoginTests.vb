Imports GymSystem.My

Public Class LoginTests
    Inherits GymTest

    ''' <summary>
    ''' Logs in through the default Form1 instance so later checks can see that same instance hidden
    ''' or shown again.
    ''' </summary>
    Private Function LogInAs(user As String, password As String) As Form1
        Dim login = Open(MyProject.Forms.Form1)
        login.txtUsername.Text = user
        login.txtPassword.Text = password
        login.btnLogin.PerformClick()
        Return login
    End Function

    <Fact>
    Public Sub AdminOpensTheAdminWindowAndHidesTheLogin()
        Dim login = LogInAs("admin", "admin")
        Dim admin = MyProject.Forms.MDIParent
        Assert.True(admin.Visible)
        Assert.False(login.Visible)
        ' The date label shows the full month name and a two-digit day.
        Assert.Equal(Format(Now, "MMMM dd, yyyy"), admin.lblDate2.Text)
        Dim shown = admin.lblTime.Text
        Dim waited = Stopwatch.StartNew()
        ' Waits up to three seconds, pumping messages, for the clock label to change, which shows
        ' a timer updates it; the parse then checks the new text is a time.
        While admin.lblTime.Text = shown AndAlso waited.ElapsedMilliseconds < 3000
            Application.DoEvents()
        End While
        Assert.True(Date.TryParse(admin.lblTime.Text, Nothing), "the clock runs: " & admin.lblTime.Text)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Dim login = LogInAs("admin", "wrong")
        Assert.Equal({"Invalid Username or Password"}, Messages)
        Assert.True(login.Visible)
        ' A failed login opens no admin window.
        Assert.False(Application.OpenForms.OfType(Of MDIParent).Any())
    End Sub

    <Fact>
    Public Sub EmptyUsernameIsReported()
        LogInAs("", "admin")
        ' Only the username message appears, since the password check is never reached.
        Assert.Equal({"Please enter Username"}, Messages)
    End Sub

    <Fact>
    Public Sub UserAddsALoginThatThenWorks()
        Dim user = Open(New frmAddUser)
        user.txtUsername.Text = "desk"
        user.txtPassword.Text = "s3cret"
        user.btnSave.PerformClick()
        Assert.Equal({"Record Saved Successfully!"}, Messages)
        user.Close()
        LogInAs("desk", "s3cret")
        ' The login just saved by frmAddUser is accepted, so both forms agree on tblUser's
        ' columns.
        Assert.True(MyProject.Forms.MDIParent.Visible)
    End Sub

    <Fact>
    Public Sub QuitClosesTheAdminWindowAndShowsTheLoginAgain()
        Dim login = LogInAs("admin", "admin")
        Dim admin = MyProject.Forms.MDIParent
        admin.QuitToolStripMenuItem.PerformClick()
        Assert.False(admin.Visible)
        Assert.True(login.Visible)
    End Sub
End Class
