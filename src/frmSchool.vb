Public Class frmSchool

    ''' <summary>Reads and writes tblSchool through the DataSet's own table adapter.</summary>
    Private ReadOnly Adapter As New dsSchoolTableAdapters.tblSchoolTableAdapter()

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' As on the sibling screens, the flag tells Save to insert (True) or update (False).
        AppData.DataAccess.IsNewRecord = True
        Call EntryMode()
        Call EnableTextBoxes()
        Call ClearFields()
        txtSchoolName.Focus()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        AppData.DataAccess.IsNewRecord = False
        Call EntryMode()
        Call EnableTextBoxes()
        txtSchoolName.Focus()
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
        Me.BindingContext(DsSchool1.tblSchool).CancelCurrentEdit()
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
        grdSchool.DataSource = Nothing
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
        lblSchoolID.Enabled = False
        txtSchoolName.Enabled = True
        txtEmailAddress.Enabled = True
        txtPhoneNo.Enabled = True
        txtFaxNo.Enabled = True
        txtLocation.Enabled = True
        txtAddress.Enabled = True
        txtWebsite.Enabled = True
    End Sub

    Private Sub DisableTextBoxes()
        lblSchoolID.Enabled = False
        txtSchoolName.Enabled = False
        txtEmailAddress.Enabled = False
        txtPhoneNo.Enabled = False
        txtFaxNo.Enabled = False
        txtLocation.Enabled = False
        txtAddress.Enabled = False
        txtWebsite.Enabled = False
    End Sub

    Private Sub ClearFields()
        ' The bindings go first, so blanking the boxes does not edit the selected row.
        lblSchoolID.DataBindings.Clear()
        txtSchoolName.DataBindings.Clear()
        txtEmailAddress.DataBindings.Clear()
        txtPhoneNo.DataBindings.Clear()
        txtFaxNo.DataBindings.Clear()
        txtLocation.DataBindings.Clear()
        txtAddress.DataBindings.Clear()
        txtWebsite.DataBindings.Clear()
        lblSchoolID.Text = ""
        txtSchoolName.Text = ""
        txtEmailAddress.Text = ""
        txtPhoneNo.Text = ""
        txtFaxNo.Text = ""
        txtLocation.Text = ""
        txtAddress.Text = ""
        txtWebsite.Text = ""
    End Sub

    Private Sub LoadRecords()
        ' Clearing first stops a reload from adding the rows a second time.
        DsSchool1.tblSchool.Clear()
        Adapter.Fill(DsSchool1.tblSchool)
        grdSchool.DataSource = DsSchool1.tblSchool
    End Sub

    Private Sub BindFields()
        ' The boxes follow the grid's current row; what is typed in them after Edit goes into
        ' that row when they are validated.
        Call ClearFields()
        lblSchoolID.DataBindings.Add("Text", DsSchool1.tblSchool, "SchoolID")
        txtSchoolName.DataBindings.Add("Text", DsSchool1.tblSchool, "SchoolName")
        txtEmailAddress.DataBindings.Add("Text", DsSchool1.tblSchool, "EmailAddress")
        txtPhoneNo.DataBindings.Add("Text", DsSchool1.tblSchool, "PhoneNo")
        txtFaxNo.DataBindings.Add("Text", DsSchool1.tblSchool, "FaxNo")
        txtLocation.DataBindings.Add("Text", DsSchool1.tblSchool, "Location")
        txtAddress.DataBindings.Add("Text", DsSchool1.tblSchool, "Address")
        txtWebsite.DataBindings.Add("Text", DsSchool1.tblSchool, "Website")
    End Sub

    Private Sub InsertRecord()
        If Adapter.Insert(txtSchoolName.Text, txtEmailAddress.Text, txtPhoneNo.Text, txtFaxNo.Text, txtLocation.Text, txtAddress.Text, txtWebsite.Text) > 0 Then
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
        Me.BindingContext(DsSchool1.tblSchool).EndCurrentEdit()
        Try
            Adapter.Update(DsSchool1.tblSchool)
            MessageBox.Show("Record updated successfully", Application.ProductName)
            Call BrowseMode()
            Call DisableTextBoxes()
            Call LoadRecords()
        Catch ex As DBConcurrencyException
            MessageBox.Show("Record not saved", Application.ProductName)
        End Try
    End Sub

    Private Sub DeleteRecord()
        Dim row As dsSchool.tblSchoolRow = CType(CType(Me.BindingContext(DsSchool1.tblSchool).Current, DataRowView).Row, dsSchool.tblSchoolRow)
        ' The row goes from the database only if it is unchanged there since it was loaded.
        If Adapter.Delete(row.SchoolID, row.SchoolName, If(row.IsEmailAddressNull, Nothing, row.EmailAddress), If(row.IsPhoneNoNull, Nothing, row.PhoneNo), If(row.IsFaxNoNull, Nothing, row.FaxNo), row.Location, If(row.IsWebsiteNull, Nothing, row.Website)) > 0 Then
            MessageBox.Show("Record deleted successfully", Application.ProductName)
        Else
            MessageBox.Show("Record not deleted", Application.ProductName)
        End If
        Call LoadRecords()
    End Sub

End Class
