' A Windows form for viewing, adding, editing and deleting student fee records, each held in the
' tblFee table of DsFee1, shown in grdFee and in one control per column. Every database step
' builds a fresh connection, command and sometimes adapter on the shared AppData.DataAccess
' object, runs a stored procedure and closes the connection, so none of these objects is reused
' between steps. BrowseMode and EntryMode switch the buttons between viewing and editing. Add and
' Edit set the shared IsNewRecord flag, which Save reads to choose between insert and update.
Imports System.Data.SqlClient

Public Class frmFeeDetails

    Private Sub frmFeeDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Load fills tblFee twice, once in LoadFees and again in BindFields, and leaves the form
        ' in browse mode with every input disabled.
        Call BrowseMode()
        Call LoadFees()
        Call BindFields()
        Call DisableTextBoxes()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Add sets this flag True and Edit sets it False, and Save reads it to choose between
        ' inserting and updating.
        AppData.DataAccess.IsNewRecord = True

        Call EntryMode()
        Call EnableTextBoxes()
        Call ClearFields()

        txtStudentName.Focus()

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        ' The controls stay bound to the selected row, so Edit starts from that row's values, and
        ' SaveFeeDetails later reads those same controls.
        AppData.DataAccess.IsNewRecord = False

        Call EntryMode()
        Call EnableTextBoxes()

        txtStudentName.Focus()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Dim blnSure As Boolean = MessageBox.Show("Are you sure you want to delete the record", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.Yes

        ' Choosing No leaves the form as it was, with no database call.
        If blnSure Then
            Call DeleteFeeDetails()
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' BindFields fills tblFee again from the database, so any text typed into the bound
        ' controls before Cancel is replaced by the stored values.
        Call BrowseMode()
        Call DisableTextBoxes()
        ' Add and Clear removed the bindings, so they are made again for the row in the grid.
        Call BindFields()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' For example, Add then Save runs spInsertFeeDetails, while Edit then Save runs
        ' spSaveFeeDetails against the FeeID in lblFeeID.
        If AppData.DataAccess.IsNewRecord Then

            Call NewFeeDetails()

        Else

            Call SaveFeeDetails()

        End If

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        Call EntryMode()
        ' Nothing can be entered after Clear, so there is nothing to save.
        btnSave.Enabled = False

        ' The grid stays empty until Load or Cancel assigns tblFee again. EntryMode leaves Load
        ' enabled for this.
        grdFee.DataSource = Nothing

        Call ClearFields()

    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click

        ' BindFields runs the same procedure as LoadFees, so the table is fetched twice here, as
        ' it is on form load.
        Call BrowseMode()
        Call LoadFees()
        Call BindFields()

    End Sub

    Private Sub EntryMode()

        '__ buttons while a record is being entered or edited __

        btnAdd.Enabled = False
        ' Delete is disabled here because lblFeeID may be blank or unbound while entering, and
        ' DeleteFeeDetails relies on it.
        btnEdit.Enabled = False
        btnDelete.Enabled = False
        btnClear.Enabled = False
        ' Load stays enabled so the grid can be refilled after Clear has emptied it.
        btnLoad.Enabled = True
        btnCancel.Enabled = True
        btnSave.Enabled = True

    End Sub

    Private Sub BrowseMode()

        '__ buttons while records are only being viewed __

        btnAdd.Enabled = True
        btnEdit.Enabled = True
        btnDelete.Enabled = True
        btnClear.Enabled = True
        ' Load, Cancel and Save are disabled because there is no pending entry to save or abandon.
        btnLoad.Enabled = False
        btnCancel.Enabled = False
        btnSave.Enabled = False

    End Sub

    Private Sub EnableTextBoxes()

        ' FeeID, StudentID and AmountLeft stay read-only, since they are only shown from tblFee
        ' and never typed in.
        lblFeeID.Enabled = False
        lblStudentID.Enabled = False
        txtStudentName.Enabled = True
        txtFormName.Enabled = True
        txtTerm.Enabled = True
        txtCourseID.Enabled = True
        txtSchoolFeePerTerm.Enabled = True
        txtAmountPaid.Enabled = True
        lblAmountLeft.Enabled = False
        dtpPaymentDate.Enabled = True

    End Sub

    Private Sub DisableTextBoxes()

        lblFeeID.Enabled = False
        lblStudentID.Enabled = False
        txtStudentName.Enabled = False
        txtFormName.Enabled = False
        txtTerm.Enabled = False
        txtCourseID.Enabled = False
        txtSchoolFeePerTerm.Enabled = False
        txtAmountPaid.Enabled = False
        lblAmountLeft.Enabled = False
        dtpPaymentDate.Enabled = False

    End Sub

    Private Sub ClearFields()

        '_____ code that blanks all the TextBoxes _______

        lblFeeID.DataBindings.Clear()
        ' Bindings are removed before the text is blanked, so the blank values are no longer tied
        ' to the current row of tblFee.
        lblStudentID.DataBindings.Clear()
        txtStudentName.DataBindings.Clear()
        txtFormName.DataBindings.Clear()
        txtTerm.DataBindings.Clear()
        txtCourseID.DataBindings.Clear()
        txtSchoolFeePerTerm.DataBindings.Clear()
        txtAmountPaid.DataBindings.Clear()
        lblAmountLeft.DataBindings.Clear()
        dtpPaymentDate.DataBindings.Clear()

        lblFeeID.Text = ""
        lblStudentID.Text = ""
        txtStudentName.Text = ""
        txtFormName.Text = ""
        txtTerm.Text = ""
        txtCourseID.Text = ""
        txtSchoolFeePerTerm.Text = ""
        txtAmountPaid.Text = ""
        lblAmountLeft.Text = ""
        dtpPaymentDate.Text = ""

    End Sub

    Private Sub LoadFees()

        ' The fill opens and closes its own connection, and tblFee is emptied first so rows from
        ' an earlier load are not duplicated.
        AppData.DataAccess.Connection = New SqlConnection(AppData.DataAccess.ConnectionString)
        AppData.DataAccess.Connection.Open()
        AppData.DataAccess.Command = New SqlCommand
        AppData.DataAccess.Command.Connection = AppData.DataAccess.Connection

        AppData.DataAccess.Command.CommandText = "spShowFeeDetails"
        AppData.DataAccess.Command.CommandType = CommandType.StoredProcedure

        AppData.DataAccess.Adapter = New SqlDataAdapter(AppData.DataAccess.Command)
        DsFee1.tblFee.Clear()
        AppData.DataAccess.Adapter.Fill(DsFee1.tblFee)
        AppData.DataAccess.Connection.Close()
        ' The grid is assigned the same tblFee object every time, so controls bound to it keep
        ' following it after a refill.
        grdFee.DataSource = DsFee1.tblFee

    End Sub

    Private Sub BindFields()

        AppData.DataAccess.Connection = New SqlConnection(AppData.DataAccess.ConnectionString)
        AppData.DataAccess.Connection.Open()
        AppData.DataAccess.Command = New SqlCommand
        AppData.DataAccess.Command.Connection = AppData.DataAccess.Connection
        AppData.DataAccess.Command.CommandText = "spShowFeeDetails"
        AppData.DataAccess.Command.CommandType = CommandType.StoredProcedure

        AppData.DataAccess.Adapter = New SqlDataAdapter(AppData.DataAccess.Command)
        ' tblFee is filled again with the same procedure as LoadFees, so the bindings below
        ' refer to freshly loaded rows.
        DsFee1.tblFee.Clear()
        AppData.DataAccess.Adapter.Fill(DsFee1.tblFee)
        AppData.DataAccess.Connection.Close()
        grdFee.DataSource = DsFee1.tblFee

        ' WinForms refuses a second binding to the same property of a control, so the old bindings
        ' must be cleared before they are added again.
        Call ClearFields()

        ' Each control follows the current row of tblFee, which is the row selected in the grid.
        lblFeeID.DataBindings.Add("Text", DsFee1.tblFee, "FeeID")
        lblStudentID.DataBindings.Add("Text", DsFee1.tblFee, "StudentID")
        txtStudentName.DataBindings.Add("Text", DsFee1.tblFee, "StudentName")
        txtFormName.DataBindings.Add("Text", DsFee1.tblFee, "FormName")
        txtTerm.DataBindings.Add("Text", DsFee1.tblFee, "Term")
        txtCourseID.DataBindings.Add("Text", DsFee1.tblFee, "CourseID")
        txtSchoolFeePerTerm.DataBindings.Add("Text", DsFee1.tblFee, "SchoolFeePerTerm")
        txtAmountPaid.DataBindings.Add("Text", DsFee1.tblFee, "AmountPaid")
        lblAmountLeft.DataBindings.Add("Text", DsFee1.tblFee, "AmountLeft")
        ' Formatting is enabled so the PaymentDate column value is converted for the picker's
        ' DateTime Value property.
        dtpPaymentDate.DataBindings.Add("Value", DsFee1.tblFee, "PaymentDate", True)

    End Sub

    Private Sub NewFeeDetails()

        '__code to insert new fee details to the table__

        AppData.DataAccess.Connection = New SqlConnection(AppData.DataAccess.ConnectionString)
        AppData.DataAccess.Connection.Open()
        AppData.DataAccess.Command = New SqlCommand
        AppData.DataAccess.Command.Connection = AppData.DataAccess.Connection

        AppData.DataAccess.Command.CommandText = "spInsertFeeDetails"
        AppData.DataAccess.Command.CommandType = CommandType.StoredProcedure

        ' The student ID sent here is AppData.DataAccess.RowIndex, not lblStudentID.Text. Every
        ' other value is taken from the entry controls as typed.
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@StudentID", AppData.DataAccess.RowIndex))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@StudentName", Me.txtStudentName.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@FormName", Me.txtFormName.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@Term", Me.txtTerm.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@CourseID", Me.txtCourseID.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@SchoolFeePerTerm", Me.txtSchoolFeePerTerm.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@AmountPaid", Me.txtAmountPaid.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@PaymentDate", Me.dtpPaymentDate.Value))

        ' ExecuteNonQuery returns the number of rows affected, so a count of zero or less is
        ' treated as not saved.
        Dim saved As Boolean
        Try
            saved = AppData.DataAccess.Command.ExecuteNonQuery() > 0
        Finally
            ' Finally closes the connection even when the procedure throws. The exception then
            ' still reaches the Save click handler.
            AppData.DataAccess.Connection.Close()
        End Try
        If saved Then
            MessageBox.Show("Fee details saved successfully", Application.ProductName)
            Call BrowseMode()
            Call DisableTextBoxes()
            ' BindFields fills tblFee again and makes the field bindings that Add cleared.
            Call BindFields()
        Else
            ' On failure the form stays in entry mode with the typed values kept, so Save can be
            ' pressed again.
            MessageBox.Show("Record not updated successfully", Application.ProductName)
        End If

    End Sub

    Private Sub SaveFeeDetails()

        Dim intResponse As Integer

        AppData.DataAccess.Connection = New SqlConnection(AppData.DataAccess.ConnectionString)
        AppData.DataAccess.Connection.Open()
        AppData.DataAccess.Command = New SqlCommand
        AppData.DataAccess.Command.Connection = AppData.DataAccess.Connection

        AppData.DataAccess.Command.CommandText = "spSaveFeeDetails"
        AppData.DataAccess.Command.CommandType = CommandType.StoredProcedure
        ' FeeID and StudentID come from the labels bound to the selected row, so the update
        ' targets that row's stored FeeID.
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@FeeID", Me.lblFeeID.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@StudentID", Me.lblStudentID.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@StudentName", Me.txtStudentName.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@FormName", Me.txtFormName.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@Term", Me.txtTerm.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@CourseID", Me.txtCourseID.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@SchoolFeePerTerm", Me.txtSchoolFeePerTerm.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@AmountPaid", Me.txtAmountPaid.Text))
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@PaymentDate", Me.dtpPaymentDate.Value))
        Try
            intResponse = AppData.DataAccess.Command.ExecuteNonQuery()
        Finally
            AppData.DataAccess.Connection.Close()
        End Try

        ' A row count of zero or less shows the failure message and leaves the form in entry mode.
        If intResponse > 0 Then

            MessageBox.Show("Fee details updated successfully", Application.ProductName)
            Call BrowseMode()
            Call DisableTextBoxes()
            ' LoadFees refills the same tblFee the controls are bound to, so the bindings stay in
            ' place without calling BindFields.
            Call LoadFees()

        Else

            MessageBox.Show("Record not updated successfully", Application.ProductName)

        End If

    End Sub

    Private Sub DeleteFeeDetails()

        '_____ code used for deleting a record ______

        AppData.DataAccess.Connection = New SqlConnection(AppData.DataAccess.ConnectionString)
        AppData.DataAccess.Connection.Open()
        AppData.DataAccess.Command = New SqlCommand
        AppData.DataAccess.Command.Connection = AppData.DataAccess.Connection

        AppData.DataAccess.Command.CommandText = "spRemoveFeeDetails"
        AppData.DataAccess.Command.CommandType = CommandType.StoredProcedure

        ' lblFeeID is bound to the grid's current row, so the selected fee record is the one
        ' removed.
        AppData.DataAccess.Command.Parameters.Add(New SqlParameter("@FeeID", Me.lblFeeID.Text))
        Dim deleted As Boolean
        Try
            deleted = AppData.DataAccess.Command.ExecuteNonQuery() > 0
        Finally
            AppData.DataAccess.Connection.Close()
        End Try
        If deleted Then
            MessageBox.Show("Fee details deleted successfully", Application.ProductName)
            ' Only the table is refilled here, and the form is already in browse mode because
            ' Delete is enabled only there.
            Call LoadFees()

        Else

            MessageBox.Show("Record not updated successfully", Application.ProductName)

        End If

    End Sub

End Class
