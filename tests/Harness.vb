Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Reflection

''' <summary>
''' Test helpers: points SMS at the stand-in the way the start does, answers the message boxes the
''' screens show (recording their text), and reads the database directly.
''' </summary>
Public Module Harness

    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly ClosedScreens As New List(Of Form)
    Private closeScreen As Boolean
    Private answer As DialogResult = DialogResult.Yes
    Private WithEvents dialogTimer As Timer

    ''' <summary>
    ''' The test runner's process does not read SMS.exe.config, so the program's own setting is
    ''' taken from it here; then DataAccess takes it from My.Settings, as the start does, and the
    ''' start's My.Application is made.
    ''' </summary>
    Public Sub Connect()
        Dim config = ConfigurationManager.OpenExeConfiguration(GetType(frmTeacher).Assembly.Location)
        SMS.My.MySettings.Default("SMSConnectionString") = config.ConnectionStrings.ConnectionStrings("SMS.My.MySettings.SMSConnectionString").ConnectionString
        AppData.DataAccess.ConnectionString = SMS.My.MySettings.Default.SMSConnectionString
        Assert.NotNull(SMS.My.MyProject.Application)
        If dialogTimer Is Nothing Then
            dialogTimer = New Timer With {.Interval = 50}
            dialogTimer.Start()
        End If
        Messages.Clear()
        answer = DialogResult.Yes
    End Sub

    ''' <summary>The next screen opened modally is closed again once it shows.</summary>
    Public Sub CloseNextScreen()
        closeScreen = True
    End Sub

    ''' <summary>The answer given to the next question (Yes unless set).</summary>
    Public Sub AnswerNext(result As DialogResult)
        answer = result
    End Sub

    Private Sub dialogTimer_Tick(sender As Object, e As EventArgs) Handles dialogTimer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                Dim buttons = CType(f.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MessageBoxButtons)
                f.DialogResult = If(buttons = MessageBoxButtons.OK, DialogResult.OK, answer)
                answer = DialogResult.Yes
            ElseIf closeScreen AndAlso f.Modal AndAlso f.Visible Then
                closeScreen = False
                ClosedScreens.Add(f)
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Makes the grid row whose first cell holds the id the current row.</summary>
    Public Sub SelectRow(grid As DataGridView, id As Integer)
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(0).Value) = id).Cells(0)
    End Sub

    ''' <summary>Signs in through a new frmLogin, as the start's screen does.</summary>
    Public Function SignIn(name As String, password As String) As frmLogin
        Dim login As New frmLogin()
        login.Show()
        login.txtLoginName.Text = name
        login.txtPassword.Text = password
        login.btnLogin.PerformClick()
        Return login
    End Function

    ''' <summary>
    ''' Leaves SMS one pooled connection, so a connection that a screen leaves open makes its next
    ''' open time out.
    ''' </summary>
    Public Sub AllowOneConnection()
        AppData.DataAccess.ConnectionString &= ";Max Pool Size=1;Connect Timeout=2"
    End Sub

    Public Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using connection As New SqlConnection(AppData.DataAccess.ConnectionString)
            connection.Open()
            Using command As New SqlCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

End Module
