Partial Class frmEmployees1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The record's boxes, FIELDS(i) bound to EMPLOYEES column COLUMNS(i), each with its caption
    ''' to the right, in two columns of ten; a date shows as a short date.
    ''' </summary>
    Friend FIELDS(19) As System.Windows.Forms.TextBox
    Friend WithEvents btnNavFirst As PinkieControls.ButtonXP
    Friend WithEvents btnNavPrev As PinkieControls.ButtonXP
    Friend WithEvents btnNavNext As PinkieControls.ButtonXP
    Friend WithEvents btnLast As PinkieControls.ButtonXP
    Friend WithEvents btnAdd As PinkieControls.ButtonXP
    Friend WithEvents btnUpdate As PinkieControls.ButtonXP
    Friend WithEvents btnCancel As PinkieControls.ButtonXP
    Friend WithEvents btnCancelAll As PinkieControls.ButtonXP
    Friend WithEvents btnDelete As PinkieControls.ButtonXP
    Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim COLUMNS() As String = {"OFFICERCODE", "OFFICERNAME", "OFFICERNATION", "OFFICERBIRTH", "OFFICERSOCIAL", "OFFICERADDRESS", "OFFICERPHONE", "OFFICERCRTIFICATE", "OFFICERDEPARTMENT", "OFFICERWORKBEGIN", "OFFICERWORKFINISH", "OFFICERPOSITION", "OFFICERINSURANCE", "OFFICERWAR", "OFFICERHPREVIOUS", "OFFICERHYEAR", "OFFICERHTOTAL", "OFFICERHABSENCE", "OFFICERHDISCOUNT", "OFFICERHWITHOUTSALARY"}
        Dim CAPTIONS() As String = {"مسلسل", "الموظف", "الجنسية", "تاريخ الميلاد", "الحالة الاجتماعية", "العنوان", "التليفون", "المؤهل", "الادارة", "تاريخ بدء العمل", "تاريخ ترك العمل", "الوظيفة", "الرقم التأمينى", "الموقف من التجنيد", "رصيد اجازات سابق", "اجازات السنة", "اجمالى الاجازات", "ايام الغياب", "اجازات بالخصم", "اجازات بدون مرتب"}
        Dim LBL As System.Windows.Forms.Label
        Dim BIND As System.Windows.Forms.Binding
        Dim i As Integer
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.SuspendLayout()
        For i = 0 To COLUMNS.Length - 1
            LBL = New System.Windows.Forms.Label
            LBL.BackColor = System.Drawing.Color.Transparent
            LBL.ForeColor = System.Drawing.Color.White
            LBL.Location = New System.Drawing.Point(526 - 338 * (i \ 10), 8 + 26 * (i Mod 10))
            LBL.Size = New System.Drawing.Size(150, 26)
            LBL.Text = CAPTIONS(i)
            BIND = New System.Windows.Forms.Binding("Text", Me.DSEMPLOYEES, "EMPLOYEES." & COLUMNS(i), True)
            If Me.DSEMPLOYEES.Tables("EMPLOYEES").Columns(COLUMNS(i)).DataType Is GetType(Date) Then BIND.FormatString = "d"
            Me.FIELDS(i) = New System.Windows.Forms.TextBox
            Me.FIELDS(i).DataBindings.Add(BIND)
            Me.FIELDS(i).TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.FIELDS(i).Location = New System.Drawing.Point(346 - 338 * (i \ 10), 8 + 26 * (i Mod 10))
            Me.FIELDS(i).Size = New System.Drawing.Size(180, 26)
            Me.Controls.Add(LBL)
            Me.Controls.Add(Me.FIELDS(i))
        Next
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.TableMappings.Add("Table", "EMPLOYEES")
        Me.OleDbDataAdapter1.SelectCommand = New System.Data.OleDb.OleDbCommand("SELECT OFFICERCODE, OFFICERNAME, OFFICERNATION, OFFICERBIRTH, OFFICERSOCIAL, OFFICERADDRESS, OFFICERPHONE, OFFICERCRTIFICATE, OFFICERDEPARTMENT, OFFICERWORKBEGIN, OFFICERWORKFINISH, OFFICERPOSITION, OFFICERINSURANCE, OFFICERWAR, OFFICERHPREVIOUS, OFFICERHYEAR, OFFICERHTOTAL, OFFICERHABSENCE, OFFICERHDISCOUNT, OFFICERHWITHOUTSALARY FROM EMPLOYEES", Me.OleDbConnection1)
        Me.OleDbDataAdapter1.InsertCommand = New System.Data.OleDb.OleDbCommand("INSERT INTO EMPLOYEES(OFFICERCODE, OFFICERNAME, OFFICERNATION, OFFICERBIRTH, OFFICERSOCIAL, OFFICERADDRESS, OFFICERPHONE, OFFICERCRTIFICATE, OFFICERDEPARTMENT, OFFICERWORKBEGIN, OFFICERWORKFINISH, OFFICERPOSITION, OFFICERINSURANCE, OFFICERWAR, OFFICERHPREVIOUS, OFFICERHYEAR, OFFICERHTOTAL, OFFICERHABSENCE, OFFICERHDISCOUNT, OFFICERHWITHOUTSALARY) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Me.OleDbConnection1)
        Me.OleDbDataAdapter1.UpdateCommand = New System.Data.OleDb.OleDbCommand("UPDATE EMPLOYEES SET OFFICERCODE = ?, OFFICERNAME = ?, OFFICERNATION = ?, OFFICERBIRTH = ?, OFFICERSOCIAL = ?, OFFICERADDRESS = ?, OFFICERPHONE = ?, OFFICERCRTIFICATE = ?, OFFICERDEPARTMENT = ?, OFFICERWORKBEGIN = ?, OFFICERWORKFINISH = ?, OFFICERPOSITION = ?, OFFICERINSURANCE = ?, OFFICERWAR = ?, OFFICERHPREVIOUS = ?, OFFICERHYEAR = ?, OFFICERHTOTAL = ?, OFFICERHABSENCE = ?, OFFICERHDISCOUNT = ?, OFFICERHWITHOUTSALARY = ? WHERE OFFICERCODE = ?", Me.OleDbConnection1)
        Me.OleDbDataAdapter1.DeleteCommand = New System.Data.OleDb.OleDbCommand("DELETE FROM EMPLOYEES WHERE OFFICERCODE = ?", Me.OleDbConnection1)
        For i = 0 To COLUMNS.Length - 1
            Me.OleDbDataAdapter1.InsertCommand.Parameters.Add(NEWPARAMETER(COLUMNS(i), COLUMNS(i), System.Data.DataRowVersion.Current))
            Me.OleDbDataAdapter1.UpdateCommand.Parameters.Add(NEWPARAMETER(COLUMNS(i), COLUMNS(i), System.Data.DataRowVersion.Current))
        Next
        Me.OleDbDataAdapter1.UpdateCommand.Parameters.Add(NEWPARAMETER("Original_OFFICERCODE", "OFFICERCODE", System.Data.DataRowVersion.Original))
        Me.OleDbDataAdapter1.DeleteCommand.Parameters.Add(NEWPARAMETER("Original_OFFICERCODE", "OFFICERCODE", System.Data.DataRowVersion.Original))
        '
        'lblNavLocation
        '
        Me.lblNavLocation = New System.Windows.Forms.Label
        Me.lblNavLocation.BackColor = System.Drawing.Color.Transparent
        Me.lblNavLocation.ForeColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(88, 280)
        Me.lblNavLocation.Size = New System.Drawing.Size(216, 32)
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.lblNavLocation)
        Me.btnNavFirst = NEWBUTTON("> |", 344, 280, 40, 32)
        Me.btnNavPrev = NEWBUTTON("> ", 304, 280, 40, 32)
        Me.btnNavNext = NEWBUTTON(" <", 48, 280, 40, 32)
        Me.btnLast = NEWBUTTON("| <", 8, 280, 40, 32)
        Me.btnAdd = NEWBUTTON("اضافة", 328, 320, 64, 40)
        Me.btnUpdate = NEWBUTTON("حفظ تعديل", 264, 320, 64, 40)
        Me.btnCancel = NEWBUTTON("الغاء", 200, 320, 64, 40)
        Me.btnCancelAll = NEWBUTTON("الغاء الكل", 136, 320, 64, 40)
        Me.btnDelete = NEWBUTTON("حذف", 72, 320, 64, 40)
        '
        'frmEmployees1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.ClientSize = New System.Drawing.Size(684, 368)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmEmployees1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بيانات الموظفين"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    ''' <summary>
    ''' A silver button at (X, Y), W by H, added to the form. Left to right, so the arrows of the
    ''' navigation buttons are not mirrored.
    ''' </summary>
    Private Function NEWBUTTON(ByVal TXT As String, ByVal X As Integer, ByVal Y As Integer, ByVal W As Integer, ByVal H As Integer) As PinkieControls.ButtonXP
        NEWBUTTON = New PinkieControls.ButtonXP
        NEWBUTTON.DefaultScheme = True
        NEWBUTTON.Location = New System.Drawing.Point(X, Y)
        NEWBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        NEWBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        NEWBUTTON.Size = New System.Drawing.Size(W, H)
        NEWBUTTON.Text = TXT
        Me.Controls.Add(NEWBUTTON)
    End Function

    ''' <summary>
    ''' A parameter of the adapter's commands for COLUMN of EMPLOYEES, typed as the data set types
    ''' the column; OleDb takes the parameters in the order of the ? marks.
    ''' </summary>
    Private Function NEWPARAMETER(ByVal NAME As String, ByVal COLUMN As String, ByVal VERSION As System.Data.DataRowVersion) As System.Data.OleDb.OleDbParameter
        Dim TYPE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        If Me.DSEMPLOYEES.Tables("EMPLOYEES").Columns(COLUMN).DataType Is GetType(Double) Then TYPE = System.Data.OleDb.OleDbType.Double
        If Me.DSEMPLOYEES.Tables("EMPLOYEES").Columns(COLUMN).DataType Is GetType(Date) Then TYPE = System.Data.OleDb.OleDbType.Date
        Return New System.Data.OleDb.OleDbParameter(NAME, TYPE, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), COLUMN, VERSION, Nothing)
    End Function
End Class
