' Loads student rows into a shared data table, binds the grid and entry controls to it, and then
' inserts, updates or deletes single students through stored procedures, using values read
' straight from those controls. Each method builds a new connection and command in the DataAccess
' fields (and a new adapter when loading), so those fields hold only the latest call's objects.
' Insert, update and delete each run their command once and close the connection whatever happens.
' On a positive row count they show a message and call LoadStudents; otherwise they show a shared
' failure message. Update and delete find the row by the text of lblStudentID, which the load step
' binds to the table.
Imports System.Data.SqlClient
Imports AppData

Partial Public Class frmStudents
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the table from spControlPanel, points the grid at it and adds one binding per entry
    ''' control. The grid and the controls use the same table object and the form's binding context,
    ''' so selecting a grid row moves every bound control to that row.
    ''' </summary>
    Private Sub LoadStudentForm()
        DataAccess.Connection = New SqlConnection(DataAccess.ConnectionString)
        DataAccess.Connection.Open()
        DataAccess.Command = New SqlCommand
        DataAccess.Command.Connection = DataAccess.Connection
        DataAccess.Command.CommandText = "spControlPanel"
        DataAccess.Command.CommandType = CommandType.StoredProcedure
        DataAccess.Adapter = New SqlDataAdapter(DataAccess.Command)

        ' The table is cleared first so that Fill does not add the newly read rows on top of rows
        ' already held in the table.
        GetDataSet().tblStudent.Clear()
        DataAccess.Adapter.Fill(GetDataSet().tblStudent)
        ' The connection closes once the rows are in memory, and the bindings below work only on
        ' the filled table.
        DataAccess.Connection.Close()
        grdStudent.DataSource = GetDataSet().tblStudent
        Call RunClearStep(Me)

        'Bind data
        lblStudentID.DataBindings.Add(ResourceStrings.ResourceStrings.GetString(247800), GetDataSet().tblStudent, ResourceStrings.ResourceStrings.GetString(2658))
        ' As with the label above, each binding pairs the shared property name with one column
        ' name. The label bound above is what UpdateStudent and DeleteStudent later read as the
        ' key.
        dtpCreatedDate.DataBindings.Add(ResourceStrings.ResourceStrings.GetString(247800), GetDataSet().tblStudent, ResourceStrings.ResourceStrings.GetString(17598))
        txtFirstName.DataBindings.Add(ResourceStrings.ResourceStrings.GetString(247800), GetDataSet().tblStudent, ResourceStrings.ResourceStrings.GetString(17624))
        txtMiddleName.DataBindings.Add(ResourceStrings.ResourceStrings.GetString(247800), GetDataSet().tblStudent, ResourceStrings.ResourceStrings.GetString(17646))
        txtLastName.DataBindings.Add(ResourceStrings.ResourceStrings.GetString(247800), GetDataSet().tblStudent, ResourceStrings.ResourceStrings.GetString(17670))
        lblFullName.DataBindings.Add(ResourceStrings.ResourceStrings.GetString(247800), GetDataSet().tblStudent, ResourceStrings.ResourceStrings.GetString(17690))
        txtGender.DataBindings.Add(ResourceStrings.ResourceStrings.GetString(247800), GetDataSet().tblStudent, ResourceStrings.ResourceStrings.GetString(17710))
        dtpBirthDate.DataBindings.Add(ResourceStrings.ResourceStrings.GetString(247800), GetDataSet().tblStudent, ResourceStrings.ResourceStrings.GetString(17726))
        lblAge.DataBindings.Add(ResourceStrings.ResourceStrings.GetString(247800), GetDataSet().tblStudent, ResourceStrings.ResourceStrings.GetString(17748))
        txtGuardianName.DataBindings.Add(ResourceStrings.ResourceStrings.GetString(247800), GetDataSet().tblStudent, ResourceStrings.ResourceStrings.GetString(17758))
        txtAddress.DataBindings.Add(ResourceStrings.ResourceStrings.GetString(247800), GetDataSet().tblStudent, ResourceStrings.ResourceStrings.GetString(12768))
        txtPhoneNo.DataBindings.Add(ResourceStrings.ResourceStrings.GetString(247800), GetDataSet().tblStudent, ResourceStrings.ResourceStrings.GetString(12716))
        txtEmail.DataBindings.Add(ResourceStrings.ResourceStrings.GetString(247800), GetDataSet().tblStudent, ResourceStrings.ResourceStrings.GetString(17786))
    End Sub

    ''' <summary>
    ''' Sends the entry controls to spInsertStudent without any student ID. Each SqlParameter infers
    ''' its type from its value, so the pickers' Value goes as a date and the text boxes go as
    ''' strings.
    ''' </summary>
    Private Sub SaveNewStudent()
        DataAccess.Connection = New SqlConnection(DataAccess.ConnectionString)
        DataAccess.Connection.Open()
        DataAccess.Command = New SqlCommand
        DataAccess.Command.Connection = DataAccess.Connection
        DataAccess.Command.CommandText = "spInsertStudent" 'stored procedure
        DataAccess.Command.CommandType = CommandType.StoredProcedure
        DataAccess.Command.Parameters.Add(New SqlParameter("@CreatedDate", dtpCreatedDate.Value))
        DataAccess.Command.Parameters.Add(New SqlParameter("@FirstName", txtFirstName.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@MiddleName", txtMiddleName.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@LastName", txtLastName.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@Gender", txtGender.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@BirthDate", dtpBirthDate.Value))
        DataAccess.Command.Parameters.Add(New SqlParameter("@GuardianName", txtGuardianName.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@Address", txtAddress.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@PhoneNo", txtPhoneNo.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@Email", txtEmail.Text))

        Dim saved As Boolean
        ' Open runs before Try, so if it fails there is nothing to close. Once the connection is
        ' open, Finally closes it even if the procedure throws, and that exception then skips the
        ' messages below.
        Try
            ' ExecuteNonQuery returns the affected row count. Zero, or the -1 that SQL Server
            ' reports when row counting is off, takes the failure branch.
            saved = DataAccess.Command.ExecuteNonQuery > 0
        Finally
            DataAccess.Connection.Close()
        End Try
        If saved Then
            MessageBox.Show(ResourceStrings.ResourceStrings.GetString(247844), Application.ProductName)
            Call RunBrowseStep(Me)
            Call DisableEntryFields()
            Call LoadStudents()
        Else
            MessageBox.Show(ResourceStrings.ResourceStrings.GetString(247896), Application.ProductName)
        End If
    End Sub

    Private Sub UpdateStudent()
        DataAccess.Connection = New SqlConnection(DataAccess.ConnectionString)
        DataAccess.Connection.Open()
        DataAccess.Command = New SqlCommand
        DataAccess.Command.Connection = DataAccess.Connection
        DataAccess.Command.CommandText = "spUpdateStudent"
        DataAccess.Command.CommandType = CommandType.StoredProcedure
        DataAccess.Command.Parameters.Add(New SqlParameter("@studentID", lblStudentID.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@CreatedDate", CDate(dtpCreatedDate.Value)))
        DataAccess.Command.Parameters.Add(New SqlParameter("@FirstName", txtFirstName.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@MiddleName", txtMiddleName.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@LastName", txtLastName.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@Gender", txtGender.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@BirthDate", CDate(dtpBirthDate.Value)))
        DataAccess.Command.Parameters.Add(New SqlParameter("@GuardianName", txtGuardianName.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@Address", txtAddress.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@PhoneNo", txtPhoneNo.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@Email", txtEmail.Text))

        Dim updated As Boolean
        Try
            updated = DataAccess.Command.ExecuteNonQuery > 0
        Finally
            DataAccess.Connection.Close()
        End Try
        If updated Then
            MessageBox.Show(ResourceStrings.ResourceStrings.GetString(247988), Application.ProductName)
            Call SetActionButtonStates()
            Call DisableEntryFields()
            Call LoadStudents()
        Else
            MessageBox.Show(ResourceStrings.ResourceStrings.GetString(247896), Application.ProductName)
        End If
    End Sub

    ''' <summary>
    ''' Removes the row whose ID is shown in lblStudentID. Unlike insert and update, it changes
    ''' neither the entry fields nor the button states before reloading.
    ''' </summary>
    Private Sub DeleteStudent()
        DataAccess.Connection = New SqlConnection(DataAccess.ConnectionString)
        DataAccess.Connection.Open()
        DataAccess.Command = New SqlCommand
        DataAccess.Command.Connection = DataAccess.Connection
        DataAccess.Command.CommandText = "spDeleteStudent"
        DataAccess.Command.CommandType = CommandType.StoredProcedure
        DataAccess.Command.Parameters.Add(New SqlParameter("@studentID", lblStudentID.Text))
        Dim deleted As Boolean
        Try
            deleted = DataAccess.Command.ExecuteNonQuery > 0
        Finally
            DataAccess.Connection.Close()
        End Try
        If deleted Then
            MessageBox.Show(ResourceStrings.ResourceStrings.GetString(248076), Application.ProductName)
            Call LoadStudents()
        Else
            MessageBox.Show(ResourceStrings.ResourceStrings.GetString(247896), Application.ProductName)
        End If
    End Sub

End Class
