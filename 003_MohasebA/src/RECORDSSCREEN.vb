Imports System.Data.OleDb

''' <summary>
''' A records screen over one table of EgyDataset1, in the way of the suppliers' screen
''' (frmSuppliers3): FIELDS(i) bound to the table's column COLUMNS(i), COLUMNS(0) the code, the
''' adapter's commands built from the columns. A signed screen stores the user who saved a record in
''' its third box from the end and the reviewer and review date in the last two. The screens give
''' their boxes with FIELDSBUILD and BUTTONSBUILD and override the hooks where they differ.
''' </summary>
Public Class RECORDSSCREEN
    Inherits System.Windows.Forms.Form

    Private WithEvents bmp As BindingManagerBase
    Dim DSRECORDS As New EgyDataset1
    Dim TABLE As String
    Dim SIGNED As Boolean

    Friend FIELDS() As System.Windows.Forms.TextBox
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
    Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter

    Public Sub New(ByVal TABLENAME As String, ByVal SIGNEDRECORDS As Boolean)
        TABLE = TABLENAME
        SIGNED = SIGNEDRECORDS
    End Sub

    ''' <summary>
    ''' The record's boxes, FIELDS(i) bound to column COLUMNS(i), each with its caption CAPTIONS(i) to
    ''' the right, in columns of ROWS; the first caption at LBLX, LBLW wide, its box FLDW wide. The
    ''' boxes from READONLYFROM on are read only; a date shows as a short date. Then the adapter's
    ''' commands for the columns, keyed by the code COLUMNS(0).
    ''' </summary>
    Protected Sub FIELDSBUILD(ByVal COLUMNS() As String, ByVal CAPTIONS() As String, ByVal READONLYFROM As Integer, ByVal ROWS As Integer, ByVal LBLX As Integer, ByVal LBLW As Integer, ByVal FLDW As Integer)
        Dim LBL As System.Windows.Forms.Label
        Dim BIND As System.Windows.Forms.Binding
        Dim SETS(COLUMNS.Length - 1) As String
        Dim MARKS(COLUMNS.Length - 1) As String
        Dim i As Integer
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        ReDim Me.FIELDS(COLUMNS.Length - 1)
        For i = 0 To COLUMNS.Length - 1
            LBL = New System.Windows.Forms.Label
            LBL.BackColor = System.Drawing.Color.Transparent
            LBL.ForeColor = System.Drawing.Color.White
            LBL.Location = New System.Drawing.Point(LBLX - 338 * (i \ ROWS), 8 + 26 * (i Mod ROWS))
            LBL.Size = New System.Drawing.Size(LBLW, 26)
            LBL.Text = CAPTIONS(i)
            BIND = New System.Windows.Forms.Binding("Text", Me.DSRECORDS, TABLE & "." & COLUMNS(i), True)
            If Me.DSRECORDS.Tables(TABLE).Columns(COLUMNS(i)).DataType Is GetType(Date) Then BIND.FormatString = "d"
            Me.FIELDS(i) = New System.Windows.Forms.TextBox
            Me.FIELDS(i).TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.FIELDS(i).DataBindings.Add(BIND)
            Me.FIELDS(i).ReadOnly = (i >= READONLYFROM)
            Me.FIELDS(i).Location = New System.Drawing.Point(LBLX - FLDW - 338 * (i \ ROWS), 8 + 26 * (i Mod ROWS))
            Me.FIELDS(i).Size = New System.Drawing.Size(FLDW, 26)
            Me.Controls.Add(LBL)
            Me.Controls.Add(Me.FIELDS(i))
            SETS(i) = COLUMNS(i) & " = ?"
            MARKS(i) = "?"
        Next
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.TableMappings.Add("Table", TABLE)
        Me.OleDbDataAdapter1.SelectCommand = New System.Data.OleDb.OleDbCommand("SELECT " & Join(COLUMNS, ", ") & " FROM " & TABLE, Me.OleDbConnection1)
        Me.OleDbDataAdapter1.InsertCommand = New System.Data.OleDb.OleDbCommand("INSERT INTO " & TABLE & "(" & Join(COLUMNS, ", ") & ") VALUES (" & Join(MARKS, ", ") & ")", Me.OleDbConnection1)
        Me.OleDbDataAdapter1.UpdateCommand = New System.Data.OleDb.OleDbCommand("UPDATE " & TABLE & " SET " & Join(SETS, ", ") & " WHERE " & SETS(0), Me.OleDbConnection1)
        Me.OleDbDataAdapter1.DeleteCommand = New System.Data.OleDb.OleDbCommand("DELETE FROM " & TABLE & " WHERE " & SETS(0), Me.OleDbConnection1)
        For i = 0 To COLUMNS.Length - 1
            Me.OleDbDataAdapter1.InsertCommand.Parameters.Add(NEWPARAMETER(COLUMNS(i), COLUMNS(i), System.Data.DataRowVersion.Current))
            Me.OleDbDataAdapter1.UpdateCommand.Parameters.Add(NEWPARAMETER(COLUMNS(i), COLUMNS(i), System.Data.DataRowVersion.Current))
        Next
        Me.OleDbDataAdapter1.UpdateCommand.Parameters.Add(NEWPARAMETER("Original_" & COLUMNS(0), COLUMNS(0), System.Data.DataRowVersion.Original))
        Me.OleDbDataAdapter1.DeleteCommand.Parameters.Add(NEWPARAMETER("Original_" & COLUMNS(0), COLUMNS(0), System.Data.DataRowVersion.Original))
    End Sub

    ''' <summary>
    ''' The record count and the arrows at NAVY, the action buttons below them (the reviewer's last on
    ''' a signed screen), and the form WIDTH wide.
    ''' </summary>
    Protected Sub BUTTONSBUILD(ByVal NAVY As Integer, ByVal WIDTH As Integer)
        '
        'lblNavLocation
        '
        Me.lblNavLocation = New System.Windows.Forms.Label
        Me.lblNavLocation.BackColor = System.Drawing.Color.Transparent
        Me.lblNavLocation.ForeColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(88, NAVY)
        Me.lblNavLocation.Size = New System.Drawing.Size(216, 32)
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.lblNavLocation)
        Me.btnNavFirst = NEWBUTTON("> |", 344, NAVY, 40, 32)
        Me.btnNavPrev = NEWBUTTON("> ", 304, NAVY, 40, 32)
        Me.btnNavNext = NEWBUTTON(" <", 48, NAVY, 40, 32)
        Me.btnLast = NEWBUTTON("| <", 8, NAVY, 40, 32)
        Me.btnAdd = NEWBUTTON("اضافة", 328, NAVY + 40, 64, 40)
        Me.btnUpdate = NEWBUTTON("حفظ تعديل", 264, NAVY + 40, 64, 40)
        Me.btnCancel = NEWBUTTON("الغاء", 200, NAVY + 40, 64, 40)
        Me.btnCancelAll = NEWBUTTON("الغاء الكل", 136, NAVY + 40, 64, 40)
        Me.btnDelete = NEWBUTTON("حذف", 72, NAVY + 40, 64, 40)
        If SIGNED Then Me.REVIEWERBUTTON = NEWBUTTON("المراجع", 8, NAVY + 40, 64, 40)
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.ClientSize = New System.Drawing.Size(WIDTH, NAVY + 88)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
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
    ''' A parameter of the adapter's commands for COLUMN of the table, typed as the data set types
    ''' the column; OleDb takes the parameters in the order of the ? marks.
    ''' </summary>
    Private Function NEWPARAMETER(ByVal NAME As String, ByVal COLUMN As String, ByVal VERSION As System.Data.DataRowVersion) As System.Data.OleDb.OleDbParameter
        Dim TYPE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        If Me.DSRECORDS.Tables(TABLE).Columns(COLUMN).DataType Is GetType(Double) Then TYPE = System.Data.OleDb.OleDbType.Double
        If Me.DSRECORDS.Tables(TABLE).Columns(COLUMN).DataType Is GetType(Date) Then TYPE = System.Data.OleDb.OleDbType.Date
        Return New System.Data.OleDb.OleDbParameter(NAME, TYPE, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), COLUMN, VERSION, Nothing)
    End Function

    Private Sub RECORDSSCREEN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        OleDbConnection1.ConnectionString = constring
        bmp = Me.BindingContext.Item(DSRECORDS, TABLE)
        OleDbDataAdapter1.Fill(DSRECORDS)
        RecordCount()
        SHOWBUTTON()
    End Sub

    ''' <summary>
    ''' Shows the 1-based position, e.g. row index 2 of 5 reads "3 من 5".
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        lblNavLocation.Text = (bmp.Position + 1).ToString & " من " & bmp.Count.ToString
        btnNavFirst.Enabled = bmp.Position > 0
        btnNavPrev.Enabled = bmp.Position > 0
        btnNavNext.Enabled = bmp.Position < bmp.Count - 1
        btnLast.Enabled = bmp.Position < bmp.Count - 1
    End Sub

    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bmp.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub

    Private Sub SHOWBUTTON()
        On Error Resume Next
        btnAdd.Enabled = BUTTONADD
        btnDelete.Enabled = BUTTONDELETE
        btnUpdate.Enabled = BUTTONEDIT
        If SIGNED Then REVIEWERBUTTON.Enabled = BUTTONREVIEWER
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The highest code, in the column FIELDS(0) is bound to, is read before AddNew adds the new
        ' row. With a highest code of 7 the new code is 8.
        Dim count As Double
        On Error Resume Next
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            count = Math.Max(count, Val(RowView(FIELDS(0).DataBindings("Text").BindingMemberInfo.BindingField).ToString()))
        Next
        bmp.EndCurrentEdit()
        bmp.AddNew()
        FIELDS(0).Text = count + 1
        NEWRECORD()
        FIELDS(1).Focus()
    End Sub

    ''' <summary>
    ''' A new record's first values beyond its code; none here.
    ''' </summary>
    Protected Overridable Sub NEWRECORD()
    End Sub

    ''' <summary>
    ''' Commits the box being edited and sends the added, changed and deleted rows to the table.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next
        If SIGNED Then FIELDS(FIELDS.Length - 3).Text = USERNAME
        bmp.EndCurrentEdit()
        OleDbDataAdapter1.Update(DSRECORDS)
        RecordCount()
    End Sub

    ''' <summary>
    ''' Signs the current row off with the reviewer's name and today's date and saves it.
    ''' </summary>
    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        FIELDS(FIELDS.Length - 2).Text = USERNAME
        FIELDS(FIELDS.Length - 1).Text = Format(Now.Date, "dd-MM-yyyy")
        btnUpdate_Click(sender, e)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        bmp.CancelCurrentEdit()
        RecordCount()
    End Sub

    Private Sub btnCancelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        DSRECORDS.RejectChanges()
        RecordCount()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next
        If bmp.Count > 0 Then
            If MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading) = DialogResult.Yes Then
                bmp.RemoveAt(bmp.Position)
                ' Saves at once, so the delete reaches the database without pressing save.
                btnUpdate_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btnNavFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
    End Sub

    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        bmp.Position = bmp.Position - 1
    End Sub

    Private Sub btnNavNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        On Error Resume Next
        bmp.Position = bmp.Position + 1
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        On Error Resume Next
        bmp.Position = bmp.Count - 1
    End Sub
End Class
