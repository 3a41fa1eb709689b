<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomers4
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblADDRESS As System.Windows.Forms.Label
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblFAX As System.Windows.Forms.Label
    Friend WithEvents editADDRESS As System.Windows.Forms.TextBox
    Friend WithEvents editCODE As System.Windows.Forms.TextBox
    Friend WithEvents editFAX As System.Windows.Forms.TextBox
    Friend WithEvents lblMOBILE As System.Windows.Forms.Label
    Friend WithEvents lblNAME As System.Windows.Forms.Label
    Friend WithEvents lblPHONE As System.Windows.Forms.Label
    Friend WithEvents editMOBILE As System.Windows.Forms.TextBox
    Friend WithEvents editNAME As System.Windows.Forms.TextBox
    Friend WithEvents editPHONE As System.Windows.Forms.TextBox
    Friend WithEvents PRINTBUTTON As PinkieControls.ButtonXP
    Friend WithEvents btnNavNext As PinkieControls.ButtonXP
    Friend WithEvents btnNavPrev As PinkieControls.ButtonXP
    Friend WithEvents btnLast As PinkieControls.ButtonXP
    Friend WithEvents btnNavFirst As PinkieControls.ButtonXP
    Friend WithEvents btnUpdate As PinkieControls.ButtonXP
    Friend WithEvents btnCancel As PinkieControls.ButtonXP
    Friend WithEvents btnCancelAll As PinkieControls.ButtonXP
    Friend WithEvents btnDelete As PinkieControls.ButtonXP
    Friend WithEvents btnAdd As PinkieControls.ButtonXP
    Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomers4))
        Me.lblADDRESS = New System.Windows.Forms.Label
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblFAX = New System.Windows.Forms.Label
        Me.editADDRESS = New System.Windows.Forms.TextBox
        Me.EgyDataset1 = New MohasebA.EgyDataset1
        Me.editCODE = New System.Windows.Forms.TextBox
        Me.editFAX = New System.Windows.Forms.TextBox
        Me.lblMOBILE = New System.Windows.Forms.Label
        Me.lblNAME = New System.Windows.Forms.Label
        Me.lblPHONE = New System.Windows.Forms.Label
        Me.editMOBILE = New System.Windows.Forms.TextBox
        Me.editNAME = New System.Windows.Forms.TextBox
        Me.editPHONE = New System.Windows.Forms.TextBox
        Me.PRINTBUTTON = New PinkieControls.ButtonXP
        Me.btnNavNext = New PinkieControls.ButtonXP
        Me.btnNavPrev = New PinkieControls.ButtonXP
        Me.btnLast = New PinkieControls.ButtonXP
        Me.btnNavFirst = New PinkieControls.ButtonXP
        Me.btnUpdate = New PinkieControls.ButtonXP
        Me.btnCancel = New PinkieControls.ButtonXP
        Me.btnCancelAll = New PinkieControls.ButtonXP
        Me.btnDelete = New PinkieControls.ButtonXP
        Me.btnAdd = New PinkieControls.ButtonXP
        Me.lblNavLocation = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblADDRESS
        '
        Me.lblADDRESS.BackColor = System.Drawing.Color.Transparent
        Me.lblADDRESS.ForeColor = System.Drawing.Color.White
        Me.lblADDRESS.Location = New System.Drawing.Point(512, 60)
        Me.lblADDRESS.Name = "lblADDRESS"
        Me.lblADDRESS.Size = New System.Drawing.Size(100, 26)
        Me.lblADDRESS.TabIndex = 3
        Me.lblADDRESS.Text = "العنوان"
        '
        'lblCODE
        '
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.ForeColor = System.Drawing.Color.White
        Me.lblCODE.Location = New System.Drawing.Point(512, 8)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.Size = New System.Drawing.Size(100, 26)
        Me.lblCODE.TabIndex = 4
        Me.lblCODE.Text = "مسلسل"
        '
        'lblFAX
        '
        Me.lblFAX.BackColor = System.Drawing.Color.Transparent
        Me.lblFAX.ForeColor = System.Drawing.Color.White
        Me.lblFAX.Location = New System.Drawing.Point(512, 112)
        Me.lblFAX.Name = "lblFAX"
        Me.lblFAX.Size = New System.Drawing.Size(100, 26)
        Me.lblFAX.TabIndex = 5
        Me.lblFAX.Text = "الفاكس"
        '
        'editADDRESS
        '
        Me.editADDRESS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALESEMPLOYEES.ADDRESS", True))
        Me.editADDRESS.Location = New System.Drawing.Point(240, 60)
        Me.editADDRESS.Name = "editADDRESS"
        Me.editADDRESS.Size = New System.Drawing.Size(272, 26)
        Me.editADDRESS.TabIndex = 2
        Me.editADDRESS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EgyDataset1
        '
        Me.EgyDataset1.DataSetName = "EgyDataset1"
        Me.EgyDataset1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.EgyDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'editCODE
        '
        Me.editCODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALESEMPLOYEES.CODE", True))
        Me.editCODE.Location = New System.Drawing.Point(240, 8)
        Me.editCODE.Name = "editCODE"
        Me.editCODE.Size = New System.Drawing.Size(272, 26)
        Me.editCODE.TabIndex = 0
        Me.editCODE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editFAX
        '
        Me.editFAX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALESEMPLOYEES.FAX", True))
        Me.editFAX.Location = New System.Drawing.Point(240, 112)
        Me.editFAX.Name = "editFAX"
        Me.editFAX.Size = New System.Drawing.Size(272, 26)
        Me.editFAX.TabIndex = 4
        Me.editFAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMOBILE
        '
        Me.lblMOBILE.BackColor = System.Drawing.Color.Transparent
        Me.lblMOBILE.ForeColor = System.Drawing.Color.White
        Me.lblMOBILE.Location = New System.Drawing.Point(512, 138)
        Me.lblMOBILE.Name = "lblMOBILE"
        Me.lblMOBILE.Size = New System.Drawing.Size(100, 26)
        Me.lblMOBILE.TabIndex = 9
        Me.lblMOBILE.Text = "الموبايل"
        '
        'lblNAME
        '
        Me.lblNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblNAME.ForeColor = System.Drawing.Color.White
        Me.lblNAME.Location = New System.Drawing.Point(512, 34)
        Me.lblNAME.Name = "lblNAME"
        Me.lblNAME.Size = New System.Drawing.Size(100, 26)
        Me.lblNAME.TabIndex = 10
        Me.lblNAME.Text = "الاسم"
        '
        'lblPHONE
        '
        Me.lblPHONE.BackColor = System.Drawing.Color.Transparent
        Me.lblPHONE.ForeColor = System.Drawing.Color.White
        Me.lblPHONE.Location = New System.Drawing.Point(512, 86)
        Me.lblPHONE.Name = "lblPHONE"
        Me.lblPHONE.Size = New System.Drawing.Size(100, 26)
        Me.lblPHONE.TabIndex = 11
        Me.lblPHONE.Text = "التليفون"
        '
        'editMOBILE
        '
        Me.editMOBILE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALESEMPLOYEES.MOBILE", True))
        Me.editMOBILE.Location = New System.Drawing.Point(240, 138)
        Me.editMOBILE.Name = "editMOBILE"
        Me.editMOBILE.Size = New System.Drawing.Size(272, 26)
        Me.editMOBILE.TabIndex = 5
        Me.editMOBILE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editNAME
        '
        Me.editNAME.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALESEMPLOYEES.NAME", True))
        Me.editNAME.Location = New System.Drawing.Point(240, 34)
        Me.editNAME.Name = "editNAME"
        Me.editNAME.Size = New System.Drawing.Size(272, 26)
        Me.editNAME.TabIndex = 1
        Me.editNAME.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editPHONE
        '
        Me.editPHONE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALESEMPLOYEES.PHONE", True))
        Me.editPHONE.Location = New System.Drawing.Point(240, 86)
        Me.editPHONE.Name = "editPHONE"
        Me.editPHONE.Size = New System.Drawing.Size(272, 26)
        Me.editPHONE.TabIndex = 3
        Me.editPHONE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.PRINTBUTTON.DefaultScheme = True
        Me.PRINTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PRINTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PRINTBUTTON.Hint = "الخروج من البرنامج "
        Me.PRINTBUTTON.Location = New System.Drawing.Point(8, 216)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.PRINTBUTTON.Size = New System.Drawing.Size(64, 40)
        Me.PRINTBUTTON.TabIndex = 150
        Me.PRINTBUTTON.Text = "طباعة"
        Me.PRINTBUTTON.TextColor = System.Drawing.SystemColors.WindowFrame
        '
        'btnNavNext
        '
        Me.btnNavNext.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnNavNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavNext.DefaultScheme = True
        Me.btnNavNext.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNavNext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNavNext.Hint = ""
        Me.btnNavNext.Location = New System.Drawing.Point(48, 176)
        Me.btnNavNext.Name = "btnNavNext"
        Me.btnNavNext.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavNext.Size = New System.Drawing.Size(40, 32)
        Me.btnNavNext.TabIndex = 149
        Me.btnNavNext.Text = " <"
        '
        'btnNavPrev
        '
        Me.btnNavPrev.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnNavPrev.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavPrev.DefaultScheme = True
        Me.btnNavPrev.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNavPrev.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNavPrev.Hint = ""
        Me.btnNavPrev.Location = New System.Drawing.Point(304, 176)
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavPrev.Size = New System.Drawing.Size(40, 32)
        Me.btnNavPrev.TabIndex = 148
        Me.btnNavPrev.Text = "> "
        '
        'btnLast
        '
        Me.btnLast.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLast.DefaultScheme = True
        Me.btnLast.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLast.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnLast.Hint = ""
        Me.btnLast.Location = New System.Drawing.Point(8, 176)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnLast.Size = New System.Drawing.Size(40, 32)
        Me.btnLast.TabIndex = 147
        Me.btnLast.Text = "| <"
        '
        'btnNavFirst
        '
        Me.btnNavFirst.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnNavFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavFirst.DefaultScheme = True
        Me.btnNavFirst.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNavFirst.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNavFirst.Hint = ""
        Me.btnNavFirst.Location = New System.Drawing.Point(344, 176)
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavFirst.Size = New System.Drawing.Size(40, 32)
        Me.btnNavFirst.TabIndex = 146
        Me.btnNavFirst.Text = "> |"
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnUpdate.DefaultScheme = True
        Me.btnUpdate.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnUpdate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnUpdate.Hint = ""
        Me.btnUpdate.Location = New System.Drawing.Point(264, 216)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnUpdate.Size = New System.Drawing.Size(64, 40)
        Me.btnUpdate.TabIndex = 145
        Me.btnUpdate.Text = "حفظ تعديل"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnCancel.DefaultScheme = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.Hint = ""
        Me.btnCancel.Location = New System.Drawing.Point(200, 216)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnCancel.Size = New System.Drawing.Size(64, 40)
        Me.btnCancel.TabIndex = 144
        Me.btnCancel.Text = "الغاء"
        '
        'btnCancelAll
        '
        Me.btnCancelAll.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnCancelAll.DefaultScheme = True
        Me.btnCancelAll.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelAll.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancelAll.Hint = ""
        Me.btnCancelAll.Location = New System.Drawing.Point(136, 216)
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnCancelAll.Size = New System.Drawing.Size(64, 40)
        Me.btnCancelAll.TabIndex = 143
        Me.btnCancelAll.Text = "الغاء الكل"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnDelete.DefaultScheme = True
        Me.btnDelete.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelete.Hint = ""
        Me.btnDelete.Location = New System.Drawing.Point(72, 216)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnDelete.Size = New System.Drawing.Size(64, 40)
        Me.btnDelete.TabIndex = 142
        Me.btnDelete.Text = "حذف"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnAdd.DefaultScheme = True
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnAdd.Hint = ""
        Me.btnAdd.Location = New System.Drawing.Point(328, 216)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnAdd.Size = New System.Drawing.Size(64, 40)
        Me.btnAdd.TabIndex = 141
        Me.btnAdd.Text = "اضافة"
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.FromArgb(0, 236, 233, 216)
        Me.lblNavLocation.ForeColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(88, 176)
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNavLocation.Size = New System.Drawing.Size(216, 32)
        Me.lblNavLocation.TabIndex = 140
        Me.lblNavLocation.Text = "عدد السجلات"
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.EgyDataset1
        Me.ListBox1.DisplayMember = "SALESEMPLOYEES.NAME"
        Me.ListBox1.ItemHeight = 19
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(224, 156)
        Me.ListBox1.TabIndex = 151
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = resources.GetString("OleDbConnection1.ConnectionString")
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SALESEMPLOYEES", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ADDRESS", "ADDRESS"), New System.Data.Common.DataColumnMapping("CODE", "CODE"), New System.Data.Common.DataColumnMapping("FAX", "FAX"), New System.Data.Common.DataColumnMapping("MOBILE", "MOBILE"), New System.Data.Common.DataColumnMapping("NAME", "NAME"), New System.Data.Common.DataColumnMapping("PHONE", "PHONE")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() { _
            New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_ADDRESS", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADDRESS", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_ADDRESS1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADDRESS", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_FAX", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FAX", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_FAX1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FAX", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_MOBILE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOBILE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_MOBILE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOBILE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_NAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_NAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_PHONE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PHONE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_PHONE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PHONE", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO SALESEMPLOYEES(ADDRESS, CODE, FAX, MOBILE, NAME, PHONE) VALUES (?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() { _
            New System.Data.OleDb.OleDbParameter("ADDRESS", System.Data.OleDb.OleDbType.VarWChar, 255, "ADDRESS"), _
            New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.VarWChar, 255, "CODE"), _
            New System.Data.OleDb.OleDbParameter("FAX", System.Data.OleDb.OleDbType.VarWChar, 255, "FAX"), _
            New System.Data.OleDb.OleDbParameter("MOBILE", System.Data.OleDb.OleDbType.VarWChar, 255, "MOBILE"), _
            New System.Data.OleDb.OleDbParameter("NAME", System.Data.OleDb.OleDbType.VarWChar, 255, "NAME"), _
            New System.Data.OleDb.OleDbParameter("PHONE", System.Data.OleDb.OleDbType.VarWChar, 255, "PHONE")})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ADDRESS, CODE, FAX, MOBILE, NAME, PHONE FROM SALESEMPLOYEES"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() { _
            New System.Data.OleDb.OleDbParameter("ADDRESS", System.Data.OleDb.OleDbType.VarWChar, 255, "ADDRESS"), _
            New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.VarWChar, 255, "CODE"), _
            New System.Data.OleDb.OleDbParameter("FAX", System.Data.OleDb.OleDbType.VarWChar, 255, "FAX"), _
            New System.Data.OleDb.OleDbParameter("MOBILE", System.Data.OleDb.OleDbType.VarWChar, 255, "MOBILE"), _
            New System.Data.OleDb.OleDbParameter("NAME", System.Data.OleDb.OleDbType.VarWChar, 255, "NAME"), _
            New System.Data.OleDb.OleDbParameter("PHONE", System.Data.OleDb.OleDbType.VarWChar, 255, "PHONE"), _
            New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_ADDRESS", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADDRESS", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_ADDRESS1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADDRESS", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_FAX", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FAX", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_FAX1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FAX", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_MOBILE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOBILE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_MOBILE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOBILE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_NAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_NAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_PHONE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PHONE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_PHONE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PHONE", System.Data.DataRowVersion.Original, Nothing)})
        '
        'frmCustomers4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.ClientSize = New System.Drawing.Size(618, 268)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.PRINTBUTTON)
        Me.Controls.Add(Me.btnNavNext)
        Me.Controls.Add(Me.btnNavPrev)
        Me.Controls.Add(Me.btnLast)
        Me.Controls.Add(Me.btnNavFirst)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCancelAll)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lblNavLocation)
        Me.Controls.Add(Me.lblADDRESS)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblFAX)
        Me.Controls.Add(Me.editADDRESS)
        Me.Controls.Add(Me.editCODE)
        Me.Controls.Add(Me.editFAX)
        Me.Controls.Add(Me.lblMOBILE)
        Me.Controls.Add(Me.lblNAME)
        Me.Controls.Add(Me.lblPHONE)
        Me.Controls.Add(Me.editMOBILE)
        Me.Controls.Add(Me.editNAME)
        Me.Controls.Add(Me.editPHONE)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCustomers4"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بيانات مندوبى المبيعات"
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
