Imports System.Data.SqlClient
Imports AppData

''' <summary>
''' Checks that the two new-password boxes agree, asks spChangePassword to change the password of
''' the user in DataAccess.UserName, and on success keeps DataAccess.Password in step.
''' </summary>
Public Class frmChangePassword

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The check runs before any connection is opened, so a mismatch never reaches the
        ' database; two empty boxes count as matching.
        If txtNewPassword.Text <> txtConfirmPassword.Text Then
            MessageBox.Show("The new passwords do not match", Application.ProductName)
            Exit Sub
        End If

        ' The procedure changes the signed-in user's password only where the current one matches.
        DataAccess.Connection = New SqlConnection(DataAccess.ConnectionString)
        DataAccess.Connection.Open()
        DataAccess.Command = New SqlCommand
        DataAccess.Command.Connection = DataAccess.Connection
        DataAccess.Command.CommandText = "spChangePassword"
        DataAccess.Command.CommandType = CommandType.StoredProcedure
        DataAccess.Command.Parameters.Add(New SqlParameter("@LoginName", DataAccess.UserName))
        DataAccess.Command.Parameters.Add(New SqlParameter("@OldPassword", txtCurrentPassword.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@NewPassword", txtNewPassword.Text))

        ' A count above zero means the procedure changed a row; zero, or -1 if it runs with SET
        ' NOCOUNT ON, is reported as a wrong current password.
        Dim changed As Boolean = DataAccess.Command.ExecuteNonQuery() > 0
        DataAccess.Connection.Close()
        If changed Then
            DataAccess.Password = txtNewPassword.Text
            MessageBox.Show("Password changed successfully", Application.ProductName)
            Me.Close()
        Else
            ' The form stays open so the user can try again.
            MessageBox.Show("The current password is wrong", Application.ProductName)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
