Public Class frmCourse

    ''' <summary>Reads and writes tblCourse through the DataSet's own table adapter.</summary>
    Private ReadOnly Adapter As New dsCourseTableAdapters.tblCourseTableAdapter()

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' As on the sibling screens, the flag tells Save to insert (True) or update (False).
        AppData.DataAccess.IsNewRecord = True
        Call EntryMode()
        Call EnableTextBoxes()
        Call ClearFields()
        txtCourseName.Focus()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        AppData.DataAccess.IsNewRecord = False
        Call EntryMode()
        Call EnableTextBoxes()
        txtCourseName.Focus()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MessageBox.Show(MessageResource.Delet_Confirmation, Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Call DeleteRecord()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Call BrowseMode()
        Call DisableTextBoxes()
        ' What Edit typed went into the row's open edit when the boxes were validated; that edit is
        ' cancelled so a later update does not write it. Add and Clear removed the bindings, so
        ' they are made again.
        Me.BindingContext(DsCourse1.tblCourse).CancelCurrentEdit()
        Call BindFields()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If AppData.DataAccess.IsNewRecord = True Then
            Call InsertRecord()
        Else
            Call UpdateRecord()
        End If
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Call EntryMode()
        ' Nothing can be entered after Clear, so there is nothing to save.
        btnSave.Enabled = False
        grdCourse.DataSource = Nothing
        Call ClearFields()
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        Call BrowseMode()
        Call LoadRecords()
        Call BindFields()
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call BrowseMode()
        Call LoadRecords()
        Call BindFields()
        Call DisableTextBoxes()
    End Sub

    Private Sub EntryMode()
        btnAdd.Enabled = False
        btnEdit.Enabled = False
        btnDelete.Enabled = False
        btnClear.Enabled = False
        btnLoad.Enabled = True
        btnCancel.Enabled = True
        btnSave.Enabled = True
    End Sub

    Private Sub BrowseMode()
        btnAdd.Enabled = True
        btnEdit.Enabled = True
        btnDelete.Enabled = True
        btnClear.Enabled = True
        btnLoad.Enabled = False
        btnCancel.Enabled = False
        btnSave.Enabled = False
    End Sub

    Private Sub EnableTextBoxes()
        lblCourseID.Enabled = False
        txtCourseName.Enabled = True
        txtStudentID.Enabled = True
        txtClassName.Enabled = True
    End Sub

    Private Sub DisableTextBoxes()
        lblCourseID.Enabled = False
        txtCourseName.Enabled = False
        txtStudentID.Enabled = False
        txtClassName.Enabled = False
    End Sub

    Private Sub ClearFields()
        ' The bindings go first, so blanking the boxes does not edit the selected row.
        lblCourseID.DataBindings.Clear()
        txtCourseName.DataBindings.Clear()
        txtStudentID.DataBindings.Clear()
        txtClassName.DataBindings.Clear()
        lblCourseID.Text = ""
        txtCourseName.Text = ""
        txtStudentID.Text = ""
        txtClassName.Text = ""
    End Sub

    Private Sub LoadRecords()
        ' Clearing first stops a reload from adding the rows a second time.
        DsCourse1.tblCourse.Clear()
        Adapter.Fill(DsCourse1.tblCourse)
        grdCourse.DataSource = DsCourse1.tblCourse
    End Sub

    Private Sub BindFields()
        ' The boxes follow the grid's current row; what is typed in them after Edit goes into
        ' that row when they are validated.
        Call ClearFields()
        lblCourseID.DataBindings.Add("Text", DsCourse1.tblCourse, "CourseID")
        txtCourseName.DataBindings.Add("Text", DsCourse1.tblCourse, "CourseName")
        txtStudentID.DataBindings.Add("Text", DsCourse1.tblCourse, "StudentID")
        txtClassName.DataBindings.Add("Text", DsCourse1.tblCourse, "ClassName")
    End Sub

    Private Sub InsertRecord()
        If Adapter.Insert(txtCourseName.Text, CInt(Val(txtStudentID.Text)), txtClassName.Text) > 0 Then
            MessageBox.Show("Record inserted successfully", Application.ProductName)
            Call BrowseMode()
            Call DisableTextBoxes()
            Call LoadRecords()
            Call BindFields()
        Else
            MessageBox.Show("Record not saved", Application.ProductName)
        End If
    End Sub

    Private Sub UpdateRecord()
        ' Validating the boxes puts the typed values into the row, also when Save is reached by its
        ' shortcut key; the adapter then writes them if the row is unchanged in the database since
        ' it was loaded.
        Me.ValidateChildren()
        Me.BindingContext(DsCourse1.tblCourse).EndCurrentEdit()
        Try
            Adapter.Update(DsCourse1.tblCourse)
            MessageBox.Show("Record updated successfully", Application.ProductName)
            Call BrowseMode()
            Call DisableTextBoxes()
            Call LoadRecords()
        Catch ex As DBConcurrencyException
            MessageBox.Show("Record not saved", Application.ProductName)
        End Try
    End Sub

    Private Sub DeleteRecord()
        Dim row As dsCourse.tblCourseRow = CType(CType(Me.BindingContext(DsCourse1.tblCourse).Current, DataRowView).Row, dsCourse.tblCourseRow)
        ' The row goes from the database only if it is unchanged there since it was loaded.
        If Adapter.Delete(row.CourseID, row.CourseName, row.StudentID, row.ClassName) > 0 Then
            MessageBox.Show("Record deleted successfully", Application.ProductName)
        Else
            MessageBox.Show("Record not deleted", Application.ProductName)
        End If
        Call LoadRecords()
    End Sub

End Class
