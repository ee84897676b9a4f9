''' <summary>
''' Fills the grid with the record set picked in the list: each selection creates a new typed table
''' adapter and binds the grid to the table its GetData returns, so every pick reads fresh rows.
''' Positions 0 to 5 map to students, teachers, courses, marks, fees and schools; any other index,
''' such as -1, leaves the grid unchanged.
''' </summary>
Public Class frmReport

    Private Sub cboRecordSet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRecordSet.SelectedIndexChanged
        ' Each record set is read through its DataSet's table adapter, in the order of the list.
        Select Case cboRecordSet.SelectedIndex
            Case 0 : grdReport.DataSource = New dsStudentTableAdapters.tblStudentTableAdapter().GetData()
            Case 1 : grdReport.DataSource = New dsTeacherTableAdapters.tblTeacherTableAdapter().GetData()
            Case 2 : grdReport.DataSource = New dsCourseTableAdapters.tblCourseTableAdapter().GetData()
            Case 3 : grdReport.DataSource = New dsMarkTableAdapters.tblMarkTableAdapter().GetData()
            Case 4 : grdReport.DataSource = New dsFeeTableAdapters.tblFeeTableAdapter().GetData()
            Case 5 : grdReport.DataSource = New dsSchoolTableAdapters.tblSchoolTableAdapter().GetData()
        End Select
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
