Partial Class frmCustomers1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The record's boxes, FIELDS(i) bound to CUSTOMERS column COLUMNS(i), each with its caption
    ''' to the right.
    ''' </summary>
    Friend FIELDS(9) As System.Windows.Forms.TextBox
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
        Dim COLUMNS() As String = {"CODE", "CUSTOMERNAME", "ADDRESS", "CONTACTNAME", "CONTACTTITLE", "PHONE", "FAX", "MOBILE", "EMAIL", "CUSTOMERNOWBALANCE"}
        Dim CAPTIONS() As String = {"مسلسل", "العميل", "العنوان", "المسئول", "الوظيفة", "التليفون", "الفاكس", "الموبايل", "البريد الالكترونى", "رصيد العميل"}
        Dim LBL As System.Windows.Forms.Label
        Dim i As Integer
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.SuspendLayout()
        For i = 0 To COLUMNS.Length - 1
            LBL = New System.Windows.Forms.Label
            LBL.BackColor = System.Drawing.Color.Transparent
            LBL.ForeColor = System.Drawing.Color.White
            LBL.Location = New System.Drawing.Point(368, 8 + 26 * i)
            LBL.Size = New System.Drawing.Size(144, 26)
            LBL.Text = CAPTIONS(i)
            Me.FIELDS(i) = New System.Windows.Forms.TextBox
            Me.FIELDS(i).TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.FIELDS(i).DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DSCUSTOMERS, "CUSTOMERS." & COLUMNS(i), True))
            Me.FIELDS(i).Location = New System.Drawing.Point(88, 8 + 26 * i)
            Me.FIELDS(i).Size = New System.Drawing.Size(280, 26)
            Me.Controls.Add(LBL)
            Me.Controls.Add(Me.FIELDS(i))
        Next
        Me.FIELDS(9).ReadOnly = True
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.TableMappings.Add("Table", "CUSTOMERS")
        Me.OleDbDataAdapter1.SelectCommand = New System.Data.OleDb.OleDbCommand("SELECT CODE, CUSTOMERNAME, ADDRESS, CONTACTNAME, CONTACTTITLE, PHONE, FAX, MOBILE, EMAIL, CUSTOMERNOWBALANCE FROM CUSTOMERS", Me.OleDbConnection1)
        Me.OleDbDataAdapter1.InsertCommand = New System.Data.OleDb.OleDbCommand("INSERT INTO CUSTOMERS(CODE, CUSTOMERNAME, ADDRESS, CONTACTNAME, CONTACTTITLE, PHONE, FAX, MOBILE, EMAIL, CUSTOMERNOWBALANCE) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Me.OleDbConnection1)
        Me.OleDbDataAdapter1.UpdateCommand = New System.Data.OleDb.OleDbCommand("UPDATE CUSTOMERS SET CODE = ?, CUSTOMERNAME = ?, ADDRESS = ?, CONTACTNAME = ?, CONTACTTITLE = ?, PHONE = ?, FAX = ?, MOBILE = ?, EMAIL = ?, CUSTOMERNOWBALANCE = ? WHERE CODE = ?", Me.OleDbConnection1)
        Me.OleDbDataAdapter1.DeleteCommand = New System.Data.OleDb.OleDbCommand("DELETE FROM CUSTOMERS WHERE CODE = ?", Me.OleDbConnection1)
        For i = 0 To COLUMNS.Length - 1
            Me.OleDbDataAdapter1.InsertCommand.Parameters.Add(NEWPARAMETER(COLUMNS(i), COLUMNS(i), System.Data.DataRowVersion.Current))
            Me.OleDbDataAdapter1.UpdateCommand.Parameters.Add(NEWPARAMETER(COLUMNS(i), COLUMNS(i), System.Data.DataRowVersion.Current))
        Next
        Me.OleDbDataAdapter1.UpdateCommand.Parameters.Add(NEWPARAMETER("Original_CODE", "CODE", System.Data.DataRowVersion.Original))
        Me.OleDbDataAdapter1.DeleteCommand.Parameters.Add(NEWPARAMETER("Original_CODE", "CODE", System.Data.DataRowVersion.Original))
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
        'frmCustomers1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.ClientSize = New System.Drawing.Size(520, 368)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmCustomers1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بيانات العملاء"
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
    ''' A parameter of the adapter's commands for COLUMN of CUSTOMERS, typed as the data set types
    ''' the column; OleDb takes the parameters in the order of the ? marks.
    ''' </summary>
    Private Function NEWPARAMETER(ByVal NAME As String, ByVal COLUMN As String, ByVal VERSION As System.Data.DataRowVersion) As System.Data.OleDb.OleDbParameter
        Dim TYPE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        If Me.DSCUSTOMERS.Tables("CUSTOMERS").Columns(COLUMN).DataType Is GetType(Double) Then TYPE = System.Data.OleDb.OleDbType.Double
        Return New System.Data.OleDb.OleDbParameter(NAME, TYPE, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), COLUMN, VERSION, Nothing)
    End Function
End Class
