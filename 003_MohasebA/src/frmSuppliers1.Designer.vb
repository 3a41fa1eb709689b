Partial Class frmSuppliers1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The invoice's boxes, FIELDS(i) bound to HEADER's column COLUMNS(i), each with its caption to
    ''' the right, in two columns of thirteen; the invoice date shows as a short date, and a column of
    ''' LISTS is a list.
    ''' </summary>
    Friend FIELDS() As System.Windows.Forms.Control
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnNavFirst As PinkieControls.ButtonXP
    Friend WithEvents btnNavPrev As PinkieControls.ButtonXP
    Friend WithEvents btnNavNext As PinkieControls.ButtonXP
    Friend WithEvents btnLast As PinkieControls.ButtonXP
    Friend WithEvents btnAdd As PinkieControls.ButtonXP
    Friend WithEvents btnUpdate As PinkieControls.ButtonXP
    Friend WithEvents btnCancel As PinkieControls.ButtonXP
    Friend WithEvents btnCancelAll As PinkieControls.ButtonXP
    Friend WithEvents btnDelete As PinkieControls.ButtonXP
    Friend WithEvents REVIEWERBUTTON As PinkieControls.ButtonXP
    Friend WithEvents btnAddLine As PinkieControls.ButtonXP
    Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim LINECOLUMNS() As String = {"CODESERIAL", "CATEGORYCODE", "CATEGORYNAME", "UNITPRICE", "QUANTITY", "DISCOUNT", "SUBTOTALS", NUMBER}
        Dim LINECAPTIONS() As String = {"مسلسل", "كود الصنف", "الصنف", "السعر", "الكمية", "الخصم", "القيمة"}
        Dim LBL As System.Windows.Forms.Label
        Dim BIND As System.Windows.Forms.Binding
        Dim COLUMN As System.Windows.Forms.DataGridViewTextBoxColumn
        Dim i As Integer
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        ReDim Me.FIELDS(COLUMNS.Length - 1)
        For i = 0 To COLUMNS.Length - 1
            LBL = New System.Windows.Forms.Label
            LBL.BackColor = System.Drawing.Color.Transparent
            LBL.ForeColor = System.Drawing.Color.White
            LBL.Location = New System.Drawing.Point(526 - 338 * (i \ 13), 8 + 26 * (i Mod 13))
            LBL.Size = New System.Drawing.Size(150, 26)
            LBL.Text = CAPTIONS(i)
            BIND = New System.Windows.Forms.Binding("Text", Me.DS, HEADER & "." & COLUMNS(i), True)
            If Me.DS.Tables(HEADER).Columns(COLUMNS(i)).DataType Is GetType(Date) Then BIND.FormatString = "d"
            If LISTS.ContainsKey(COLUMNS(i)) Then
                Me.FIELDS(i) = New System.Windows.Forms.ComboBox
            Else
                Me.FIELDS(i) = New System.Windows.Forms.TextBox
                CType(Me.FIELDS(i), System.Windows.Forms.TextBox).ReadOnly = (i >= USERFIELD)
                CType(Me.FIELDS(i), System.Windows.Forms.TextBox).TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            End If
            Me.FIELDS(i).DataBindings.Add(BIND)
            Me.FIELDS(i).Location = New System.Drawing.Point(346 - 338 * (i \ 13), 8 + 26 * (i Mod 13))
            Me.FIELDS(i).Size = New System.Drawing.Size(180, 26)
            ' The subtotal, the rates and the stamp work the totals out again as they change; the boxes
            ' the totals are written to do not.
            If Array.IndexOf(New String() {"SUBTOTAL", "PDISCOUNT", "PSALES", "PADDITION", "PDISCOUNTTAX", "PEGCABBOX", "STAMP", "POTHERADDITION"}, COLUMNS(i)) >= 0 Then AddHandler Me.FIELDS(i).TextChanged, AddressOf Me.calculation
            Me.Controls.Add(LBL)
            Me.Controls.Add(Me.FIELDS(i))
        Next
        '
        'DataGridView1
        '
        For i = 0 To LINECAPTIONS.Length - 1
            COLUMN = New System.Windows.Forms.DataGridViewTextBoxColumn
            COLUMN.DataPropertyName = LINECOLUMNS(i)
            COLUMN.HeaderText = LINECAPTIONS(i)
            Me.DataGridView1.Columns.Add(COLUMN)
        Next
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.DataSource = Me.LINES
        Me.DataGridView1.Location = New System.Drawing.Point(8, 354)
        Me.DataGridView1.Size = New System.Drawing.Size(668, 176)
        Me.Controls.Add(Me.DataGridView1)
        '
        'OleDbDataAdapter1 (invoices) and OleDbDataAdapter2 (their lines)
        '
        Me.OleDbDataAdapter1.TableMappings.Add("Table", HEADER)
        Me.OleDbDataAdapter1.SelectCommand = New System.Data.OleDb.OleDbCommand("SELECT " & Join(COLUMNS, ", ") & " FROM " & HEADER, Me.OleDbConnection1)
        Me.OleDbDataAdapter1.InsertCommand = New System.Data.OleDb.OleDbCommand("INSERT INTO " & HEADER & "(" & Join(COLUMNS, ", ") & ") VALUES (" & Join(Array.ConvertAll(COLUMNS, Function(C) "?"), ", ") & ")", Me.OleDbConnection1)
        Me.OleDbDataAdapter1.UpdateCommand = New System.Data.OleDb.OleDbCommand("UPDATE " & HEADER & " SET " & Join(Array.ConvertAll(COLUMNS, Function(C) C & " = ?"), ", ") & " WHERE CODE = ? AND " & NUMBER & " = ?", Me.OleDbConnection1)
        Me.OleDbDataAdapter1.DeleteCommand = New System.Data.OleDb.OleDbCommand("DELETE FROM " & HEADER & " WHERE CODE = ? AND " & NUMBER & " = ?", Me.OleDbConnection1)
        For i = 0 To COLUMNS.Length - 1
            Me.OleDbDataAdapter1.InsertCommand.Parameters.Add(NEWPARAMETER(HEADER, COLUMNS(i), COLUMNS(i), System.Data.DataRowVersion.Current))
            Me.OleDbDataAdapter1.UpdateCommand.Parameters.Add(NEWPARAMETER(HEADER, COLUMNS(i), COLUMNS(i), System.Data.DataRowVersion.Current))
        Next
        For i = 0 To 1
            Me.OleDbDataAdapter1.UpdateCommand.Parameters.Add(NEWPARAMETER(HEADER, "Original_" & COLUMNS(i), COLUMNS(i), System.Data.DataRowVersion.Original))
            Me.OleDbDataAdapter1.DeleteCommand.Parameters.Add(NEWPARAMETER(HEADER, "Original_" & COLUMNS(i), COLUMNS(i), System.Data.DataRowVersion.Original))
        Next
        Me.OleDbDataAdapter2.TableMappings.Add("Table", LINESTABLE)
        Me.OleDbDataAdapter2.SelectCommand = New System.Data.OleDb.OleDbCommand("SELECT CODE, " & Join(LINECOLUMNS, ", ") & " FROM " & LINESTABLE, Me.OleDbConnection1)
        Me.OleDbDataAdapter2.InsertCommand = New System.Data.OleDb.OleDbCommand("INSERT INTO " & LINESTABLE & "(" & Join(LINECOLUMNS, ", ") & ") VALUES (" & Join(Array.ConvertAll(LINECOLUMNS, Function(C) "?"), ", ") & ")", Me.OleDbConnection1)
        Me.OleDbDataAdapter2.UpdateCommand = New System.Data.OleDb.OleDbCommand("UPDATE " & LINESTABLE & " SET " & Join(Array.ConvertAll(LINECOLUMNS, Function(C) C & " = ?"), ", ") & " WHERE CODE = ?", Me.OleDbConnection1)
        Me.OleDbDataAdapter2.DeleteCommand = New System.Data.OleDb.OleDbCommand("DELETE FROM " & LINESTABLE & " WHERE CODE = ?", Me.OleDbConnection1)
        For i = 0 To LINECOLUMNS.Length - 1
            Me.OleDbDataAdapter2.InsertCommand.Parameters.Add(NEWPARAMETER(LINESTABLE, LINECOLUMNS(i), LINECOLUMNS(i), System.Data.DataRowVersion.Current))
            Me.OleDbDataAdapter2.UpdateCommand.Parameters.Add(NEWPARAMETER(LINESTABLE, LINECOLUMNS(i), LINECOLUMNS(i), System.Data.DataRowVersion.Current))
        Next
        Me.OleDbDataAdapter2.UpdateCommand.Parameters.Add(NEWPARAMETER(LINESTABLE, "Original_CODE", "CODE", System.Data.DataRowVersion.Original))
        Me.OleDbDataAdapter2.DeleteCommand.Parameters.Add(NEWPARAMETER(LINESTABLE, "Original_CODE", "CODE", System.Data.DataRowVersion.Original))
        '
        'lblNavLocation
        '
        Me.lblNavLocation = New System.Windows.Forms.Label
        Me.lblNavLocation.BackColor = System.Drawing.Color.Transparent
        Me.lblNavLocation.ForeColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(88, 540)
        Me.lblNavLocation.Size = New System.Drawing.Size(216, 32)
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.lblNavLocation)
        Me.btnNavFirst = NEWBUTTON("> |", 344, 540, 40, 32)
        Me.btnNavPrev = NEWBUTTON("> ", 304, 540, 40, 32)
        Me.btnNavNext = NEWBUTTON(" <", 48, 540, 40, 32)
        Me.btnLast = NEWBUTTON("| <", 8, 540, 40, 32)
        Me.btnAdd = NEWBUTTON("اضافة", 328, 580, 64, 40)
        Me.btnUpdate = NEWBUTTON("حفظ تعديل", 264, 580, 64, 40)
        Me.btnCancel = NEWBUTTON("الغاء", 200, 580, 64, 40)
        Me.btnCancelAll = NEWBUTTON("الغاء الكل", 136, 580, 64, 40)
        Me.btnDelete = NEWBUTTON("حذف", 72, 580, 64, 40)
        Me.REVIEWERBUTTON = NEWBUTTON("المراجع", 8, 580, 64, 40)
        Me.btnAddLine = NEWBUTTON("اضافة صنف", 600, 540, 76, 40)
        '
        'frmSuppliers1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.ClientSize = New System.Drawing.Size(684, 628)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmSuppliers1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "فواتير المشتريات"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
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
    ''' A parameter of the adapters' commands for COLUMN of TABLE, typed as the data set types the
    ''' column; OleDb takes the parameters in the order of the ? marks.
    ''' </summary>
    Private Function NEWPARAMETER(ByVal TABLE As String, ByVal NAME As String, ByVal COLUMN As String, ByVal VERSION As System.Data.DataRowVersion) As System.Data.OleDb.OleDbParameter
        Dim TYPE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        If Me.DS.Tables(TABLE).Columns(COLUMN).DataType Is GetType(Double) Then TYPE = System.Data.OleDb.OleDbType.Double
        If Me.DS.Tables(TABLE).Columns(COLUMN).DataType Is GetType(Date) Then TYPE = System.Data.OleDb.OleDbType.Date
        If Me.DS.Tables(TABLE).Columns(COLUMN).DataType Is GetType(Integer) Then TYPE = System.Data.OleDb.OleDbType.Integer
        Return New System.Data.OleDb.OleDbParameter(NAME, TYPE, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), COLUMN, VERSION, Nothing)
    End Function
End Class
