' Maintains student course marks through a Windows form whose grid and detail boxes show the rows
' returned by a stored procedure. Add and Edit unlock the boxes and set the shared IsNewRecord
' flag. Save reads that flag to pick the insert or the update procedure, and Delete removes the
' row whose ID the label shows. Each database step puts a fresh connection, command and adapter
' into the shared AppData.DataAccess fields, runs one stored procedure and closes the connection
' in a Finally block. Two pairs of helpers switch the buttons and boxes between a browsing state
' and an editing state.
Imports System.Data.SqlClient
Partial Public Class frmMarks

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' True makes Save insert a new mark, False makes it update the current one.
        AppData.DataAccess.IsNewRecord = True
        ' This puts the buttons in the editing state, where only Load, Cancel and Save are usable,
        ' so Edit, Delete or a second Add cannot start during entry.
        Call formatbtnDisable()
        Call dataTextBoxEnable()
        ' clearData drops the bindings before blanking the boxes, so typing a new mark leaves the
        ' current tblMark row unchanged.
        Call clearData()
        txtCourseID.Focus()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        AppData.DataAccess.IsNewRecord = False
        Call formatbtnDisable()
        Call dataTextBoxEnable()
        ' No clearData here, so the boxes stay bound to the current row, and UpdateMark later
        ' takes the MarkID from the bound label.
        txtCourseID.Focus()
    End Sub

