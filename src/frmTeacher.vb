' Keeps a grid and a set of entry boxes over the teacher table, and lets the user add, edit and
' delete rows through stored procedures. Rows are filled into DsTeacher1.tblTeacher, and that same
' table object is given to the grid and to each box's binding, so moving in the grid moves the
' boxes to the same row. Add and Edit switch the form to entry mode with ebtn and txtB, and Save
' reads the shared DataAccess.IsNewRecord flag to choose insert or update. A successful save or
' Cancel returns to browse mode with dbtn and etxt. Each database method replaces the shared
' DataAccess connection, command and adapter with new ones, so none relies on what an earlier call
' left there.
Imports System.Data.SqlClient
Imports AppData

Public Class frmTeacher


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        '//set boolean value for checking if action is permitted //
        DataAccess.IsNewRecord = True
        '//Enable and Disable Control //
        ebtn()
        txtB()
        '//Clear Control //
        ClearTextBox()
        txtTeacherName.Focus()
    End Sub

    ''' <summary>
    ''' Edit keeps the bindings, so the boxes show and change the grid's current row, and
    ''' lblTeacherID still holds the ID that TeacherUpdated sends.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        '//set boolean value for checking if action is permitted
        DataAccess.IsNewRecord = False
        ebtn()
        txtB()
        txtTeacherName.Focus()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim Answer As Boolean
        ' Answer is True only when Yes is chosen; any other result returns without touching the
        ' record.
        Answer = MessageBox.Show("Are you sure to Delete?", Application.ProductName, MessageBoxButtons.YesNo, _
                        MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes
        If Answer = False Then Exit Sub
        Call TeacherDelete() '//calling function to delete record //
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        '//Enable and Disable Control //
        dbtn()
        etxt()
        ' Add and Clear removed the box bindings, so they are made again for the row in the grid.
        TeacherDatabind()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Add sets IsNewRecord to True and Edit sets it to False; Save reads it only to choose
        ' insert or update, so any new path to Save must set it first.
        If DataAccess.IsNewRecord = True Then
            TeacherInserted()
        Else
            TeacherUpdated()
        End If
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ebtn()
        ' Nothing can be entered after Clear, so there is nothing to save.
        btnSave.Enabled = False
        ' Only the grid is unbound here; tblTeacher keeps its rows until Load or Cancel fills it
        ' again and sets the grid back.
        grdTeacher.DataSource = Nothing
        ClearTextBox()
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        ' Load is enabled only in entry mode, so it also ends entry mode; TeacherDatabind below
        ' fills the table again and rebinds the boxes that Add or Clear unbound.
        dbtn()
        LoadTeachers()
        TeacherDatabind() '//Calling function to Display //
    End Sub

    Private Sub frmTeacher_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dbtn()
        LoadTeachers()
        TeacherDatabind()
        ' In browse mode the boxes only display the current row; they become editable only through
        ' Add or Edit.
        etxt()
    End Sub

    '//Function for Enable and Disable ButtONs //
    Private Sub ebtn()
        ' Entry mode: only Load, Cancel and Save are usable, so Add, Edit, Delete and Clear cannot
        ' run while a record is being typed.
        btnAdd.Enabled = False
        btnEdit.Enabled = False
        btnDelete.Enabled = False
        btnClear.Enabled = False
        btnLoad.Enabled = True
        btnCancel.Enabled = True
        btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Browse mode is the reverse of ebtn: each button ebtn enables is disabled here and each one
    ''' it disables is enabled.
    ''' </summary>
    Sub dbtn()
        btnAdd.Enabled = True
        btnEdit.Enabled = True
        btnDelete.Enabled = True
        btnClear.Enabled = True
        btnLoad.Enabled = False
        btnCancel.Enabled = False
        btnSave.Enabled = False
    End Sub

    '//Sub procedure for Enable and Disable Text box //
    Sub txtB()
        ' The ID label and course ID box stay disabled, so in entry mode only name, phone, email,
        ' address and course name can be typed.
        lblTeacherID.Enabled = False
        txtTeacherName.Enabled = True
        txtPhoneNo.Enabled = True
        txtEmail.Enabled = True
        txtAddress.Enabled = True
        txtCourseID.Enabled = False
        txtCourseName.Enabled = True
    End Sub

    Sub etxt()
        lblTeacherID.Enabled = False
        txtTeacherName.Enabled = False
        txtPhoneNo.Enabled = False
        txtEmail.Enabled = False
        txtAddress.Enabled = False
        txtCourseID.Enabled = False
        txtCourseName.Enabled = False
    End Sub

    ''' <summary>
    ''' Bindings are removed before the text is emptied, so the boxes no longer follow the grid's
    ''' current row. TeacherDatabind also needs this, because adding a second binding to a box's
    ''' Text property throws.
    ''' </summary>
    Sub ClearTextBox()
        lblTeacherID.DataBindings.Clear()
        txtTeacherName.DataBindings.Clear()
        txtPhoneNo.DataBindings.Clear()
        txtEmail.DataBindings.Clear()
        txtAddress.DataBindings.Clear()
        txtCourseID.DataBindings.Clear()
        txtCourseName.DataBindings.Clear()

        lblTeacherID.Text = ""
        txtTeacherName.Text = ""
        txtPhoneNo.Text = ""
        txtEmail.Text = ""
        txtAddress.Text = ""
        txtCourseID.Text = ""
        txtCourseName.Text = ""

    End Sub

