' Shared state for database work: login fields, a connection string, and one set of SQL Server
' connection, command, reader and adapter objects visible to the whole program.
Namespace Global.AppData
Module DataAccess
    Public ErrorCode As Integer
    Public UserName As String
    Public Password As String
    ''' <summary>
    ''' Fetched from the resource-string lookup when the module is first initialized, not written
    ''' inline.
    ''' </summary>
    Public ConnectionString As String = ResourceStrings.ResourceStrings.fZh1ZVmdD2(254526)
    Public Connection As SqlClient.SqlConnection
    Public Command As SqlClient.SqlCommand
    Public Reader As SqlClient.SqlDataReader
    Public Adapter As SqlClient.SqlDataAdapter
    Public IsNewRecord As Boolean
    Public RowIndex As Integer
    Public CurrentItem As SMS.clsListItem = New SMS.clsListItem()
    Public ItemCount As Integer
End Module
End Namespace
