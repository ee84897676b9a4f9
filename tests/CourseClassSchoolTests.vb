''' <summary>
''' Drives the course, school and class screens through their buttons as a user would, and checks
''' each result two ways: by the message box text that the harness records, and by rows read
''' straight from the database with Scalar. Each test shows its screen, works through add, load,
''' edit, save, cancel, delete and clear in that order, and closes the screen in a Finally block so
''' a failed assertion does not leave it open. After an insert, the new id is read back by name and
''' handed to SelectRow, which makes that record the current grid row before Edit or Delete. One
''' school test instead changes a loaded row in the database and expects the screen's save to fail.
''' </summary>
Public Class CourseClassSchoolTests

    Public Sub New()
        ' xUnit builds a new instance for each test, so Connect runs before every test: it points
        ' DataAccess at the configured database and empties Messages, which makes Messages.Last
        ' refer only to this test's boxes.
        Connect()
    End Sub

    <Fact>
    Public Sub CourseScreenListsAddsEditsDeletes()
        ' The course is seeded before the screen is shown, so the list the screen fills when it
        ' opens must already include it; the extra argument binds to @p0.
        Scalar("INSERT INTO pf.tblCourse (CourseName, StudentID, ClassName) VALUES (@p0, 1, 'F1')", "Biology")
        Dim form As frmCourse = SMS.My.MyProject.Forms.frmCourse
        form.Show()
        Try
            ' This reads the dataset the screen filled while it was shown, not the database.
            Assert.Contains(form.DsCourse1.tblCourse.Rows.Cast(Of DataRow)(), Function(r) CStr(r("CourseName")) = "Biology")
            form.btnAdd.PerformClick()
            form.txtCourseName.Text = "Physics"
            form.txtStudentID.Text = "7"
            form.txtClassName.Text = "F2"
            form.btnSave.PerformClick()
            ' The message box blocks PerformClick until the harness timer answers it, so by the
            ' time this line runs its text is already the last entry in Messages.
            Assert.Equal("Record inserted successfully", Messages.Last())
            ' The insert returns no id, so the id is looked up by the name and student id that
            ' were just typed in.
            Dim id As Integer = CInt(Scalar("SELECT CourseID FROM pf.tblCourse WHERE CourseName = @p0 AND StudentID = 7", "Physics"))

            ' Load refreshes the grid so the new row is there; SelectRow throws if no row's first
            ' cell holds the id.
            form.btnLoad.PerformClick()
            SelectRow(form.grdCourse, id)
            form.btnEdit.PerformClick()
            form.txtClassName.Text = "F3"
            form.btnSave.PerformClick()
            Assert.Equal("Record updated successfully", Messages.Last())
            ' This checks that the edit reached the database, not just the grid.
            Assert.Equal("F3", Scalar("SELECT ClassName FROM pf.tblCourse WHERE CourseID = @p0", id))

            ' Cancel drops what Edit typed (validated as when the box loses focus), and after Add it
            ' binds the boxes again, so an edit is written to the course shown and nothing else.
            form.btnEdit.PerformClick()
            form.txtCourseName.Text = "Chemistry"
            ' ValidateChildren pushes the typed name into the bound data, as losing focus would,
            ' so Cancel has to discard a change that is already in the data source.
            form.ValidateChildren()
            form.btnCancel.PerformClick()
            form.btnAdd.PerformClick()
            form.btnCancel.PerformClick()
            ' After Add and Cancel, the id label shows the record the boxes are bound to again; it
            ' is passed to @p0 as text.
            Dim shown As String = form.lblCourseID.Text
            form.btnEdit.PerformClick()
            form.txtClassName.Text = "F4"
            form.btnSave.PerformClick()
            Assert.Equal("F4", Scalar("SELECT ClassName FROM pf.tblCourse WHERE CourseID = @p0", shown))
            ' No course with the cancelled name means the discarded change was not written along
            ' with the later edit.
            Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM pf.tblCourse WHERE CourseName = @p0", "Chemistry")))

            ' The inserted course is selected again because the current row after Cancel is the
            ' one in the label, which may be a different course.
            SelectRow(form.grdCourse, id)
            form.btnDelete.PerformClick()
            Assert.Equal("Record deleted successfully", Messages.Last())
            Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM pf.tblCourse WHERE CourseID = @p0", id)))

            ' Clear leaves nothing to save.
            Dim shownMessages As Integer = Messages.Count
            ' The message count is taken before Clear; the same count after Save means Save showed
            ' no box at all, neither success nor failure.
            form.btnClear.PerformClick()
            form.btnSave.PerformClick()
            Assert.Equal(shownMessages, Messages.Count)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SchoolScreenListsAddsEditsDeletes()
        ' Nothing is seeded here; the test adds its own school and checks for it in the form's
        ' dataset.
        Dim form As frmSchool = SMS.My.MyProject.Forms.frmSchool
        form.Show()
        Try
            form.btnAdd.PerformClick()
            form.txtSchoolName.Text = "Hill School"
            form.txtLocation.Text = "North"
            form.btnSave.PerformClick()
            Assert.Equal("Record inserted successfully", Messages.Last())
            Dim id As Integer = CInt(Scalar("SELECT SchoolID FROM tblSchool WHERE SchoolName = @p0", "Hill School"))
            ' The new id is in the form's dataset straight after Save, before Load is pressed.
            Assert.Contains(form.DsSchool1.tblSchool.Rows.Cast(Of DataRow)(), Function(r) CInt(r("SchoolID")) = id)

            form.btnLoad.PerformClick()
            SelectRow(form.grdSchool, id)
            form.btnEdit.PerformClick()
            ' Website was left empty at insert, so this update fills a column for the first time.
            form.txtWebsite.Text = "hill.example"
            form.btnSave.PerformClick()
            Assert.Equal("Record updated successfully", Messages.Last())
            Assert.Equal("hill.example", Scalar("SELECT Website FROM tblSchool WHERE SchoolID = @p0", id))

            ' Cancel drops what Edit typed (validated as when the box loses focus), and after Add it
            ' binds the boxes again, so an edit is written to the school shown and nothing else.
            form.btnEdit.PerformClick()
            form.txtSchoolName.Text = "Dale School"
            ' The name change is committed to the bound row before Cancel, the same way as in the
            ' course test.
            form.ValidateChildren()
            form.btnCancel.PerformClick()
            form.btnAdd.PerformClick()
            form.btnCancel.PerformClick()
            ' This is the school bound after the Add and Cancel pair; the edit below must land on
            ' this id.
            Dim shown As String = form.lblSchoolID.Text
            form.btnEdit.PerformClick()
            form.txtLocation.Text = "South"
            form.btnSave.PerformClick()
            Assert.Equal("South", Scalar("SELECT Location FROM tblSchool WHERE SchoolID = @p0", shown))
            ' No row with the cancelled name means Cancel threw the change away.
            Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM tblSchool WHERE SchoolName = @p0", "Dale School")))

            ' The inserted school is selected again before Delete, since the bound row may be
            ' another school.
            SelectRow(form.grdSchool, id)
            form.btnDelete.PerformClick()
            Assert.Equal("Record deleted successfully", Messages.Last())
            Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM tblSchool WHERE SchoolID = @p0", id)))

            ' Clear leaves nothing to save.
            Dim shownMessages As Integer = Messages.Count
            ' Save after Clear must show no box, so the count of recorded messages stays the same.
            form.btnClear.PerformClick()
            form.btnSave.PerformClick()
            Assert.Equal(shownMessages, Messages.Count)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SavingAnEditOfASchoolChangedElsewhereFails()
        ' Seeded before Show so the loaded copy holds Location 'East'.
        Scalar("INSERT INTO tblSchool (SchoolName, Location) VALUES (@p0, 'East')", "Vale School")
        Dim form As frmSchool = SMS.My.MyProject.Forms.frmSchool
        form.Show()
        Try
            Dim id As Integer = CInt(Scalar("SELECT SchoolID FROM tblSchool WHERE SchoolName = @p0", "Vale School"))
            SelectRow(form.grdSchool, id)
            ' Location is changed in the database after the screen loaded the row, so the screen's
            ' copy no longer matches what is stored.
            Scalar("UPDATE tblSchool SET Location = 'West' WHERE SchoolID = @p0", id)
            form.btnEdit.PerformClick()
            form.txtSchoolName.Text = "Vale High"
            form.btnSave.PerformClick()
            ' The stale save is refused with a message and the stored name is left as it was; the
            ' update does not overwrite the other change.
            Assert.Equal("Record not saved", Messages.Last())
            Assert.Equal("Vale School", Scalar("SELECT SchoolName FROM tblSchool WHERE SchoolID = @p0", id))
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ClassScreenListsAddsEditsDeletes()
        ' With one pooled connection and a two-second connect timeout, any click that leaves its
        ' connection open makes the next open fail, including the test's own Scalar calls.
        AllowOneConnection()
        Dim form As frmClass = SMS.My.MyProject.Forms.frmClass
        form.Show()
        Try
            form.btnAdd.PerformClick()
            form.txtClassName.Text = "Form 4B"
            form.btnSave.PerformClick()
            Assert.Equal("Record inserted successfully", Messages.Last())
            Dim id As Integer = CInt(Scalar("SELECT ClassID FROM tblClass WHERE ClassName = @p0", "Form 4B"))

            form.btnLoad.PerformClick()
            SelectRow(form.grdClass, id)
            form.btnEdit.PerformClick()
            form.txtClassName.Text = "Form 4C"
            form.btnSave.PerformClick()
            Assert.Equal("Record updated successfully", Messages.Last())
            Assert.Equal("Form 4C", Scalar("SELECT ClassName FROM tblClass WHERE ClassID = @p0", id))

            ' Cancel after Add binds the boxes again, so Delete still removes the class shown.
            form.btnAdd.PerformClick()
            ' Cancel after Add binds the boxes back to the edited class, so the Delete that
            ' follows removes the class with this id.
            form.btnCancel.PerformClick()
            form.btnDelete.PerformClick()
            Assert.Equal("Record deleted successfully", Messages.Last())
            Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM tblClass WHERE ClassID = @p0", id)))

            ' Clear leaves nothing to save.
            Dim classes As Object = Scalar("SELECT COUNT(*) FROM tblClass")
            ' Both counts come back boxed from COUNT(*), so equal values compare as equal.
            form.btnClear.PerformClick()
            form.btnSave.PerformClick()
            Assert.Equal(classes, Scalar("SELECT COUNT(*) FROM tblClass"))
        Finally
            form.Close()
        End Try
    End Sub

End Class
