<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmASSETS
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents lblAMOUNT As System.Windows.Forms.Label
    Friend WithEvents lblASSETDATE As System.Windows.Forms.Label
    Friend WithEvents lblASSETNAME As System.Windows.Forms.Label
    Friend WithEvents lblASSETTYPE As System.Windows.Forms.Label
    Friend WithEvents editAMOUNT As System.Windows.Forms.TextBox
    Friend WithEvents editASSETNAME As System.Windows.Forms.TextBox
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblLOSSPERCENT As System.Windows.Forms.Label
    Friend WithEvents lblNETAMOUNT As System.Windows.Forms.Label
    Friend WithEvents lblNOTES As System.Windows.Forms.Label
    Friend WithEvents editCODE As System.Windows.Forms.TextBox
    Friend WithEvents editLOSSPERCENT As System.Windows.Forms.TextBox
    Friend WithEvents editNETAMOUNT As System.Windows.Forms.TextBox
    Friend WithEvents editNOTES As System.Windows.Forms.TextBox
    Friend WithEvents List1 As System.Windows.Forms.ListBox
    Friend WithEvents editASSETDATE As System.Windows.Forms.DateTimePicker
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
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents REVIEWERBUTTON As PinkieControls.ButtonXP
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmASSETS))
        Me.lblAMOUNT = New System.Windows.Forms.Label
        Me.lblASSETDATE = New System.Windows.Forms.Label
        Me.lblASSETNAME = New System.Windows.Forms.Label
        Me.lblASSETTYPE = New System.Windows.Forms.Label
        Me.editAMOUNT = New System.Windows.Forms.TextBox
        Me.EgyDataset1 = New MohasebA.EgyDataset1
        Me.editASSETNAME = New System.Windows.Forms.TextBox
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblLOSSPERCENT = New System.Windows.Forms.Label
        Me.lblNETAMOUNT = New System.Windows.Forms.Label
        Me.lblNOTES = New System.Windows.Forms.Label
        Me.editCODE = New System.Windows.Forms.TextBox
        Me.editLOSSPERCENT = New System.Windows.Forms.TextBox
        Me.editNETAMOUNT = New System.Windows.Forms.TextBox
        Me.editNOTES = New System.Windows.Forms.TextBox
        Me.List1 = New System.Windows.Forms.ListBox
        Me.editASSETDATE = New System.Windows.Forms.DateTimePicker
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
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.REVIEWERBUTTON = New PinkieControls.ButtonXP
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAMOUNT
        '
        Me.lblAMOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblAMOUNT.ForeColor = System.Drawing.Color.White
        Me.lblAMOUNT.Location = New System.Drawing.Point(496, 112)
        Me.lblAMOUNT.Name = "lblAMOUNT"
        Me.lblAMOUNT.Size = New System.Drawing.Size(100, 26)
        Me.lblAMOUNT.TabIndex = 3
        Me.lblAMOUNT.Text = "القيمة الاصلية"
        '
        'lblASSETDATE
        '
        Me.lblASSETDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblASSETDATE.ForeColor = System.Drawing.Color.White
        Me.lblASSETDATE.Location = New System.Drawing.Point(496, 86)
        Me.lblASSETDATE.Name = "lblASSETDATE"
        Me.lblASSETDATE.Size = New System.Drawing.Size(100, 26)
        Me.lblASSETDATE.TabIndex = 4
        Me.lblASSETDATE.Text = "تاريخ الشراء"
        '
        'lblASSETNAME
        '
        Me.lblASSETNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblASSETNAME.ForeColor = System.Drawing.Color.White
        Me.lblASSETNAME.Location = New System.Drawing.Point(496, 34)
        Me.lblASSETNAME.Name = "lblASSETNAME"
        Me.lblASSETNAME.Size = New System.Drawing.Size(100, 26)
        Me.lblASSETNAME.TabIndex = 5
        Me.lblASSETNAME.Text = "الاصل"
        '
        'lblASSETTYPE
        '
        Me.lblASSETTYPE.BackColor = System.Drawing.Color.Transparent
        Me.lblASSETTYPE.ForeColor = System.Drawing.Color.White
        Me.lblASSETTYPE.Location = New System.Drawing.Point(496, 60)
        Me.lblASSETTYPE.Name = "lblASSETTYPE"
        Me.lblASSETTYPE.Size = New System.Drawing.Size(100, 26)
        Me.lblASSETTYPE.TabIndex = 6
        Me.lblASSETTYPE.Text = "نوع الاصل"
        '
        'editAMOUNT
        '
        Me.editAMOUNT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ASSETS.AMOUNT", True))
        Me.editAMOUNT.Location = New System.Drawing.Point(248, 113)
        Me.editAMOUNT.Name = "editAMOUNT"
        Me.editAMOUNT.Size = New System.Drawing.Size(248, 26)
        Me.editAMOUNT.TabIndex = 4
        Me.editAMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EgyDataset1
        '
        Me.EgyDataset1.DataSetName = "EgyDataset1"
        Me.EgyDataset1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.EgyDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'editASSETNAME
        '
        Me.editASSETNAME.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ASSETS.ASSETNAME", True))
        Me.editASSETNAME.Location = New System.Drawing.Point(248, 34)
        Me.editASSETNAME.Name = "editASSETNAME"
        Me.editASSETNAME.Size = New System.Drawing.Size(248, 26)
        Me.editASSETNAME.TabIndex = 1
        Me.editASSETNAME.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCODE
        '
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.ForeColor = System.Drawing.Color.White
        Me.lblCODE.Location = New System.Drawing.Point(496, 8)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.Size = New System.Drawing.Size(100, 26)
        Me.lblCODE.TabIndex = 11
        Me.lblCODE.Text = "مسلسل"
        '
        'lblLOSSPERCENT
        '
        Me.lblLOSSPERCENT.BackColor = System.Drawing.Color.Transparent
        Me.lblLOSSPERCENT.ForeColor = System.Drawing.Color.White
        Me.lblLOSSPERCENT.Location = New System.Drawing.Point(496, 138)
        Me.lblLOSSPERCENT.Name = "lblLOSSPERCENT"
        Me.lblLOSSPERCENT.Size = New System.Drawing.Size(100, 26)
        Me.lblLOSSPERCENT.TabIndex = 12
        Me.lblLOSSPERCENT.Text = "نسبة الاهلاك"
        '
        'lblNETAMOUNT
        '
        Me.lblNETAMOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblNETAMOUNT.ForeColor = System.Drawing.Color.White
        Me.lblNETAMOUNT.Location = New System.Drawing.Point(496, 164)
        Me.lblNETAMOUNT.Name = "lblNETAMOUNT"
        Me.lblNETAMOUNT.Size = New System.Drawing.Size(100, 26)
        Me.lblNETAMOUNT.TabIndex = 13
        Me.lblNETAMOUNT.Text = "صافى القيمة"
        '
        'lblNOTES
        '
        Me.lblNOTES.BackColor = System.Drawing.Color.Transparent
        Me.lblNOTES.ForeColor = System.Drawing.Color.White
        Me.lblNOTES.Location = New System.Drawing.Point(496, 190)
        Me.lblNOTES.Name = "lblNOTES"
        Me.lblNOTES.Size = New System.Drawing.Size(100, 26)
        Me.lblNOTES.TabIndex = 14
        Me.lblNOTES.Text = "ملاحظات"
        '
        'editCODE
        '
        Me.editCODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ASSETS.CODE", True))
        Me.editCODE.Location = New System.Drawing.Point(248, 8)
        Me.editCODE.Name = "editCODE"
        Me.editCODE.Size = New System.Drawing.Size(248, 26)
        Me.editCODE.TabIndex = 0
        Me.editCODE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editLOSSPERCENT
        '
        Me.editLOSSPERCENT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ASSETS.LOSSPERCENT", True))
        Me.editLOSSPERCENT.Location = New System.Drawing.Point(248, 139)
        Me.editLOSSPERCENT.Name = "editLOSSPERCENT"
        Me.editLOSSPERCENT.Size = New System.Drawing.Size(248, 26)
        Me.editLOSSPERCENT.TabIndex = 5
        Me.editLOSSPERCENT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editNETAMOUNT
        '
        Me.editNETAMOUNT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ASSETS.NETAMOUNT", True))
        Me.editNETAMOUNT.Enabled = False
        Me.editNETAMOUNT.Location = New System.Drawing.Point(248, 165)
        Me.editNETAMOUNT.Name = "editNETAMOUNT"
        Me.editNETAMOUNT.Size = New System.Drawing.Size(248, 26)
        Me.editNETAMOUNT.TabIndex = 6
        Me.editNETAMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editNOTES
        '
        Me.editNOTES.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ASSETS.NOTES", True))
        Me.editNOTES.Location = New System.Drawing.Point(248, 191)
        Me.editNOTES.Name = "editNOTES"
        Me.editNOTES.Size = New System.Drawing.Size(248, 26)
        Me.editNOTES.TabIndex = 7
        Me.editNOTES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.Color.White
        Me.List1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.List1.DataSource = Me.EgyDataset1
        Me.List1.DisplayMember = "ASSETS.ASSETNAME"
        Me.List1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.List1.ForeColor = System.Drawing.Color.Black
        Me.List1.ItemHeight = 19
        Me.List1.Location = New System.Drawing.Point(8, 8)
        Me.List1.Name = "List1"
        Me.List1.Size = New System.Drawing.Size(224, 289)
        Me.List1.TabIndex = 8
        '
        'editASSETDATE
        '
        Me.editASSETDATE.Checked = False
        Me.editASSETDATE.CustomFormat = "yyyy/MM/dd"
        Me.editASSETDATE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ASSETS.ASSETDATE", True))
        Me.editASSETDATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.editASSETDATE.Location = New System.Drawing.Point(248, 87)
        Me.editASSETDATE.Name = "editASSETDATE"
        Me.editASSETDATE.Size = New System.Drawing.Size(248, 26)
        Me.editASSETDATE.TabIndex = 3
        Me.editASSETDATE.Value = New Date(2005, 4, 8, 0, 0, 0, 0)
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PRINTBUTTON.DefaultScheme = True
        Me.PRINTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PRINTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PRINTBUTTON.Hint = "الخروج من البرنامج "
        Me.PRINTBUTTON.Location = New System.Drawing.Point(72, 344)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.PRINTBUTTON.Size = New System.Drawing.Size(64, 40)
        Me.PRINTBUTTON.TabIndex = 139
        Me.PRINTBUTTON.Text = "طباعة"
        Me.PRINTBUTTON.TextColor = System.Drawing.SystemColors.WindowFrame
        '
        'btnNavNext
        '
        Me.btnNavNext.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnNavNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavNext.DefaultScheme = True
        Me.btnNavNext.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNavNext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNavNext.Hint = ""
        Me.btnNavNext.Location = New System.Drawing.Point(48, 304)
        Me.btnNavNext.Name = "btnNavNext"
        Me.btnNavNext.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavNext.Size = New System.Drawing.Size(40, 32)
        Me.btnNavNext.TabIndex = 138
        Me.btnNavNext.Text = " <"
        '
        'btnNavPrev
        '
        Me.btnNavPrev.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnNavPrev.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavPrev.DefaultScheme = True
        Me.btnNavPrev.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNavPrev.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNavPrev.Hint = ""
        Me.btnNavPrev.Location = New System.Drawing.Point(304, 304)
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavPrev.Size = New System.Drawing.Size(40, 32)
        Me.btnNavPrev.TabIndex = 137
        Me.btnNavPrev.Text = "> "
        '
        'btnLast
        '
        Me.btnLast.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLast.DefaultScheme = True
        Me.btnLast.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLast.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnLast.Hint = ""
        Me.btnLast.Location = New System.Drawing.Point(8, 304)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnLast.Size = New System.Drawing.Size(40, 32)
        Me.btnLast.TabIndex = 136
        Me.btnLast.Text = "| <"
        '
        'btnNavFirst
        '
        Me.btnNavFirst.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnNavFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavFirst.DefaultScheme = True
        Me.btnNavFirst.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNavFirst.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNavFirst.Hint = ""
        Me.btnNavFirst.Location = New System.Drawing.Point(344, 304)
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavFirst.Size = New System.Drawing.Size(40, 32)
        Me.btnNavFirst.TabIndex = 135
        Me.btnNavFirst.Text = "> |"
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUpdate.DefaultScheme = True
        Me.btnUpdate.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnUpdate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnUpdate.Hint = ""
        Me.btnUpdate.Location = New System.Drawing.Point(328, 344)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnUpdate.Size = New System.Drawing.Size(64, 40)
        Me.btnUpdate.TabIndex = 134
        Me.btnUpdate.Text = "حفظ تعديل"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.DefaultScheme = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.Hint = ""
        Me.btnCancel.Location = New System.Drawing.Point(264, 344)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnCancel.Size = New System.Drawing.Size(64, 40)
        Me.btnCancel.TabIndex = 133
        Me.btnCancel.Text = "الغاء"
        '
        'btnCancelAll
        '
        Me.btnCancelAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancelAll.DefaultScheme = True
        Me.btnCancelAll.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelAll.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancelAll.Hint = ""
        Me.btnCancelAll.Location = New System.Drawing.Point(200, 344)
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnCancelAll.Size = New System.Drawing.Size(64, 40)
        Me.btnCancelAll.TabIndex = 132
        Me.btnCancelAll.Text = "الغاء الكل"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDelete.DefaultScheme = True
        Me.btnDelete.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelete.Hint = ""
        Me.btnDelete.Location = New System.Drawing.Point(136, 344)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnDelete.Size = New System.Drawing.Size(64, 40)
        Me.btnDelete.TabIndex = 131
        Me.btnDelete.Text = "حذف"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdd.DefaultScheme = True
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnAdd.Hint = ""
        Me.btnAdd.Location = New System.Drawing.Point(392, 344)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnAdd.Size = New System.Drawing.Size(64, 40)
        Me.btnAdd.TabIndex = 130
        Me.btnAdd.Text = "اضافة"
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lblNavLocation.ForeColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(88, 304)
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNavLocation.Size = New System.Drawing.Size(216, 32)
        Me.lblNavLocation.TabIndex = 129
        Me.lblNavLocation.Text = "عدد السجلات"
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ASSETS.ASSETTYPE", True))
        Me.ComboBox1.Items.AddRange(New Object() {"عقارات", "اراضى", "سيارات", "اثاث", "معدات", "ماكينات", "آخرى"})
        Me.ComboBox1.Location = New System.Drawing.Point(248, 60)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(248, 27)
        Me.ComboBox1.TabIndex = 2
        '
        'REVIEWERBUTTON
        '
        Me.REVIEWERBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.REVIEWERBUTTON.DefaultScheme = True
        Me.REVIEWERBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.REVIEWERBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.REVIEWERBUTTON.Hint = ""
        Me.REVIEWERBUTTON.Location = New System.Drawing.Point(8, 344)
        Me.REVIEWERBUTTON.Name = "REVIEWERBUTTON"
        Me.REVIEWERBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.REVIEWERBUTTON.Size = New System.Drawing.Size(64, 40)
        Me.REVIEWERBUTTON.TabIndex = 244
        Me.REVIEWERBUTTON.Text = "المراجع"
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ASSETS.REVIEWDATE", True))
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(248, 269)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(248, 26)
        Me.TextBox9.TabIndex = 240
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ASSETS.REVIEWERNAME", True))
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(248, 243)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(248, 26)
        Me.TextBox8.TabIndex = 239
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ASSETS.USERNAME", True))
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(248, 217)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(248, 26)
        Me.TextBox6.TabIndex = 238
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(496, 242)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 26)
        Me.Label8.TabIndex = 243
        Me.Label8.Text = "اسم المراجع"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(496, 268)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 26)
        Me.Label7.TabIndex = 242
        Me.Label7.Text = "تاريخ المراجعة"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(496, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 26)
        Me.Label6.TabIndex = 241
        Me.Label6.Text = "اسم المستخدم"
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
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ASSETS", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("AMOUNT", "AMOUNT"), New System.Data.Common.DataColumnMapping("ASSETDATE", "ASSETDATE"), New System.Data.Common.DataColumnMapping("ASSETNAME", "ASSETNAME"), New System.Data.Common.DataColumnMapping("ASSETTYPE", "ASSETTYPE"), New System.Data.Common.DataColumnMapping("CODE", "CODE"), New System.Data.Common.DataColumnMapping("LOSSPERCENT", "LOSSPERCENT"), New System.Data.Common.DataColumnMapping("NETAMOUNT", "NETAMOUNT"), New System.Data.Common.DataColumnMapping("NOTES", "NOTES"), New System.Data.Common.DataColumnMapping("REVIEWDATE", "REVIEWDATE"), New System.Data.Common.DataColumnMapping("REVIEWERNAME", "REVIEWERNAME"), New System.Data.Common.DataColumnMapping("USERNAME", "USERNAME")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_AMOUNT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AMOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_AMOUNT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AMOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ASSETDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ASSETDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ASSETDATE1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ASSETDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ASSETNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ASSETNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ASSETNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ASSETNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ASSETTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ASSETTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ASSETTYPE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ASSETTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_LOSSPERCENT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LOSSPERCENT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_LOSSPERCENT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LOSSPERCENT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NETAMOUNT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NETAMOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NETAMOUNT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NETAMOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOTES", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOTES", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOTES1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOTES", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO ASSETS(AMOUNT, ASSETDATE, ASSETNAME, ASSETTYPE, CODE, LOSSPERCENT, NE" & _
            "TAMOUNT, NOTES, REVIEWDATE, REVIEWERNAME, USERNAME) VALUES (?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("AMOUNT", System.Data.OleDb.OleDbType.[Double], 0, "AMOUNT"), New System.Data.OleDb.OleDbParameter("ASSETDATE", System.Data.OleDb.OleDbType.DBDate, 0, "ASSETDATE"), New System.Data.OleDb.OleDbParameter("ASSETNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "ASSETNAME"), New System.Data.OleDb.OleDbParameter("ASSETTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, "ASSETTYPE"), New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.VarWChar, 255, "CODE"), New System.Data.OleDb.OleDbParameter("LOSSPERCENT", System.Data.OleDb.OleDbType.[Double], 0, "LOSSPERCENT"), New System.Data.OleDb.OleDbParameter("NETAMOUNT", System.Data.OleDb.OleDbType.[Double], 0, "NETAMOUNT"), New System.Data.OleDb.OleDbParameter("NOTES", System.Data.OleDb.OleDbType.VarWChar, 255, "NOTES"), New System.Data.OleDb.OleDbParameter("REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWDATE"), New System.Data.OleDb.OleDbParameter("REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWERNAME"), New System.Data.OleDb.OleDbParameter("USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "USERNAME")})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT AMOUNT, ASSETDATE, ASSETNAME, ASSETTYPE, CODE, LOSSPERCENT, NETAMOUNT, NOT" & _
            "ES, REVIEWDATE, REVIEWERNAME, USERNAME FROM ASSETS"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("AMOUNT", System.Data.OleDb.OleDbType.[Double], 0, "AMOUNT"), New System.Data.OleDb.OleDbParameter("ASSETDATE", System.Data.OleDb.OleDbType.DBDate, 0, "ASSETDATE"), New System.Data.OleDb.OleDbParameter("ASSETNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "ASSETNAME"), New System.Data.OleDb.OleDbParameter("ASSETTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, "ASSETTYPE"), New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.VarWChar, 255, "CODE"), New System.Data.OleDb.OleDbParameter("LOSSPERCENT", System.Data.OleDb.OleDbType.[Double], 0, "LOSSPERCENT"), New System.Data.OleDb.OleDbParameter("NETAMOUNT", System.Data.OleDb.OleDbType.[Double], 0, "NETAMOUNT"), New System.Data.OleDb.OleDbParameter("NOTES", System.Data.OleDb.OleDbType.VarWChar, 255, "NOTES"), New System.Data.OleDb.OleDbParameter("REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWDATE"), New System.Data.OleDb.OleDbParameter("REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWERNAME"), New System.Data.OleDb.OleDbParameter("USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "USERNAME"), New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_AMOUNT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AMOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_AMOUNT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AMOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ASSETDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ASSETDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ASSETDATE1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ASSETDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ASSETNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ASSETNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ASSETNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ASSETNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ASSETTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ASSETTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ASSETTYPE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ASSETTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_LOSSPERCENT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LOSSPERCENT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_LOSSPERCENT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LOSSPERCENT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NETAMOUNT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NETAMOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NETAMOUNT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NETAMOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOTES", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOTES", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOTES1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOTES", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing)})
        '
        'frmASSETS
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(602, 396)
        Me.Controls.Add(Me.REVIEWERBUTTON)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox1)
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
        Me.Controls.Add(Me.editASSETDATE)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.lblAMOUNT)
        Me.Controls.Add(Me.lblASSETDATE)
        Me.Controls.Add(Me.lblASSETNAME)
        Me.Controls.Add(Me.lblASSETTYPE)
        Me.Controls.Add(Me.editAMOUNT)
        Me.Controls.Add(Me.editASSETNAME)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblLOSSPERCENT)
        Me.Controls.Add(Me.lblNETAMOUNT)
        Me.Controls.Add(Me.lblNOTES)
        Me.Controls.Add(Me.editCODE)
        Me.Controls.Add(Me.editLOSSPERCENT)
        Me.Controls.Add(Me.editNETAMOUNT)
        Me.Controls.Add(Me.editNOTES)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmASSETS"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الاصول"
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
