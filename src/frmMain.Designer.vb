<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnRestart = New System.Windows.Forms.Button()
        Me.btnStudent = New System.Windows.Forms.Button()
        Me.btnChangeUserPassword = New System.Windows.Forms.Button()
        Me.btnCourse = New System.Windows.Forms.Button()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.btnSchool = New System.Windows.Forms.Button()
        Me.btnFee = New System.Windows.Forms.Button()
        Me.btnRegistration = New System.Windows.Forms.Button()
        Me.btnMarks = New System.Windows.Forms.Button()
        Me.btnClass = New System.Windows.Forms.Button()
        Me.btnTeachers = New System.Windows.Forms.Button()
        Me.label1 = New System.Windows.Forms.Label()
        Me.MenuPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.MenuPanel.SuspendLayout()
        Me.SuspendLayout()
        Me.btnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font(ResourceStrings.ResourceStrings.fZh1ZVmdD2(245260), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.White
        Me.btnExit.Location = New System.Drawing.Point(3, 454)
        Me.btnExit.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250086)
        Me.btnExit.Size = New System.Drawing.Size(204, 37)
        Me.btnExit.TabIndex = 37
        Me.btnExit.Text = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250104)
        Me.btnExit.UseVisualStyleBackColor = True
        Me.btnRestart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRestart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRestart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRestart.Font = New System.Drawing.Font(ResourceStrings.ResourceStrings.fZh1ZVmdD2(245260), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestart.ForeColor = System.Drawing.Color.White
        Me.btnRestart.Location = New System.Drawing.Point(3, 413)
        Me.btnRestart.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250118)
        Me.btnRestart.Size = New System.Drawing.Size(204, 35)
        Me.btnRestart.TabIndex = 39
        Me.btnRestart.Text = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250142)
        Me.btnRestart.UseVisualStyleBackColor = True
        Me.btnStudent.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStudent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStudent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStudent.Font = New System.Drawing.Font(ResourceStrings.ResourceStrings.fZh1ZVmdD2(245260), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStudent.ForeColor = System.Drawing.Color.White
        Me.btnStudent.Location = New System.Drawing.Point(3, 3)
        Me.btnStudent.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250186)
        Me.btnStudent.Size = New System.Drawing.Size(204, 35)
        Me.btnStudent.TabIndex = 28
        Me.btnStudent.Text = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250210)
        Me.btnStudent.UseVisualStyleBackColor = True
        Me.btnChangeUserPassword.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeUserPassword.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnChangeUserPassword.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangeUserPassword.Font = New System.Drawing.Font(ResourceStrings.ResourceStrings.fZh1ZVmdD2(245260), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeUserPassword.ForeColor = System.Drawing.Color.White
        Me.btnChangeUserPassword.Location = New System.Drawing.Point(3, 372)
        Me.btnChangeUserPassword.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250248)
        Me.btnChangeUserPassword.Size = New System.Drawing.Size(204, 35)
        Me.btnChangeUserPassword.TabIndex = 38
        Me.btnChangeUserPassword.Text = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250294)
        Me.btnChangeUserPassword.UseVisualStyleBackColor = True
        Me.btnCourse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCourse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCourse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCourse.Font = New System.Drawing.Font(ResourceStrings.ResourceStrings.fZh1ZVmdD2(245260), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCourse.ForeColor = System.Drawing.Color.White
        Me.btnCourse.Location = New System.Drawing.Point(3, 44)
        Me.btnCourse.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250340)
        Me.btnCourse.Size = New System.Drawing.Size(204, 35)
        Me.btnCourse.TabIndex = 29
        Me.btnCourse.Text = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250362)
        Me.btnCourse.UseVisualStyleBackColor = True
        Me.btnReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Font = New System.Drawing.Font(ResourceStrings.ResourceStrings.fZh1ZVmdD2(245260), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.ForeColor = System.Drawing.Color.White
        Me.btnReport.Location = New System.Drawing.Point(3, 331)
        Me.btnReport.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250396)
        Me.btnReport.Size = New System.Drawing.Size(204, 35)
        Me.btnReport.TabIndex = 35
        Me.btnReport.Text = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250418)
        Me.btnReport.UseVisualStyleBackColor = True
        Me.btnSchool.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSchool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSchool.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSchool.Font = New System.Drawing.Font(ResourceStrings.ResourceStrings.fZh1ZVmdD2(245260), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSchool.ForeColor = System.Drawing.Color.White
        Me.btnSchool.Location = New System.Drawing.Point(3, 290)
        Me.btnSchool.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250452)
        Me.btnSchool.Size = New System.Drawing.Size(204, 35)
        Me.btnSchool.TabIndex = 36
        Me.btnSchool.Text = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250474)
        Me.btnSchool.UseVisualStyleBackColor = True
        Me.btnFee.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFee.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFee.Font = New System.Drawing.Font(ResourceStrings.ResourceStrings.fZh1ZVmdD2(245260), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFee.ForeColor = System.Drawing.Color.White
        Me.btnFee.Location = New System.Drawing.Point(3, 85)
        Me.btnFee.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250508)
        Me.btnFee.Size = New System.Drawing.Size(204, 35)
        Me.btnFee.TabIndex = 30
        Me.btnFee.Text = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250524)
        Me.btnFee.UseVisualStyleBackColor = True
        Me.btnRegistration.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRegistration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRegistration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRegistration.Font = New System.Drawing.Font(ResourceStrings.ResourceStrings.fZh1ZVmdD2(245260), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegistration.ForeColor = System.Drawing.Color.White
        Me.btnRegistration.Location = New System.Drawing.Point(3, 249)
        Me.btnRegistration.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250552)
        Me.btnRegistration.Size = New System.Drawing.Size(204, 35)
        Me.btnRegistration.TabIndex = 34
        Me.btnRegistration.Text = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250586)
        Me.btnRegistration.UseVisualStyleBackColor = True
        Me.btnMarks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMarks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMarks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMarks.Font = New System.Drawing.Font(ResourceStrings.ResourceStrings.fZh1ZVmdD2(245260), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMarks.ForeColor = System.Drawing.Color.White
        Me.btnMarks.Location = New System.Drawing.Point(3, 126)
        Me.btnMarks.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250632)
        Me.btnMarks.Size = New System.Drawing.Size(204, 35)
        Me.btnMarks.TabIndex = 31
        Me.btnMarks.Text = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250652)
        Me.btnMarks.UseVisualStyleBackColor = True
        Me.btnClass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClass.Font = New System.Drawing.Font(ResourceStrings.ResourceStrings.fZh1ZVmdD2(245260), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClass.ForeColor = System.Drawing.Color.White
        Me.btnClass.Location = New System.Drawing.Point(3, 208)
        Me.btnClass.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250684)
        Me.btnClass.Size = New System.Drawing.Size(204, 35)
        Me.btnClass.TabIndex = 33
        Me.btnClass.Text = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250704)
        Me.btnClass.UseVisualStyleBackColor = True
        Me.btnTeachers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTeachers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTeachers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTeachers.Font = New System.Drawing.Font(ResourceStrings.ResourceStrings.fZh1ZVmdD2(245260), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTeachers.ForeColor = System.Drawing.Color.White
        Me.btnTeachers.Location = New System.Drawing.Point(3, 167)
        Me.btnTeachers.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250736)
        Me.btnTeachers.Size = New System.Drawing.Size(204, 35)
        Me.btnTeachers.TabIndex = 32
        Me.btnTeachers.Text = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250762)
        Me.btnTeachers.UseVisualStyleBackColor = True
        Me.label1.BackColor = System.Drawing.Color.Blue
        Me.label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.label1.Font = New System.Drawing.Font(ResourceStrings.ResourceStrings.fZh1ZVmdD2(245260), 15.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.White
        Me.label1.Location = New System.Drawing.Point(0, 0)
        Me.label1.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(245304)
        Me.label1.Size = New System.Drawing.Size(867, 31)
        Me.label1.TabIndex = 7
        Me.label1.Text = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250800)
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MenuPanel.BackColor = System.Drawing.Color.Blue
        Me.MenuPanel.ColumnCount = 1
        Me.MenuPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MenuPanel.Controls.Add(Me.btnExit, 0, 11)
        Me.MenuPanel.Controls.Add(Me.btnStudent, 0, 0)
        Me.MenuPanel.Controls.Add(Me.btnRestart, 0, 10)
        Me.MenuPanel.Controls.Add(Me.btnCourse, 0, 1)
        Me.MenuPanel.Controls.Add(Me.btnChangeUserPassword, 0, 9)
        Me.MenuPanel.Controls.Add(Me.btnFee, 0, 2)
        Me.MenuPanel.Controls.Add(Me.btnReport, 0, 8)
        Me.MenuPanel.Controls.Add(Me.btnMarks, 0, 3)
        Me.MenuPanel.Controls.Add(Me.btnSchool, 0, 7)
        Me.MenuPanel.Controls.Add(Me.btnTeachers, 0, 4)
        Me.MenuPanel.Controls.Add(Me.btnRegistration, 0, 6)
        Me.MenuPanel.Controls.Add(Me.btnClass, 0, 5)
        Me.MenuPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.MenuPanel.Location = New System.Drawing.Point(0, 31)
        Me.MenuPanel.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250886)
        Me.MenuPanel.RowCount = 12
        Me.MenuPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.MenuPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.MenuPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.MenuPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.MenuPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.MenuPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.MenuPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.MenuPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.MenuPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.MenuPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.MenuPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.MenuPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.MenuPanel.Size = New System.Drawing.Size(210, 494)
        Me.MenuPanel.TabIndex = 10
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackgroundImage = ImageAssets.LocalizedResources.LoadBitmap
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(867, 525)
        Me.ControlBox = False
        Me.Controls.Add(Me.MenuPanel)
        Me.Controls.Add(Me.label1)
        Me.Font = New System.Drawing.Font(ResourceStrings.ResourceStrings.fZh1ZVmdD2(245260), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IsMdiContainer = True
        Me.Name = ResourceStrings.ResourceStrings.fZh1ZVmdD2(250896)
        Me.Text = ResourceStrings.ResourceStrings.fZh1ZVmdD2(245866)
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnRestart As System.Windows.Forms.Button
    Friend WithEvents btnStudent As System.Windows.Forms.Button
    Friend WithEvents btnChangeUserPassword As System.Windows.Forms.Button
    Friend WithEvents btnCourse As System.Windows.Forms.Button
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents btnSchool As System.Windows.Forms.Button
    Friend WithEvents btnFee As System.Windows.Forms.Button
    Friend WithEvents btnRegistration As System.Windows.Forms.Button
    Friend WithEvents btnMarks As System.Windows.Forms.Button
    Friend WithEvents btnClass As System.Windows.Forms.Button
    Friend WithEvents btnTeachers As System.Windows.Forms.Button
    Private WithEvents label1 As Label
    Friend WithEvents MenuPanel As System.Windows.Forms.TableLayoutPanel
End Class