#Region "LoadTeachers"
    '//Function for Loading records into the grid //
    Sub LoadTeachers()
        ' A new connection is made on each call and closed after the fill; the command and adapter
        ' stay in DataAccess until the next call replaces them.
        DataAccess.Connection = New SqlConnection(DataAccess.ConnectionString)
        DataAccess.Connection.Open()
        DataAccess.Command = New SqlCommand
        DataAccess.Command.Connection = DataAccess.Connection
        DataAccess.Command.CommandText = "spTeacherTable"
        DataAccess.Command.CommandType = CommandType.StoredProcedure
        DataAccess.Adapter = New SqlDataAdapter(DataAccess.Command)

        ' Clearing first keeps rows from an earlier fill out of the table, so repeated loads show
        ' each row once.
        DsTeacher1.tblTeacher.Clear()
        DataAccess.Adapter.Fill(DsTeacher1.tblTeacher)
        DataAccess.Connection.Close()
        grdTeacher.DataSource = DsTeacher1.tblTeacher
    End Sub
#End Region

#Region "TeacherDatabind"
    '//Function for Databinding //
    Sub TeacherDatabind()

        ' Repeats the fill that LoadTeachers does, then rebinds the boxes to the newly filled
        ' table.
        DataAccess.Connection = New SqlConnection(DataAccess.ConnectionString)
        DataAccess.Connection.Open()
        DataAccess.Command = New SqlCommand
        DataAccess.Command.Connection = DataAccess.Connection
        DataAccess.Command.CommandText = "spTeacherTable"
        DataAccess.Command.CommandType = CommandType.StoredProcedure
        DataAccess.Adapter = New SqlDataAdapter(DataAccess.Command)

        DsTeacher1.tblTeacher.Clear()
        DataAccess.Adapter.Fill(DsTeacher1.tblTeacher)
        DataAccess.Connection.Close()
        grdTeacher.DataSource = DsTeacher1.tblTeacher

        ClearTextBox()

        ' Each box binds to the same table object the grid uses, so they share one position and
        ' follow the grid's selection. The column names must match those that spTeacherTable
        ' returns.
        lblTeacherID.DataBindings.Add("text", DsTeacher1.tblTeacher, "TeacherID")
        txtTeacherName.DataBindings.Add("text", DsTeacher1.tblTeacher, "TeacherName")
        txtPhoneNo.DataBindings.Add("text", DsTeacher1.tblTeacher, "PhoneNo")
        txtEmail.DataBindings.Add("text", DsTeacher1.tblTeacher, "EMAIL")
        txtAddress.DataBindings.Add("text", DsTeacher1.tblTeacher, "ADDRESS")
        txtCourseID.DataBindings.Add("text", DsTeacher1.tblTeacher, "CourseID")
        txtCourseName.DataBindings.Add("text", DsTeacher1.tblTeacher, "CourseName")
    End Sub
#End Region

