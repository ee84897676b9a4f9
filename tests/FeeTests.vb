''' <summary>
''' Exercises the fee details screen. The first test saves an unchanged edit of a seeded fee and
''' checks that its student is kept, then adds a fee, checks the amount left that is derived from
''' it, edits it, and deletes it. It also checks that a save the server refuses and a Cancel leave
''' the screen able to delete the fee it shows, with one pooled connection so that any connection
''' left open surfaces as a timeout. The second test deletes a loaded fee underneath the screen and
''' expects the update to report failure.
''' </summary>
Public Class FeeTests

    Public Sub New()
        Connect()
    End Sub

    <Fact>
    Public Sub AddEditDeleteFee()
        AllowOneConnection()
        ' The seeded payment date is today, so the date picker can later be checked against
        ' Date.Today.
        Scalar("INSERT INTO tblFee (StudentID, StudentName, CourseID, SchoolFeePerTerm, AmountPaid, PaymentDate) VALUES (1, @p0, 1, 100, 100, @p1)", "Paid Today", Date.Today)
        Dim form As frmFeeDetails = SMS.My.MyProject.Forms.frmFeeDetails
        form.Show()
        Try
            ' Saving an edit keeps the fee's student.
            Dim paidToday As Integer = CInt(Scalar("SELECT FeeID FROM tblFee WHERE StudentName = @p0", "Paid Today"))
            ' Edit followed at once by Save changes nothing on screen, so the stored StudentID
            ' must still be 1 afterwards.
            SelectRow(form.grdFee, paidToday)
            form.btnEdit.PerformClick()
            form.btnSave.PerformClick()
            Assert.Equal("Fee details updated successfully", Messages.Last())
            Assert.Equal(1, CInt(Scalar("SELECT StudentID FROM tblFee WHERE FeeID = @p0", paidToday)))

            form.btnAdd.PerformClick()
            form.txtStudentName.Text = "Ada Lovelace"
            form.txtFormName.Text = "Form 2"
            form.txtTerm.Text = "Term 1"
            form.txtCourseID.Text = "3"
            form.txtSchoolFeePerTerm.Text = "1500.50"
            form.txtAmountPaid.Text = "500"
            form.dtpPaymentDate.Value = New Date(2026, 9, 1)
            form.btnSave.PerformClick()
            Assert.Equal("Fee details saved successfully", Messages.Last())
            Dim row As DataRow = form.DsFee1.tblFee.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("StudentName")) = "Ada Lovelace")
            ' AmountLeft is the fee per term minus the amount paid: 1500.50 − 500 = 1000.50.
            Assert.Equal(1000.5D, CDec(row("AmountLeft")))
            Dim feeId As Integer = CInt(row("FeeID"))

            form.btnLoad.PerformClick()
            SelectRow(form.grdFee, paidToday)
            ' Moving between rows must move the date picker to each row's own stored PaymentDate:
            ' the seeded one first, then the added one.
            Assert.Equal(Date.Today, form.dtpPaymentDate.Value.Date)
            SelectRow(form.grdFee, feeId)
            Assert.Equal("Term 1", form.txtTerm.Text)
            Assert.Equal(New Date(2026, 9, 1), form.dtpPaymentDate.Value.Date)
            form.btnEdit.PerformClick()
            form.txtAmountPaid.Text = "1500.50"
            form.btnSave.PerformClick()
            Assert.Equal("Fee details updated successfully", Messages.Last())
            ' Paying the whole 1500.50 leaves 1500.50 − 1500.50 = 0.
            Assert.Equal(0D, Convert.ToDecimal(Scalar("SELECT AmountLeft FROM tblFee WHERE FeeID = @p0", feeId)))
            ' The edit keeps the payment date picked at insert.
            Assert.Equal(New Date(2026, 9, 1), CDate(Scalar("SELECT PaymentDate FROM tblFee WHERE FeeID = @p0", feeId)).Date)

            SelectRow(form.grdFee, feeId)
            form.btnDelete.PerformClick()
            Assert.Equal("Fee details deleted successfully", Messages.Last())
            Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM tblFee WHERE StudentName = @p0", "Ada Lovelace")))

            ' A save the server refuses gives its connection back, and Cancel after Add binds the
            ' boxes again, so Delete removes the fee they show.
            form.btnAdd.PerformClick()
            ' Text in the amount box makes the server reject the save, and the SqlException
            ' escapes PerformClick. With one pooled connection, the Delete and Scalar that follow
            ' work only if the failed save closed its connection.
            form.txtAmountPaid.Text = "five hundred"
            Assert.IsType(Of SqlClient.SqlException)(Record.Exception(Sub() form.btnSave.PerformClick()))
            form.btnCancel.PerformClick()
            ' After Cancel, the label shows the fee the boxes are bound to again; that fee is the
            ' one Delete removes.
            Dim shown As String = form.lblFeeID.Text
            form.btnDelete.PerformClick()
            Assert.Equal("Fee details deleted successfully", Messages.Last())
            Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM tblFee WHERE FeeID = @p0", shown)))

            ' Clear leaves nothing to save.
            Dim fees As Object = Scalar("SELECT COUNT(*) FROM tblFee")
            ' The row count before and after Save must match, so nothing is inserted after Clear.
            form.btnClear.PerformClick()
            form.btnSave.PerformClick()
            Assert.Equal(fees, Scalar("SELECT COUNT(*) FROM tblFee"))
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SavingAnEditOfAFeeThatIsGoneFails()
        ' PaymentDate is left out, and nothing has been paid.
        Scalar("INSERT INTO tblFee (StudentID, StudentName, CourseID, SchoolFeePerTerm, AmountPaid) VALUES (1, @p0, 1, 100, 0)", "Gone Student")
        Dim form As frmFeeDetails = SMS.My.MyProject.Forms.frmFeeDetails
        form.Show()
        Try
            Dim feeId As Integer = CInt(Scalar("SELECT FeeID FROM tblFee WHERE StudentName = @p0", "Gone Student"))
            SelectRow(form.grdFee, feeId)
            ' Selecting the row shows no box.
            Assert.Empty(Messages)
            ' The row is removed after the screen loaded it, so the screen now holds a fee that no
            ' longer exists.
            Scalar("DELETE FROM tblFee WHERE FeeID = @p0", feeId)
            form.btnEdit.PerformClick()
            form.btnSave.PerformClick()
            Assert.Equal("Record not updated successfully", Messages.Last())
            ' After the failed update, Add stays disabled.
            Assert.False(form.btnAdd.Enabled)
        Finally
            form.Close()
        End Try
    End Sub

End Class
