''' <summary>
''' Main menu form that opens each part of the application as a modal dialog through the forms'
''' default instances, so only one child form is open at a time and the menu waits until it closes.
''' It also offers a confirmed restart of the application and an immediate exit.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' End stops the process at once, so closing events of open forms do not run.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        End
    End Sub

    Private Sub btnStudent_Click(sender As Object, e As EventArgs) Handles btnStudent.Click
        ' A form shown with ShowDialog is hidden rather than disposed when closed, so reopening it
        ' reuses the same default instance with its earlier state.
        frmStudents.ShowDialog()
    End Sub

    Private Sub btnCourse_Click(sender As Object, e As EventArgs) Handles btnCourse.Click
        frmCourse.ShowDialog()
    End Sub

    Private Sub btnFee_Click(sender As Object, e As EventArgs) Handles btnFee.Click
        frmFeeDetails.ShowDialog()
    End Sub

    Private Sub btnMarks_Click(sender As Object, e As EventArgs) Handles btnMarks.Click
        frmMarks.ShowDialog()
    End Sub

    Private Sub btnTeachers_Click(sender As Object, e As EventArgs) Handles btnTeachers.Click
        frmTeacher.ShowDialog()
    End Sub

    Private Sub btnClass_Click(sender As Object, e As EventArgs) Handles btnClass.Click
        frmClass.ShowDialog()
    End Sub

    Private Sub btnRegistration_Click(sender As Object, e As EventArgs) Handles btnRegistration.Click
        frmRegistration.ShowDialog()
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        frmReport.ShowDialog()

    End Sub

    Private Sub btnSchool_Click(sender As Object, e As EventArgs) Handles btnSchool.Click
        frmSchool.ShowDialog()
    End Sub

    Private Sub btnChangeUserPassword_Click(sender As Object, e As EventArgs) Handles btnChangeUserPassword.Click

        frmChangePassword.ShowDialog()

    End Sub


    Private Sub btnRestart_Click(sender As Object, e As EventArgs) Handles btnRestart.Click

        Dim strm As Boolean
        ' The result is true only for Yes, and since Yes is the default button, pressing Enter
        ' confirms.
        strm = MessageBox.Show(ResourceStrings.ResourceStrings.fZh1ZVmdD2(250914), Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.Yes


        If strm = True Then
            ' Restart shuts down this instance and starts a new one.
            Application.Restart()
        End If

    End Sub


    Private Sub ChangePasswordToolStripMenuItem_Click(sender As Object, e As EventArgs)
        frmLogin.ShowDialog()
    End Sub
End Class
