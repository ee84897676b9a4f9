''' <summary>
''' Drives the teacher form through its buttons and checks each step twice: against the latest entry
''' in Messages and against tblTeacher, queried directly with Scalar. In the first test the steps
''' depend on each other: the ID of the teacher that Save inserts is read back by name, then used to
''' select the grid row, to check the edit and to confirm the delete. The second test deletes a row
''' behind the form's back after selecting it, so the edit's Save must report a failure. Both tests
''' close the default form instance in Finally, so the next My.Forms access creates a new one.
''' </summary>
Public Class TeacherTests

    Public Sub New()
        Connect()
    End Sub

    <Fact>
    Public Sub AddEditDeleteTeacher()
        AllowOneConnection()
        Dim form As frmTeacher = SMS.My.MyProject.Forms.frmTeacher
        form.Show()
        Try
            form.btnAdd.PerformClick()
            form.txtTeacherName.Text = "Grace Hopper"
            form.txtPhoneNo.Text = "555-0100"
            form.txtEmail.Text = "grace@school.example"
            form.txtAddress.Text = "1 Main St"
            form.txtCourseName.Text = "Maths"
            form.btnSave.PerformClick()
            Assert.Equal("Record Inserted Sucessfully", Messages.Last())
            ' The ID is read from the database, so the next assertion shows that the form's
            ' dataset holds the key the database assigned.
            Dim id As Integer = CInt(Scalar("SELECT TeacherID FROM tblTeacher WHERE TeacherName = @p0", "Grace Hopper"))
            Assert.Contains(form.DsTeacher1.tblTeacher.Rows.Cast(Of DataRow)(), Function(r) CInt(r("TeacherID")) = id)

            form.btnLoad.PerformClick()
            ' Reload first so the grid reflects the table, then select by ID. The name check
            ' proves the text boxes follow the selected row.
            SelectRow(form.grdTeacher, id)
            Assert.Equal("Grace Hopper", form.txtTeacherName.Text)
            form.btnEdit.PerformClick()
            form.txtPhoneNo.Text = "555-0199"
            form.btnSave.PerformClick()
            Assert.Equal("Record Sucessfully Updated", Messages.Last())
            ' Read back from the table, so the update is proven stored and not only shown on the
            ' form.
            Assert.Equal("555-0199", Scalar("SELECT PhoneNo FROM tblTeacher WHERE TeacherID = @p0", id))

            ' Cancel after Add binds the boxes again, so Delete still removes the teacher shown.
            form.btnAdd.PerformClick()
            form.btnCancel.PerformClick()
            form.btnDelete.PerformClick()
            Assert.Equal("Record Deleted Sucessfully", Messages.Last())
            ' COUNT(*) is converted to Int64 before comparing with 0L, because the boxed type it
            ' comes back as depends on the provider.
            Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM tblTeacher WHERE TeacherID = @p0", id)))

            ' Clear leaves nothing to save.
            Dim teachers As Object = Scalar("SELECT COUNT(*) FROM tblTeacher")
            form.btnClear.PerformClick()
            form.btnSave.PerformClick()
            Assert.Equal(teachers, Scalar("SELECT COUNT(*) FROM tblTeacher"))
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UpdatingATeacherThatIsGoneShowsTheFailure()
        ' Inserted before the form is shown. Unlike the first test, there is no Load click before
        ' the row is selected.
        Scalar("INSERT INTO tblTeacher (TeacherName, PhoneNo, CourseID, CourseName) VALUES (@p0, '1', 1, 'Art')", "Gone Teacher")
        Dim form As frmTeacher = SMS.My.MyProject.Forms.frmTeacher
        form.Show()
        Try
            Dim id As Integer = CInt(Scalar("SELECT TeacherID FROM tblTeacher WHERE TeacherName = @p0", "Gone Teacher"))
            SelectRow(form.grdTeacher, id)
            ' The form still holds the selected row, but the table no longer has it, so Save after
            ' Edit finds nothing to update.
            Scalar("DELETE FROM tblTeacher WHERE TeacherID = @p0", id)
            form.btnEdit.PerformClick()
            form.btnSave.PerformClick()
            Assert.Equal("Record not Added", Messages.Last())
        Finally
            form.Close()
        End Try
    End Sub

End Class
