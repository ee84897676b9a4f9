Imports System.Data.SqlClient
Imports AppData

''' <summary>
''' Checks a login name and password with spLogin and, on a match, records them in
''' AppData.DataAccess and opens frmMain.
''' </summary>
Public Class frmLogin

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        ' Blank entries are stopped here and never reach the procedure.
        If txtLoginName.Text = "" Or txtPassword.Text = "" Then
            MessageBox.Show("Enter the login name and the password", Application.ProductName)
            Exit Sub
        End If

        DataAccess.Connection = New SqlConnection(DataAccess.ConnectionString)
        DataAccess.Connection.Open()
        DataAccess.Command = New SqlCommand
        DataAccess.Command.Connection = DataAccess.Connection
        DataAccess.Command.CommandText = "spLogin"
        DataAccess.Command.CommandType = CommandType.StoredProcedure
        DataAccess.Command.Parameters.Add(New SqlParameter("@LoginName", txtLoginName.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@Password", txtPassword.Text))
        DataAccess.Reader = DataAccess.Command.ExecuteReader()

        ' A row comes back only for a matching pair.
        Dim signedIn As Boolean = DataAccess.Reader.Read()
        ' The reader is closed before the connection, and both before any window opens.
        DataAccess.Reader.Close()
        DataAccess.Connection.Close()
        If signedIn Then
            ' frmChangePassword later reads this name and overwrites the stored password.
            DataAccess.UserName = txtLoginName.Text
            DataAccess.Password = txtPassword.Text
            ' Hide rather than Close: closing this form would end the program, as Cancel does.
            Me.Hide()
            frmMain.Show()
        Else
            MessageBox.Show("Wrong login name or password", Application.ProductName)
            ' Only the password is cleared; the login name stays for another try.
            txtPassword.Text = ""
            txtPassword.Focus()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' This is the startup form, so closing it ends the program.
        Me.Close()
    End Sub

End Class