#Region "Delete Click Event"
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MessageBox.Show("Are you sure want to delete?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Call deleteMark()
        End If
    End Sub
#End Region

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel does not reload, so after Add or Clear the boxes stay blank and unbound until
        ' Load runs dataBinding again.
        Call formatbtnEnable()
        Call dataTextBoxDisable()
    End Sub


    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' This depends on Add or Edit having set the flag.
        If AppData.DataAccess.IsNewRecord = True Then
            Call addMark()
        Else
            Call UpdateMark()
        End If
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' After this and the next line, only Load and Cancel remain enabled.
        Call formatbtnDisable()
        ' Nothing can be entered after Clear, so there is nothing to save.
        btnSave.Enabled = False
        ' Unhooking the grid hides the rows, but they stay in tblMark until the next fill.
        grdMark.DataSource = Nothing
        Call clearData()
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        Call formatbtnEnable()
        Call LoadDataGrid()
        Call dataBinding()
    End Sub

    Private Sub frmMarks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call formatbtnEnable()
        Call LoadDataGrid()
        Call dataBinding()
        ' The first display starts in the browsing state with every box locked.
        Call dataTextBoxDisable()
    End Sub

    Private Sub formatbtnDisable()
        btnAdd.Enabled = False
        btnEdit.Enabled = False
        btnDelete.Enabled = False
        btnClear.Enabled = False
        btnLoad.Enabled = True
        btnCancel.Enabled = True
        btnSave.Enabled = True
    End Sub

    Private Sub formatbtnEnable()
        btnAdd.Enabled = True
        btnEdit.Enabled = True
        btnDelete.Enabled = True
        btnClear.Enabled = True
        btnLoad.Enabled = False
        btnCancel.Enabled = False
        btnSave.Enabled = False
    End Sub

    Private Sub dataTextBoxEnable()
        ' The ID label is disabled in both states because the user never types the MarkID; it only
        ' shows the bound value.
        lblMarkID.Enabled = False
        txtCourseID.Enabled = True
        txtStudentID.Enabled = True
        txtCourseName.Enabled = True
        txtStudentName.Enabled = True
        txtStudentMark.Enabled = True
    End Sub

    Private Sub dataTextBoxDisable()
        lblMarkID.Enabled = False
        txtCourseID.Enabled = False
        txtStudentID.Enabled = False
        txtCourseName.Enabled = False
        txtStudentName.Enabled = False
        txtStudentMark.Enabled = False
    End Sub

    Private Sub clearData()
        ' Bindings must go before the Text values are set, or blanking a box could write an empty
        ' value back into the bound row.
        lblMarkID.DataBindings.Clear()
        txtCourseID.DataBindings.Clear()
        txtStudentID.DataBindings.Clear()
        txtCourseName.DataBindings.Clear()
        txtStudentName.DataBindings.Clear()
        txtStudentMark.DataBindings.Clear()
        lblMarkID.Text = ""
        txtCourseID.Text = ""
        txtStudentID.Text = ""
        txtCourseName.Text = ""
        txtStudentName.Text = ""
        txtStudentMark.Text = ""
    End Sub

    Private Sub LoadDataGrid()
        AppData.DataAccess.Connection = New SqlConnection(AppData.DataAccess.ConnectionString)
        AppData.DataAccess.Connection.Open()
        AppData.DataAccess.Command = New SqlCommand()
        AppData.DataAccess.Command.Connection = AppData.DataAccess.Connection
        ' dataBinding passes the same argument, 251294, so both methods run the same procedure.
        AppData.DataAccess.Command.CommandText = ResourceStrings.ResourceStrings.fZh1ZVmdD2(251294)
        AppData.DataAccess.Command.CommandType = CommandType.StoredProcedure
        AppData.DataAccess.Adapter = New SqlDataAdapter(AppData.DataAccess.Command)
        ' Clearing first means the table holds only this result and no rows from an earlier load.
        DsMark1.tblMark.Clear()
        ' Open is called before the Try, so a failed open raises out of this method with nothing
        ' left to close.
        Try
            AppData.DataAccess.Adapter.Fill(DsMark1.tblMark)
        Finally
            AppData.DataAccess.Connection.Close()
        End Try
        grdMark.DataSource = DsMark1.tblMark
    End Sub

    Private Sub dataBinding()
        AppData.DataAccess.Connection = New SqlConnection(AppData.DataAccess.ConnectionString)
        AppData.DataAccess.Connection.Open()
        AppData.DataAccess.Command = New SqlCommand()
        AppData.DataAccess.Command.Connection = AppData.DataAccess.Connection
        ' This repeats the fill from LoadDataGrid, so dataBinding also works alone, as addMark
        ' uses it.
        AppData.DataAccess.Command.CommandText = ResourceStrings.ResourceStrings.fZh1ZVmdD2(251294)
        AppData.DataAccess.Command.CommandType = CommandType.StoredProcedure
        AppData.DataAccess.Adapter = New SqlDataAdapter(AppData.DataAccess.Command)
        DsMark1.tblMark.Clear()
        Try
            AppData.DataAccess.Adapter.Fill(DsMark1.tblMark)
        Finally
            AppData.DataAccess.Connection.Close()
        End Try
        grdMark.DataSource = DsMark1.tblMark
        ' Adding a second binding for the same property of a control throws, so the old bindings
        ' are removed before new ones are made.
        Call clearData()
        ' The grid uses the same table object as its source, so the grid and the boxes share one
        ' current position, and selecting a grid row changes what the boxes show.
        lblMarkID.DataBindings.Add(ResourceStrings.ResourceStrings.fZh1ZVmdD2(247800), DsMark1.tblMark, "MarkID")
        txtCourseID.DataBindings.Add(ResourceStrings.ResourceStrings.fZh1ZVmdD2(247800), DsMark1.tblMark, "CourseID")
        txtStudentID.DataBindings.Add(ResourceStrings.ResourceStrings.fZh1ZVmdD2(247800), DsMark1.tblMark, "StudentID")
        txtCourseName.DataBindings.Add(ResourceStrings.ResourceStrings.fZh1ZVmdD2(247800), DsMark1.tblMark, "CourseName")
        txtStudentName.DataBindings.Add(ResourceStrings.ResourceStrings.fZh1ZVmdD2(247800), DsMark1.tblMark, "StudentName")
        txtStudentMark.DataBindings.Add(ResourceStrings.ResourceStrings.fZh1ZVmdD2(247800), DsMark1.tblMark, "Mark")
    End Sub

    Private Sub addMark()
        AppData.DataAccess.Connection = New SqlConnection(AppData.DataAccess.ConnectionString)
        AppData.DataAccess.Connection.Open()
        AppData.DataAccess.Command = New SqlCommand()
        AppData.DataAccess.Command.Connection = AppData.DataAccess.Connection
        AppData.DataAccess.Command.CommandText = ResourceStrings.ResourceStrings.fZh1ZVmdD2(251322)
        AppData.DataAccess.Command.CommandType = CommandType.StoredProcedure
        ' Each value is passed as the box's text, so SqlParameter infers a string type and any
        ' conversion happens on the server. A text that cannot be converted raises an exception
        ' that leaves the handler after the Finally closes the connection.
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter(ResourceStrings.ResourceStrings.fZh1ZVmdD2(4428), txtCourseID.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter(ResourceStrings.ResourceStrings.fZh1ZVmdD2(3678), txtStudentID.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter(ResourceStrings.ResourceStrings.fZh1ZVmdD2(3652), txtCourseName.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter(ResourceStrings.ResourceStrings.fZh1ZVmdD2(7918), txtStudentName.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter(ResourceStrings.ResourceStrings.fZh1ZVmdD2(11462), txtStudentMark.Text))
        Dim added As Boolean
        Try
            ' Success means at least one affected row. A return of 0, or -1 when row counts are
            ' not reported, leads to the failure message.
            added = AppData.DataAccess.Command.ExecuteNonQuery() > 0
        Finally
            AppData.DataAccess.Connection.Close()
        End Try
        If added Then
            MessageBox.Show(ResourceStrings.ResourceStrings.fZh1ZVmdD2(247844), Application.ProductName)
            Call formatbtnEnable()
            Call dataTextBoxDisable()
            ' dataBinding fills the table again and makes the detail bindings that Add removed.
            Call dataBinding()
            Exit Sub
        End If
        ' The same failure message is used by update and delete. The form stays in the editing
        ' state, so the user can correct the entry and press Save again.
        MessageBox.Show(ResourceStrings.ResourceStrings.fZh1ZVmdD2(247896), Application.ProductName)
    End Sub

    Private Sub UpdateMark()
        AppData.DataAccess.Connection = New SqlConnection(AppData.DataAccess.ConnectionString)
        AppData.DataAccess.Connection.Open()
        AppData.DataAccess.Command = New SqlCommand()
        AppData.DataAccess.Command.Connection = AppData.DataAccess.Connection
        AppData.DataAccess.Command.CommandText = ResourceStrings.ResourceStrings.fZh1ZVmdD2(251350)
        AppData.DataAccess.Command.CommandType = CommandType.StoredProcedure
        ' The label is bound to MarkID, so this ID is the one for the row that was current when
        ' Edit was pressed.
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter(ResourceStrings.ResourceStrings.fZh1ZVmdD2(12442), lblMarkID.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter(ResourceStrings.ResourceStrings.fZh1ZVmdD2(4428), txtCourseID.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter(ResourceStrings.ResourceStrings.fZh1ZVmdD2(3678), txtStudentID.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter(ResourceStrings.ResourceStrings.fZh1ZVmdD2(3652), txtCourseName.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter(ResourceStrings.ResourceStrings.fZh1ZVmdD2(7918), txtStudentName.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter(ResourceStrings.ResourceStrings.fZh1ZVmdD2(11462), txtStudentMark.Text))
        Dim updated As Boolean
        Try
            updated = AppData.DataAccess.Command.ExecuteNonQuery() > 0
        Finally
            AppData.DataAccess.Connection.Close()
        End Try
        If updated Then
            MessageBox.Show(ResourceStrings.ResourceStrings.fZh1ZVmdD2(247988), Application.ProductName)
            Call formatbtnEnable()
            Call dataTextBoxDisable()
            ' Only the grid is refilled. The existing bindings point at the same tblMark object,
            ' so the boxes keep following the grid without a new dataBinding.
            Call LoadDataGrid()
        Else
            MessageBox.Show(ResourceStrings.ResourceStrings.fZh1ZVmdD2(247896), Application.ProductName)
        End If
    End Sub

    Private Sub deleteMark()
        Dim deleted As Boolean
        AppData.DataAccess.Connection = New SqlConnection(AppData.DataAccess.ConnectionString)
        AppData.DataAccess.Connection.Open()
        AppData.DataAccess.Command = New SqlCommand()
        AppData.DataAccess.Command.Connection = AppData.DataAccess.Connection
        ' Delete runs only after the Yes answer in btnDelete_Click and sends only the ID.
        AppData.DataAccess.Command.CommandText = ResourceStrings.ResourceStrings.fZh1ZVmdD2(251378)
        AppData.DataAccess.Command.CommandType = CommandType.StoredProcedure
        ' After Add or Clear and then Cancel, the label is unbound and blank, so the procedure gets
        ' an empty string as the ID.
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter(ResourceStrings.ResourceStrings.fZh1ZVmdD2(12442), lblMarkID.Text))
        Try
            deleted = AppData.DataAccess.Command.ExecuteNonQuery() > 0
        Finally
            AppData.DataAccess.Connection.Close()
        End Try
        If deleted Then
            MessageBox.Show(ResourceStrings.ResourceStrings.fZh1ZVmdD2(248076), Application.ProductName)
            ' The refill drops the deleted row from tblMark, and the bound boxes move to the
            ' current row of the fresh result.
            Call LoadDataGrid()
            Exit Sub
        End If
        MessageBox.Show(ResourceStrings.ResourceStrings.fZh1ZVmdD2(247896), Application.ProductName)
    End Sub
End Class
