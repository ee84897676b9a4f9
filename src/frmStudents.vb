' Manages student records through a form that switches between a browse mode and an entry mode. On
' startup and on Load, LoadStudents fills StudentData.tblStudent from the spControlPanel stored
' procedure and binds it to the grid. Add and Edit switch to entry mode and set the shared
' DataAccess.IsNewRecord flag, which Save then reads to choose between inserting and updating.
' DataAccess also holds the Connection, Command and Adapter, which are replaced on each load. The
' RunEntryStep, RunInsertStep, RunUpdateStep and RunBrowseStep helpers each forward to one of the
' form's own methods on the instance they are given.
Imports System.Data.SqlClient
Imports AppData

Partial Public Class frmStudents
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StudentIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateCreatedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MiddleNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FullNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GenderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BirthDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AgeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GuardianNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Holds the typed dataset whose tblStudent table LoadStudents fills and the grid displays.
    ''' </summary>
    Friend WithEvents StudentData As dsStudent

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' This flag decides which branch btnSave_Click takes, so it must be set before any save.
        ' Add sets it True and Edit sets it False.
        DataAccess.IsNewRecord = True
        SetButtonStates()
        ' The fields must be enabled before the Focus call below, because a disabled text box
        ' cannot take focus.
        RunEntryStep(Me)
        ' Clearing removes the bindings, so the new entry starts blank instead of showing the
        ' selected grid row.
        ClearFields()
        txtFirstName.Focus()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' With the flag False, the next save runs RunUpdateStep instead of RunInsertStep.
        DataAccess.IsNewRecord = False
        SetButtonStates()
        ' Unlike Add, Edit keeps the current bindings and field values instead of clearing them.
        EnableEntryFields()
        txtFirstName.Focus()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim choose As Boolean
        ' Button1 is Yes, so Yes is the default and pressing Enter confirms; any other answer
        ' leaves the record untouched.
        choose = MessageBox.Show(MessageResource.Delet_Confirmation, Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes
        If choose Then
            DeleteStudent()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel returns to browse mode without clearing the fields or resetting
        ' DataAccess.IsNewRecord, so the flag keeps the value set by the last Add or Edit.
        SetActionButtonStates()
        DisableEntryFields()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The save path depends only on this flag. Any other code that changes
        ' DataAccess.IsNewRecord between add or edit and save changes which step runs.
        If DataAccess.IsNewRecord Then
            RunInsertStep(Me)
        Else
            RunUpdateStep(Me)
        End If

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' SetButtonStates enables Save, so the next line turns it off again, leaving Load and
        ' Cancel as the ways back.
        SetButtonStates()
        ' Nothing can be entered after Clear, so there is nothing to save.
        btnSave.Enabled = False
        ' Unbinding empties the grid's display, but StudentData.tblStudent still holds its rows
        ' until the next LoadStudents.
        grdStudent.DataSource = Nothing
        ClearFields()


    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        ' The buttons return to browse mode first, then all rows are fetched again and the entry
        ' fields are rebound.
        RunBrowseStep(Me)
        LoadStudents()
        LoadStudentForm()
    End Sub

    Private Sub frmStudents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On startup the buttons go to browse mode and the rows are fetched and bound, then every
        ' entry field is disabled until Add or Edit.
        SetActionButtonStates()
        LoadStudents()
        LoadStudentForm()
        DisableEntryFields()
    End Sub

    ''' <summary>
    ''' Entry mode is the exact opposite of SetActionButtonStates, button for button, so only Save,
    ''' Cancel and Load stay usable while a record is being entered.
    ''' </summary>
    Private Sub SetButtonStates()
        btnAdd.Enabled = False
        btnEdit.Enabled = False
        btnDelete.Enabled = False
        btnClear.Enabled = False
        btnLoad.Enabled = True
        btnCancel.Enabled = True
        btnSave.Enabled = True
    End Sub

    Private Sub SetActionButtonStates()
        btnAdd.Enabled = True
        btnEdit.Enabled = True
        btnDelete.Enabled = True
        btnClear.Enabled = True
        btnLoad.Enabled = False
        btnCancel.Enabled = False
        btnSave.Enabled = False
    End Sub

    Private Sub EnableEntryFields()
        ' The student ID, full name and age labels stay disabled here, as they do in
        ' DisableEntryFields, so only the other ten controls accept input.
        lblStudentID.Enabled = False
        dtpCreatedDate.Enabled = True
        txtFirstName.Enabled = True
        txtMiddleName.Enabled = True
        txtLastName.Enabled = True
        lblFullName.Enabled = False
        txtGender.Enabled = True
        dtpBirthDate.Enabled = True
        lblAge.Enabled = False
        txtGuardianName.Enabled = True
        txtAddress.Enabled = True
        txtPhoneNo.Enabled = True
        txtEmail.Enabled = True
    End Sub

    Private Sub DisableEntryFields()
        lblStudentID.Enabled = False
        dtpCreatedDate.Enabled = False
        txtFirstName.Enabled = False
        txtMiddleName.Enabled = False
        txtLastName.Enabled = False
        lblFullName.Enabled = False
        txtGender.Enabled = False
        dtpBirthDate.Enabled = False
        lblAge.Enabled = False
        txtGuardianName.Enabled = False
        txtAddress.Enabled = False
        txtPhoneNo.Enabled = False
        txtEmail.Enabled = False
    End Sub

    Private Sub ClearFields()
        ' The bindings are cleared before any Text is reset, so the blank values are not tied to a
        ' tblStudent row.
        lblStudentID.DataBindings.Clear()
        dtpCreatedDate.DataBindings.Clear()
        txtFirstName.DataBindings.Clear()
        txtMiddleName.DataBindings.Clear()
        txtLastName.DataBindings.Clear()
        lblFullName.DataBindings.Clear()
        txtGender.DataBindings.Clear()
        dtpBirthDate.DataBindings.Clear()
        lblAge.DataBindings.Clear()
        txtGuardianName.DataBindings.Clear()
        txtAddress.DataBindings.Clear()
        txtPhoneNo.DataBindings.Clear()
        txtEmail.DataBindings.Clear()
        lblStudentID.Text = ""
        dtpCreatedDate.Text = ""
        txtFirstName.Text = ""
        txtMiddleName.Text = ""
        txtLastName.Text = ""
        lblFullName.Text = ""
        txtGender.Text = ""
        dtpBirthDate.Text = ""
        lblAge.Text = ""
        txtGuardianName.Text = ""
        txtAddress.Text = ""
        txtPhoneNo.Text = ""
        txtEmail.Text = ""
    End Sub

    Private Sub LoadStudents()
        ' Each call puts a new connection into DataAccess, replacing any earlier one; it is opened
        ' here and closed once Fill returns.
        DataAccess.Connection = New SqlConnection(DataAccess.ConnectionString)
        DataAccess.Connection.Open()
        DataAccess.Command = New SqlCommand()
        DataAccess.Command.Connection = DataAccess.Connection
        DataAccess.Command.CommandText = "spControlPanel"
        DataAccess.Command.CommandType = CommandType.StoredProcedure
        DataAccess.Adapter = New SqlDataAdapter(DataAccess.Command)
        ' Clearing first stops rows from an earlier load from staying alongside the fresh result.
        StudentData.tblStudent.Clear()
        DataAccess.Adapter.Fill(StudentData.tblStudent)
        DataAccess.Connection.Close()
        ' Binding to the same table on every load means the grid always shows what the latest Fill
        ' returned.
        grdStudent.DataSource = StudentData.tblStudent
    End Sub

    ''' <summary>
    ''' The steps the handlers above run on the form: Add opens the entry fields, Save inserts
    ''' (flag True) or updates, Load and a finished insert return to browse mode, and the fields
    ''' are cleared before LoadStudentForm binds them again.
    ''' </summary>
    Private Sub RunEntryStep(ByVal form As frmStudents)
        ' Each caller in this class passes Me, so the step acts on this same form.
        form.EnableEntryFields()
    End Sub

    Private Sub RunInsertStep(ByVal form As frmStudents)
        form.SaveNewStudent()
    End Sub

    Private Sub RunUpdateStep(ByVal form As frmStudents)
        form.UpdateStudent()
    End Sub

    Private Sub RunBrowseStep(ByVal form As frmStudents)
        form.SetActionButtonStates()
    End Sub

    Private Sub RunClearStep(ByVal form As frmStudents)
        form.ClearFields()
    End Sub

    ''' <summary>
    ''' The form's own dsStudent instance is returned, not a copy, so changes made through it reach
    ''' the grid-bound tblStudent.
    ''' </summary>
    Private Function GetDataSet() As dsStudent
        Return StudentData
    End Function

End Class