#Region "Inserted"
    '//Function for Inserted new record //
    Sub TeacherInserted()
        DataAccess.Connection = New SqlConnection(DataAccess.ConnectionString)
        DataAccess.Connection.Open()
        DataAccess.Command = New SqlCommand
        DataAccess.Command.Connection = DataAccess.Connection
        DataAccess.Command.CommandText = "spTeacherInsert"
        DataAccess.Command.CommandType = CommandType.StoredProcedure

        ' Each value is the box's text, so the procedure receives strings and does any conversion
        ' itself.
        DataAccess.Command.Parameters.Add(New SqlParameter("@name", txtTeacherName.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@phoneno", txtPhoneNo.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@email", txtEmail.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@address", txtAddress.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@courseid", txtCourseID.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@coursename", txtCourseName.Text))

        Dim inserted As Boolean
        Try
            ' Success means at least one row was affected. The Finally closes the connection even
            ' if the call throws, and the exception then goes up to btnSave_Click.
            inserted = DataAccess.Command.ExecuteNonQuery > 0
        Finally
            DataAccess.Connection.Close()
        End Try
        If inserted Then
            MessageBox.Show("Record Inserted Sucessfully", Application.ProductName)

            '//Enable and Disable Control //
            dbtn()
            etxt()
            ' TeacherDatabind fills the table again and makes the box bindings that Add removed.
            TeacherDatabind()
            Exit Sub
        End If
        ' On failure the form stays in entry mode with the typed values, so the user can change
        ' them and save again.
        MessageBox.Show("Record not Added", Application.ProductName)
    End Sub
#End Region

#Region "Updated"
    '//Function for Updating Record //
    Sub TeacherUpdated()
        DataAccess.Connection = New SqlConnection(DataAccess.ConnectionString)
        DataAccess.Connection.Open()
        DataAccess.Command = New SqlCommand
        DataAccess.Command.Connection = DataAccess.Connection
        DataAccess.Command.CommandText = "spTeacherUpdate"
        DataAccess.Command.CommandType = CommandType.StoredProcedure

        ' The ID comes from lblTeacherID, which Edit leaves bound, so the row updated is the
        ' grid's current row.
        DataAccess.Command.Parameters.Add(New SqlParameter("@TeacherID", Me.lblTeacherID.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@name", txtTeacherName.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@phoneno", txtPhoneNo.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@email", txtEmail.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@address", txtAddress.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@courseid", txtCourseID.Text))
        DataAccess.Command.Parameters.Add(New SqlParameter("@coursename", txtCourseName.Text))

        Dim Execute As Boolean
        Try
            Execute = DataAccess.Command.ExecuteNonQuery > 0
        Finally
            DataAccess.Connection.Close()
        End Try
        If Execute = True Then
            MessageBox.Show("Record Sucessfully Updated", Application.ProductName)
            '//Enable and Disable Control //
            dbtn()
            etxt()
            ' The bindings made before Edit remain, so refilling the same table is enough to show
            ' the saved values.
            LoadTeachers()
        Else
            MessageBox.Show("Record not Added", Application.ProductName)
        End If
    End Sub
#End Region

#Region "Deleted"
    '//Function for Deleting Record //
    Private Sub TeacherDelete()
        DataAccess.Connection = New SqlConnection(DataAccess.ConnectionString)
        DataAccess.Connection.Open()
        DataAccess.Command = New SqlCommand
        DataAccess.Command.Connection = DataAccess.Connection
        DataAccess.Command.CommandText = "spTeacherDelete"
        DataAccess.Command.CommandType = CommandType.StoredProcedure

        ' The ID shown in lblTeacherID is the grid's current row, so that is the row deleted.
        DataAccess.Command.Parameters.Add(New SqlParameter("@TeacherID", lblTeacherID.Text))

        Dim Execute As Boolean
        Try
            Execute = DataAccess.Command.ExecuteNonQuery() > 0
        Finally
            DataAccess.Connection.Close()
        End Try
        If Execute = True Then
            MessageBox.Show("Record Deleted Sucessfully", Application.ProductName)
            ' Delete is reachable only in browse mode, so no button state changes here. The refill
            ' drops the deleted row, and the bound boxes move to another row.
            LoadTeachers()
        Else
            MessageBox.Show("Record not Added", Application.ProductName)
        End If
    End Sub
#End Region

End Class
