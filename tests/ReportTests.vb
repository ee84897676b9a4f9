''' <summary>
''' Checks the report screen. Picking each entry of the record-set list fills the grid with a
''' DataTable, and its row count must equal COUNT(*) on the matching table. The grid must also be
''' read-only. A mark and a student are seeded first so those tables have rows to list.
''' </summary>
Public Class ReportTests

    Public Sub New()
        Connect()
    End Sub

    <Fact>
    Public Sub EachRecordSetListsTheRowsTheDatabaseHolds()
        Scalar("INSERT INTO tblMark (CourseID, StudentID, CourseName, StudentName, Mark) VALUES (1, 1, 'Maths', @p0, 'A')", "Annie Easley")
        Scalar("INSERT INTO tblStudent (FirstName, LastName, Gender, BirthDate, GuardianName) VALUES (@p0, 'Easley', 'F', '2011-04-23', 'Bessie')", "Annie")
        ' The order matters: index i of the list must select tables(i), so index 3 is the marks.
        Dim tables As String() = {"tblStudent", "tblTeacher", "pf.tblCourse", "tblMark", "tblFee", "tblSchool"}
        Dim form As frmReport = SMS.My.MyProject.Forms.frmReport
        form.Show()
        Try
            For i As Integer = 0 To tables.Length - 1
                ' Setting SelectedIndex raises the change handler that rebinds the grid; no button
                ' is pressed.
                form.cboRecordSet.SelectedIndex = i
                Dim listed As DataTable = CType(form.grdReport.DataSource, DataTable)
                Assert.Equal(Convert.ToInt32(Scalar("SELECT COUNT(*) FROM " & tables(i))), listed.Rows.Count)
            Next
            form.cboRecordSet.SelectedIndex = 3
            ' The seeded mark shows up by student name in the marks listing.
            Assert.Contains(CType(form.grdReport.DataSource, DataTable).Rows.Cast(Of DataRow)(), Function(r) CStr(r("StudentName")) = "Annie Easley")
            Assert.True(form.grdReport.ReadOnly)
        Finally
            form.Close()
        End Try
    End Sub

End Class
