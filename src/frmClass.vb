Imports System.Data.SqlClient

''' <summary>
''' Class maintenance screen: the grid and two bound controls show tblClass from spClassTable, and
''' Add, Edit, Save, Delete, Clear and Cancel switch between browse and entry modes while the
''' spClass procedures write the changes.
''' </summary>
Public Class frmClass

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' As on the sibling screens, the flag tells Save to insert (True) or update (False).
        AppData.DataAccess.IsNewRecord = True
        ' Entry mode turns off Add, Edit, Delete and Clear until Save, Cancel or Load returns to
        ' browse mode.
        Call EntryMode()
        Call EnableTextBoxes()
        ' Clearing after EntryMode leaves lblClassID empty; InsertRecord sends no ID.
        Call ClearFields()
        txtClassName.Focus()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        AppData.DataAccess.IsNewRecord = False
        Call EntryMode()
        ' The bindings stay in place, so the boxes still show the selected row's values for
        ' editing.
        Call EnableTextBoxes()
        txtClassName.Focus()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Button1 is Yes here, so Enter confirms the delete.
        If MessageBox.Show(MessageResource.Delet_Confirmation, Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Call DeleteRecord()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Call BrowseMode()
        Call DisableTextBoxes()
        ' Add and Clear removed the bindings, so they are made again.
        Call BindFields()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The flag is shared through AppData.DataAccess; on this screen Add and Edit set it before
        ' Save is enabled.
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
        ' Unhooking the grid leaves it empty; Load reattaches it through LoadRecords.
        grdClass.DataSource = Nothing
        Call ClearFields()
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        ' BrowseMode disables Load again, and BindFields restores the bindings that Clear removed.
        Call BrowseMode()
        Call LoadRecords()
        Call BindFields()
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call BrowseMode()
        ' Loading comes before BindFields so the bindings attach to a filled table, and
        ' DisableTextBoxes runs last so the screen opens read-only.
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
        ' The ID label is disabled in both modes; the ID is never typed.
        lblClassID.Enabled = False
        txtClassName.Enabled = True
    End Sub

    Private Sub DisableTextBoxes()
        lblClassID.Enabled = False
        txtClassName.Enabled = False
    End Sub

    Private Sub ClearFields()
        ' The bindings go first, so blanking the boxes does not edit the selected row.
        lblClassID.DataBindings.Clear()
        txtClassName.DataBindings.Clear()
        lblClassID.Text = ""
        txtClassName.Text = ""
    End Sub

    ''' <summary>
    ''' Opens a new connection each time, runs spClassTable and refills tblClass in the form's
    ''' DataSet, then points the grid at it.
    ''' </summary>
    Private Sub LoadRecords()
        AppData.DataAccess.Connection = New SqlConnection(AppData.DataAccess.ConnectionString)
        AppData.DataAccess.Connection.Open()
        AppData.DataAccess.Command = New SqlCommand
        AppData.DataAccess.Command.Connection = AppData.DataAccess.Connection
        AppData.DataAccess.Command.CommandText = "spClassTable"
        AppData.DataAccess.Command.CommandType = CommandType.StoredProcedure
        AppData.DataAccess.Adapter = New SqlDataAdapter(AppData.DataAccess.Command)
        ' Fill adds to rows already present, so the table is emptied first to keep a reload from
        ' duplicating rows.
        DsClass1.tblClass.Clear()
        AppData.DataAccess.Adapter.Fill(DsClass1.tblClass)
        AppData.DataAccess.Connection.Close()
        grdClass.DataSource = DsClass1.tblClass
    End Sub

    Private Sub BindFields()
        ' ClearFields removes the old bindings first; adding a second binding for the same Text
        ' property would throw.
        Call ClearFields()
        ' Both controls bind to the table itself, so they follow the grid's current row through
        ' the form's shared currency manager.
        lblClassID.DataBindings.Add("Text", DsClass1.tblClass, "ClassID")
        txtClassName.DataBindings.Add("Text", DsClass1.tblClass, "ClassName")
    End Sub

    Private Sub InsertRecord()
        AppData.DataAccess.Connection = New SqlConnection(AppData.DataAccess.ConnectionString)
        AppData.DataAccess.Connection.Open()
        AppData.DataAccess.Command = New SqlCommand
        AppData.DataAccess.Command.Connection = AppData.DataAccess.Connection
        AppData.DataAccess.Command.CommandText = "spClassInsert"
        AppData.DataAccess.Command.CommandType = CommandType.StoredProcedure
        ' Only the name is sent; no class ID is passed for a new row.
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@ClassName", txtClassName.Text))
        ' A count above zero counts as success; zero, or -1 under SET NOCOUNT ON, shows the
        ' failure message and stays in entry mode.
        Dim inserted As Boolean = AppData.DataAccess.Command.ExecuteNonQuery() > 0
        AppData.DataAccess.Connection.Close()
        If inserted Then
            MessageBox.Show("Record inserted successfully", Application.ProductName)
            Call BrowseMode()
            Call DisableTextBoxes()
            ' The reload fetches the new row; BindFields then restores the bindings that Add
            ' removed.
            Call LoadRecords()
            Call BindFields()
        Else
            MessageBox.Show("Record not saved", Application.ProductName)
        End If
    End Sub

    Private Sub UpdateRecord()
        ' The ID comes from the bound label, so the row updated is the one selected in the grid.
        AppData.DataAccess.Connection = New SqlConnection(AppData.DataAccess.ConnectionString)
        AppData.DataAccess.Connection.Open()
        AppData.DataAccess.Command = New SqlCommand
        AppData.DataAccess.Command.Connection = AppData.DataAccess.Connection
        AppData.DataAccess.Command.CommandText = "spClassUpdate"
        AppData.DataAccess.Command.CommandType = CommandType.StoredProcedure
        ' The ID goes as the label's text, so the server converts it to the procedure's parameter
        ' type.
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@ClassID", lblClassID.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@ClassName", txtClassName.Text))
        Dim updated As Boolean = AppData.DataAccess.Command.ExecuteNonQuery() > 0
        AppData.DataAccess.Connection.Close()
        If updated Then
            MessageBox.Show("Record updated successfully", Application.ProductName)
            Call BrowseMode()
            Call DisableTextBoxes()
            Call LoadRecords()
        Else
            ' The screen stays in entry mode, so the name can be changed and saved again.
            MessageBox.Show("Record not saved", Application.ProductName)
        End If
    End Sub

    Private Sub DeleteRecord()
        AppData.DataAccess.Connection = New SqlConnection(AppData.DataAccess.ConnectionString)
        AppData.DataAccess.Connection.Open()
        AppData.DataAccess.Command = New SqlCommand
        AppData.DataAccess.Command.Connection = AppData.DataAccess.Connection
        AppData.DataAccess.Command.CommandText = "spClassDelete"
        AppData.DataAccess.Command.CommandType = CommandType.StoredProcedure
        ' The row deleted is the grid's current one, through the bound label.
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@ClassID", lblClassID.Text))
        Dim deleted As Boolean = AppData.DataAccess.Command.ExecuteNonQuery() > 0
        AppData.DataAccess.Connection.Close()
        If deleted Then
            MessageBox.Show("Record deleted successfully", Application.ProductName)
            ' The reload drops the deleted row, and the bound controls move to whichever row
            ' becomes current.
            Call LoadRecords()
        Else
            MessageBox.Show("Record not saved", Application.ProductName)
        End If
    End Sub

End Class
