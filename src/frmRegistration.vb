Imports System.Data.SqlClient
Imports AppData

''' <summary>
''' Adds a user through spRegisterUser from a full name, a login name and a password; all three must
''' be non-empty.
''' </summary>
Public Class frmRegistration

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Or evaluates all three tests; any empty box stops the save before a connection is
        ' opened.
        If txtFullName.Text = "" Or txtLoginName.Text = "" Or txtPassword.Text = "" Then
            MessageBox.Show("Fill in the full name, the login name and the password", Application.ProductName)
            Exit Sub
        End If

        DataAccess.Connection = New SqlConnection(DataAccess.ConnectionString)
        DataAccess.Connection.Open()
        DataAccess.Command = New SqlCommand
        DataAccess.Command.Connection = DataAccess.Connection
        DataAccess.Command.CommandText = "spRegisterUser"
        DataAccess.Command.CommandType = CommandType.StoredProcedure
        DataAccess.Command.Parameters.Add(New SqlParameter("@FullName", txtFullName.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@LoginName", txtLoginName.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@Password", txtPassword.Text))

        ' A count above zero counts as registered; zero, or -1 under SET NOCOUNT ON, gives the
        ' failure message.
        Dim registered As Boolean = DataAccess.Command.ExecuteNonQuery() > 0
        DataAccess.Connection.Close()
        If registered Then
            MessageBox.Show("User registered successfully", Application.ProductName)
            ' The boxes are emptied so the next user can be entered; the form stays open.
            txtFullName.Text = ""
            txtLoginName.Text = ""
            txtPassword.Text = ""
        Else
            MessageBox.Show("User not registered", Application.ProductName)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
