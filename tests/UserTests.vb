''' <summary>
''' Drives the registration, login and change-password forms, and checks the shown messages and the
''' tblLogin table. The constructor connects and calls AllowOneConnection before every test.
''' CanSignIn turns a login attempt into a Boolean and closes the forms it leaves behind, so it can
''' be called repeatedly. The change-password test first inserts a user with a known password. It
''' sets AppData.DataAccess.UserName to that user before showing the form, then checks that user's
''' stored password.
''' </summary>
Public Class UserTests

    Public Sub New()
        Connect()
        AllowOneConnection()
    End Sub

    Private Shared Function CanSignIn(name As String, password As String) As Boolean
        Dim login As frmLogin = SignIn(name, password)
        ' Success is read from visibility: a login form still visible after SignIn means the login
        ' was refused.
        Dim signedIn As Boolean = Not login.Visible
        login.Close()
        ' Closed on both outcomes, so each call starts without a main form left open.
        SMS.My.MyProject.Forms.frmMain.Close()
        Return signedIn
    End Function

    <Fact>
    Public Sub RegisteredUserCanSignInAndAnEmptyBoxIsRefused()
        Dim form As frmRegistration = SMS.My.MyProject.Forms.frmRegistration
        form.Show()
        Try
            form.txtFullName.Text = "Mary Jackson"
            form.txtLoginName.Text = "mary"
            form.btnSave.PerformClick()
            Assert.Equal("Fill in the full name, the login name and the password", Messages.Last())
            ' The refused save must also write nothing. The count is converted to Int64 to compare
            ' with 0L.
            Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM tblLogin WHERE LoginName = @p0", "mary")))

            form.txtPassword.Text = "secret"
            form.btnSave.PerformClick()
            Assert.Equal("User registered successfully", Messages.Last())
        Finally
            form.Close()
        End Try
        Assert.True(CanSignIn("mary", "secret"))
    End Sub

    <Fact>
    Public Sub ChangePasswordChecksTheCurrentOneAndTheRepeat()
        Scalar("INSERT INTO tblLogin (LoginName, Password, FullName) VALUES (@p0, 'old1', 'Dorothy Vaughan')", "dorothy")
        AppData.DataAccess.UserName = "dorothy"
        Dim form As frmChangePassword = SMS.My.MyProject.Forms.frmChangePassword
        form.Show()
        Try
            form.txtCurrentPassword.Text = "wrong"
            form.txtNewPassword.Text = "new1"
            form.txtConfirmPassword.Text = "new1"
            form.btnSave.PerformClick()
            ' The wrong current password is rejected even though the new and repeated passwords
            ' match.
            Assert.Equal("The current password is wrong", Messages.Last())

            form.txtCurrentPassword.Text = "old1"
            form.txtConfirmPassword.Text = "new2"
            form.btnSave.PerformClick()
            Assert.Equal("The new passwords do not match", Messages.Last())
            ' After a mismatch, the stored password must still be the old one.
            Assert.Equal("old1", Scalar("SELECT Password FROM tblLogin WHERE LoginName = @p0", "dorothy"))

            form.txtConfirmPassword.Text = "new1"
            form.btnSave.PerformClick()
            Assert.Equal("Password changed successfully", Messages.Last())
        Finally
            form.Close()
        End Try
        Assert.True(CanSignIn("dorothy", "new1"))
        ' Both directions are checked: the new password works and the old one no longer does.
        Assert.False(CanSignIn("dorothy", "old1"))
    End Sub

End Class
