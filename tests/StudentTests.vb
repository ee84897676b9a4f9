''' <summary>
''' Checks the students screen: opening it lists a seeded student with the derived full name and
''' age, Add then Save inserts a student, a Delete answered No keeps it, and Save after Clear
''' inserts nothing. AllowOneConnection makes any connection these steps leave open show up as a
''' timeout on the next call.
''' </summary>
Public Class StudentTests

    Public Sub New()
        Connect()
    End Sub

    <Fact>
    Public Sub OpenListsStudentsAndAddInsertsOne()
        AllowOneConnection()
        ' The student is seeded before the screen opens so that its load lists the student.
        Scalar("INSERT INTO tblStudent (FirstName, LastName, Gender, BirthDate, GuardianName) VALUES (@p0, 'Turing', 'M', '2010-06-23', 'Ethel')", "Alan")
        Dim form As frmStudents = SMS.My.MyProject.Forms.frmStudents
        ' Load stops where LoadStudentForm binds the boxes through hidden property names; the start
        ' shows that error and the screen opens with the grid filled.
        form.Show()
        Try
            ' Single throws unless exactly one student has this first name.
            Dim listed = form.StudentData.tblStudent.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("FirstName")) = "Alan")
            ' The full name is compared with two spaces between the parts, exactly as the screen's
            ' data builds it.
            Assert.Equal("Alan  Turing", listed("FullName"))
            ' Age counts whole calendar years only: in year Y it is Y minus the birth year, even
            ' before the birthday has passed.
            Assert.Equal(Date.Today.Year - 2010, CInt(listed("Age")))
            ' The grid is bound to the very same table instance, not to a copy.
            Assert.Same(form.StudentData.tblStudent, form.grdStudent.DataSource)

            form.btnAdd.PerformClick()
            Assert.True(form.btnSave.Enabled)
            form.txtFirstName.Text = "Katherine"
            form.txtLastName.Text = "Johnson"
            form.txtGender.Text = "F"
            form.txtGuardianName.Text = "Joylette"
            form.btnSave.PerformClick()
            Assert.Equal(1L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM tblStudent WHERE FirstName = @p0", "Katherine")))
            Assert.Contains(form.StudentData.tblStudent.Rows.Cast(Of DataRow)(), Function(r) CStr(r("FirstName")) = "Katherine")
            ' Add is enabled again after a successful save.
            Assert.True(form.btnAdd.Enabled)

            ' The harness answers the next question No, then goes back to Yes.
            AnswerNext(DialogResult.No)
            form.btnDelete.PerformClick()
            Assert.Equal("Are you sure to Delete?", Messages.Last())
            ' Answering No leaves the student in the database.
            Assert.Equal(1L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM tblStudent WHERE FirstName = @p0", "Katherine")))

            ' Clear leaves nothing to save.
            Dim students As Object = Scalar("SELECT COUNT(*) FROM tblStudent")
            ' Save after Clear must leave the student count as it was.
            form.btnClear.PerformClick()
            form.btnSave.PerformClick()
            Assert.Equal(students, Scalar("SELECT COUNT(*) FROM tblStudent"))
        Finally
            form.Close()
        End Try
    End Sub

End Class
