Public Class StartTests

    Public Sub New()
        Connect()
    End Sub

    <Fact>
    Public Sub FirstLoginReachesTheMainMenuWhoseButtonsOpenTheirScreens()
        Dim login As frmLogin = SignIn("admin", "admin")
        Dim menu As frmMain = SMS.My.MyProject.Forms.frmMain
        Try
            Assert.True(menu.Visible)
            Assert.False(login.Visible)
            Assert.Equal("admin", AppData.DataAccess.UserName)

            ' A screen opens modally from its button, and the menu comes back when it closes.
            CloseNextScreen()
            menu.btnTeachers.PerformClick()
            Assert.IsType(Of frmTeacher)(ClosedScreens.Last())
            CloseNextScreen()
            menu.btnReport.PerformClick()
            Assert.IsType(Of frmReport)(ClosedScreens.Last())
        Finally
            menu.Close()
            login.Close()
        End Try
    End Sub

    <Fact>
    Public Sub WrongPairAndEmptyBoxAreRefused()
        Dim login As frmLogin = SignIn("admin", "nope")
        Try
            Assert.Equal("Wrong login name or password", Messages.Last())
            Assert.True(login.Visible)
            login.txtLoginName.Text = ""
            login.txtPassword.Text = "admin"
            login.btnLogin.PerformClick()
            Assert.Equal("Enter the login name and the password", Messages.Last())
            Assert.True(login.Visible)
        Finally
            login.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MarksScreenOpensAndSwitchesModes()
        AllowOneConnection()
        Dim form As frmMarks = SMS.My.MyProject.Forms.frmMarks
        form.Show()
        Try
            Assert.True(form.Visible)
            ' Each name box has the caption of its own field beside it.
            Dim caption = Function(box As Control) form.GroupBox1.Controls.OfType(Of Label)().Single(Function(l) Math.Abs(l.Top - box.Top) < box.Height).Text
            Assert.Equal("Student Name", caption(form.txtStudentName))
            Assert.Equal("Course Name", caption(form.txtCourseName))
            form.btnAdd.PerformClick()
            Assert.True(form.btnSave.Enabled)
            Assert.True(form.txtStudentMark.Enabled)
            ' The load and each save stop at the server on a hidden procedure name, and each gives
            ' its connection back.
            Assert.IsType(Of SqlClient.SqlException)(Record.Exception(Sub() form.btnSave.PerformClick()))
            Assert.IsType(Of SqlClient.SqlException)(Record.Exception(Sub() form.btnSave.PerformClick()))
            form.btnCancel.PerformClick()
            Assert.True(form.btnAdd.Enabled)
            Assert.False(form.txtStudentMark.Enabled)

            ' Clear leaves nothing to save, so Save does not reach the server.
            form.btnClear.PerformClick()
            form.btnSave.PerformClick()
        Finally
            form.Close()
        End Try
    End Sub

End Class
