Partial Public Class frmBanks1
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

    Friend WithEvents lblACCOUNTNUMBER As System.Windows.Forms.Label
    Friend WithEvents lblBANKNAME As System.Windows.Forms.Label
    Friend WithEvents lblCHEQUENUMBER As System.Windows.Forms.Label
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblCOLLECTDATE As System.Windows.Forms.Label
    Friend WithEvents lblCREDIT As System.Windows.Forms.Label
    Friend WithEvents editCHEQUENUMBER As System.Windows.Forms.TextBox
    Friend WithEvents editCODE As System.Windows.Forms.TextBox
    Friend WithEvents editCREDIT As System.Windows.Forms.TextBox
    Friend WithEvents lblDEBIT As System.Windows.Forms.Label
    Friend WithEvents lblNOTES As System.Windows.Forms.Label
    Friend WithEvents lblNOWBALANCE As System.Windows.Forms.Label
    Friend WithEvents lblOPERATIONDATE As System.Windows.Forms.Label
    Friend WithEvents lblOPERATIONTYPE As System.Windows.Forms.Label
    Friend WithEvents lblPAYMENT As System.Windows.Forms.Label
    Friend WithEvents editDEBIT As System.Windows.Forms.TextBox
    Friend WithEvents editNOTES As System.Windows.Forms.TextBox
    Friend WithEvents editNOWBALANCE As System.Windows.Forms.TextBox
    Friend WithEvents editOPERATIONDATE As System.Windows.Forms.DateTimePicker
    Friend WithEvents editCOLLECTDATE As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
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
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents REVIEWBUTTON As PinkieControls.ButtonXP
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents REVIEWERBUTTON As PinkieControls.ButtonXP

    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBanks1))
        Me.lblACCOUNTNUMBER = New System.Windows.Forms.Label
        Me.lblBANKNAME = New System.Windows.Forms.Label
        Me.lblCHEQUENUMBER = New System.Windows.Forms.Label
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblCOLLECTDATE = New System.Windows.Forms.Label
        Me.lblCREDIT = New System.Windows.Forms.Label
        Me.editCHEQUENUMBER = New System.Windows.Forms.TextBox
        Me.EgyDataset1 = New MohasebA.EgyDataset1
        Me.editCODE = New System.Windows.Forms.TextBox
        Me.editCREDIT = New System.Windows.Forms.TextBox
        Me.lblDEBIT = New System.Windows.Forms.Label
        Me.lblNOTES = New System.Windows.Forms.Label
        Me.lblNOWBALANCE = New System.Windows.Forms.Label
        Me.lblOPERATIONDATE = New System.Windows.Forms.Label
        Me.lblOPERATIONTYPE = New System.Windows.Forms.Label
        Me.lblPAYMENT = New System.Windows.Forms.Label
        Me.editDEBIT = New System.Windows.Forms.TextBox
        Me.editNOTES = New System.Windows.Forms.TextBox
        Me.editNOWBALANCE = New System.Windows.Forms.TextBox
        Me.editOPERATIONDATE = New System.Windows.Forms.DateTimePicker
        Me.editCOLLECTDATE = New System.Windows.Forms.DateTimePicker
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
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
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.REVIEWBUTTON = New PinkieControls.ButtonXP
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.REVIEWERBUTTON = New PinkieControls.ButtonXP
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblACCOUNTNUMBER
        '
        Me.lblACCOUNTNUMBER.BackColor = System.Drawing.Color.Transparent
        Me.lblACCOUNTNUMBER.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblACCOUNTNUMBER.ForeColor = System.Drawing.Color.White
        Me.lblACCOUNTNUMBER.Location = New System.Drawing.Point(656, 115)
        Me.lblACCOUNTNUMBER.Name = "lblACCOUNTNUMBER"
        Me.lblACCOUNTNUMBER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblACCOUNTNUMBER.Size = New System.Drawing.Size(96, 26)
        Me.lblACCOUNTNUMBER.TabIndex = 3
        Me.lblACCOUNTNUMBER.Text = "رقم الحساب"
        '
        'lblBANKNAME
        '
        Me.lblBANKNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblBANKNAME.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblBANKNAME.ForeColor = System.Drawing.Color.White
        Me.lblBANKNAME.Location = New System.Drawing.Point(280, 86)
        Me.lblBANKNAME.Name = "lblBANKNAME"
        Me.lblBANKNAME.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblBANKNAME.Size = New System.Drawing.Size(96, 26)
        Me.lblBANKNAME.TabIndex = 4
        Me.lblBANKNAME.Text = "البنك"
        '
        'lblCHEQUENUMBER
        '
        Me.lblCHEQUENUMBER.BackColor = System.Drawing.Color.Transparent
        Me.lblCHEQUENUMBER.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCHEQUENUMBER.ForeColor = System.Drawing.Color.White
        Me.lblCHEQUENUMBER.Location = New System.Drawing.Point(656, 141)
        Me.lblCHEQUENUMBER.Name = "lblCHEQUENUMBER"
        Me.lblCHEQUENUMBER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCHEQUENUMBER.Size = New System.Drawing.Size(96, 26)
        Me.lblCHEQUENUMBER.TabIndex = 5
        Me.lblCHEQUENUMBER.Text = "رقم المستند"
        '
        'lblCODE
        '
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCODE.ForeColor = System.Drawing.Color.White
        Me.lblCODE.Location = New System.Drawing.Point(656, 8)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCODE.Size = New System.Drawing.Size(96, 26)
        Me.lblCODE.TabIndex = 6
        Me.lblCODE.Text = "مسلسل"
        '
        'lblCOLLECTDATE
        '
        Me.lblCOLLECTDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblCOLLECTDATE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCOLLECTDATE.ForeColor = System.Drawing.Color.White
        Me.lblCOLLECTDATE.Location = New System.Drawing.Point(280, 60)
        Me.lblCOLLECTDATE.Name = "lblCOLLECTDATE"
        Me.lblCOLLECTDATE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCOLLECTDATE.Size = New System.Drawing.Size(96, 26)
        Me.lblCOLLECTDATE.TabIndex = 7
        Me.lblCOLLECTDATE.Text = "تاريخ التحصيل"
        '
        'lblCREDIT
        '
        Me.lblCREDIT.BackColor = System.Drawing.Color.Transparent
        Me.lblCREDIT.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCREDIT.ForeColor = System.Drawing.Color.White
        Me.lblCREDIT.Location = New System.Drawing.Point(280, 8)
        Me.lblCREDIT.Name = "lblCREDIT"
        Me.lblCREDIT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCREDIT.Size = New System.Drawing.Size(96, 26)
        Me.lblCREDIT.TabIndex = 8
        Me.lblCREDIT.Text = "دائن"
        '
        'editCHEQUENUMBER
        '
        Me.editCHEQUENUMBER.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.CHEQUENUMBER", True))
        Me.editCHEQUENUMBER.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editCHEQUENUMBER.Location = New System.Drawing.Point(384, 141)
        Me.editCHEQUENUMBER.Name = "editCHEQUENUMBER"
        Me.editCHEQUENUMBER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editCHEQUENUMBER.Size = New System.Drawing.Size(272, 26)
        Me.editCHEQUENUMBER.TabIndex = 5
        Me.editCHEQUENUMBER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EgyDataset1
        '
        Me.EgyDataset1.DataSetName = "EgyDataset1"
        Me.EgyDataset1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.EgyDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'editCODE
        '
        Me.editCODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.CODE", True))
        Me.editCODE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editCODE.Location = New System.Drawing.Point(384, 8)
        Me.editCODE.Name = "editCODE"
        Me.editCODE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editCODE.Size = New System.Drawing.Size(272, 26)
        Me.editCODE.TabIndex = 0
        Me.editCODE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editCREDIT
        '
        Me.editCREDIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.CREDIT", True))
        Me.editCREDIT.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editCREDIT.Location = New System.Drawing.Point(8, 8)
        Me.editCREDIT.Name = "editCREDIT"
        Me.editCREDIT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editCREDIT.Size = New System.Drawing.Size(272, 26)
        Me.editCREDIT.TabIndex = 8
        Me.editCREDIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDEBIT
        '
        Me.lblDEBIT.BackColor = System.Drawing.Color.Transparent
        Me.lblDEBIT.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblDEBIT.ForeColor = System.Drawing.Color.White
        Me.lblDEBIT.Location = New System.Drawing.Point(656, 193)
        Me.lblDEBIT.Name = "lblDEBIT"
        Me.lblDEBIT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDEBIT.Size = New System.Drawing.Size(96, 26)
        Me.lblDEBIT.TabIndex = 15
        Me.lblDEBIT.Text = "مدين"
        '
        'lblNOTES
        '
        Me.lblNOTES.BackColor = System.Drawing.Color.Transparent
        Me.lblNOTES.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblNOTES.ForeColor = System.Drawing.Color.White
        Me.lblNOTES.Location = New System.Drawing.Point(280, 112)
        Me.lblNOTES.Name = "lblNOTES"
        Me.lblNOTES.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNOTES.Size = New System.Drawing.Size(96, 26)
        Me.lblNOTES.TabIndex = 16
        Me.lblNOTES.Text = "ملاحظات"
        '
        'lblNOWBALANCE
        '
        Me.lblNOWBALANCE.BackColor = System.Drawing.Color.Transparent
        Me.lblNOWBALANCE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblNOWBALANCE.ForeColor = System.Drawing.Color.White
        Me.lblNOWBALANCE.Location = New System.Drawing.Point(280, 34)
        Me.lblNOWBALANCE.Name = "lblNOWBALANCE"
        Me.lblNOWBALANCE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNOWBALANCE.Size = New System.Drawing.Size(96, 26)
        Me.lblNOWBALANCE.TabIndex = 17
        Me.lblNOWBALANCE.Text = "الرصيد الحالى"
        '
        'lblOPERATIONDATE
        '
        Me.lblOPERATIONDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblOPERATIONDATE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblOPERATIONDATE.ForeColor = System.Drawing.Color.White
        Me.lblOPERATIONDATE.Location = New System.Drawing.Point(656, 34)
        Me.lblOPERATIONDATE.Name = "lblOPERATIONDATE"
        Me.lblOPERATIONDATE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblOPERATIONDATE.Size = New System.Drawing.Size(96, 26)
        Me.lblOPERATIONDATE.TabIndex = 18
        Me.lblOPERATIONDATE.Text = "تاريخ الحركة"
        '
        'lblOPERATIONTYPE
        '
        Me.lblOPERATIONTYPE.BackColor = System.Drawing.Color.Transparent
        Me.lblOPERATIONTYPE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblOPERATIONTYPE.ForeColor = System.Drawing.Color.White
        Me.lblOPERATIONTYPE.Location = New System.Drawing.Point(656, 60)
        Me.lblOPERATIONTYPE.Name = "lblOPERATIONTYPE"
        Me.lblOPERATIONTYPE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblOPERATIONTYPE.Size = New System.Drawing.Size(96, 26)
        Me.lblOPERATIONTYPE.TabIndex = 19
        Me.lblOPERATIONTYPE.Text = "نوع الحركة"
        '
        'lblPAYMENT
        '
        Me.lblPAYMENT.BackColor = System.Drawing.Color.Transparent
        Me.lblPAYMENT.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblPAYMENT.ForeColor = System.Drawing.Color.White
        Me.lblPAYMENT.Location = New System.Drawing.Point(656, 86)
        Me.lblPAYMENT.Name = "lblPAYMENT"
        Me.lblPAYMENT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblPAYMENT.Size = New System.Drawing.Size(96, 26)
        Me.lblPAYMENT.TabIndex = 20
        Me.lblPAYMENT.Text = "طريقة الدفع"
        '
        'editDEBIT
        '
        Me.editDEBIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.DEBIT", True))
        Me.editDEBIT.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editDEBIT.Location = New System.Drawing.Point(384, 193)
        Me.editDEBIT.Name = "editDEBIT"
        Me.editDEBIT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editDEBIT.Size = New System.Drawing.Size(272, 26)
        Me.editDEBIT.TabIndex = 7
        Me.editDEBIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editNOTES
        '
        Me.editNOTES.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.NOTES", True))
        Me.editNOTES.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editNOTES.Location = New System.Drawing.Point(8, 113)
        Me.editNOTES.Name = "editNOTES"
        Me.editNOTES.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editNOTES.Size = New System.Drawing.Size(272, 26)
        Me.editNOTES.TabIndex = 12
        Me.editNOTES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editNOWBALANCE
        '
        Me.editNOWBALANCE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.NOWBALANCE", True))
        Me.editNOWBALANCE.Enabled = False
        Me.editNOWBALANCE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editNOWBALANCE.Location = New System.Drawing.Point(8, 34)
        Me.editNOWBALANCE.Name = "editNOWBALANCE"
        Me.editNOWBALANCE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editNOWBALANCE.Size = New System.Drawing.Size(272, 26)
        Me.editNOWBALANCE.TabIndex = 9
        Me.editNOWBALANCE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editOPERATIONDATE
        '
        Me.editOPERATIONDATE.Checked = False
        Me.editOPERATIONDATE.CustomFormat = "yyyy/MM/dd"
        Me.editOPERATIONDATE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.OPERATIONDATE", True))
        Me.editOPERATIONDATE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editOPERATIONDATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.editOPERATIONDATE.Location = New System.Drawing.Point(384, 34)
        Me.editOPERATIONDATE.Name = "editOPERATIONDATE"
        Me.editOPERATIONDATE.Size = New System.Drawing.Size(272, 26)
        Me.editOPERATIONDATE.TabIndex = 1
        '
        'editCOLLECTDATE
        '
        Me.editCOLLECTDATE.Checked = False
        Me.editCOLLECTDATE.CustomFormat = "yyyy/MM/dd"
        Me.editCOLLECTDATE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.COLLECTDATE", True))
        Me.editCOLLECTDATE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editCOLLECTDATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.editCOLLECTDATE.Location = New System.Drawing.Point(8, 60)
        Me.editCOLLECTDATE.Name = "editCOLLECTDATE"
        Me.editCOLLECTDATE.Size = New System.Drawing.Size(272, 26)
        Me.editCOLLECTDATE.TabIndex = 10
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.BANKNAME", True))
        Me.ComboBox1.Location = New System.Drawing.Point(8, 86)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(272, 27)
        Me.ComboBox1.TabIndex = 11
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.OPERATIONTYPE", True))
        Me.ComboBox3.Items.AddRange(New Object() {"ايداع", "صرف"})
        Me.ComboBox3.Location = New System.Drawing.Point(384, 60)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(272, 27)
        Me.ComboBox3.TabIndex = 2
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.PAYMENT", True))
        Me.ComboBox2.Items.AddRange(New Object() {"شيك", "نقداً", "شيك ونقدية", "كمبيالة", "اخرى"})
        Me.ComboBox2.Location = New System.Drawing.Point(384, 87)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(272, 27)
        Me.ComboBox2.TabIndex = 3
        '
        'btnNavNext
        '
        Me.btnNavNext.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnNavNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavNext.DefaultScheme = True
        Me.btnNavNext.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNavNext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNavNext.Hint = ""
        Me.btnNavNext.Location = New System.Drawing.Point(48, 232)
        Me.btnNavNext.Name = "btnNavNext"
        Me.btnNavNext.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavNext.Size = New System.Drawing.Size(40, 32)
        Me.btnNavNext.TabIndex = 149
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
        Me.btnNavPrev.Location = New System.Drawing.Point(304, 232)
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavPrev.Size = New System.Drawing.Size(40, 32)
        Me.btnNavPrev.TabIndex = 148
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
        Me.btnLast.Location = New System.Drawing.Point(8, 232)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnLast.Size = New System.Drawing.Size(40, 32)
        Me.btnLast.TabIndex = 147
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
        Me.btnNavFirst.Location = New System.Drawing.Point(344, 232)
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavFirst.Size = New System.Drawing.Size(40, 32)
        Me.btnNavFirst.TabIndex = 146
        Me.btnNavFirst.Text = "> |"
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUpdate.DefaultScheme = True
        Me.btnUpdate.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnUpdate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnUpdate.Hint = ""
        Me.btnUpdate.Location = New System.Drawing.Point(360, 272)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnUpdate.Size = New System.Drawing.Size(64, 40)
        Me.btnUpdate.TabIndex = 145
        Me.btnUpdate.Text = "حفظ تعديل"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.DefaultScheme = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.Hint = ""
        Me.btnCancel.Location = New System.Drawing.Point(296, 272)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnCancel.Size = New System.Drawing.Size(64, 40)
        Me.btnCancel.TabIndex = 144
        Me.btnCancel.Text = "الغاء"
        '
        'btnCancelAll
        '
        Me.btnCancelAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancelAll.DefaultScheme = True
        Me.btnCancelAll.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelAll.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancelAll.Hint = ""
        Me.btnCancelAll.Location = New System.Drawing.Point(232, 272)
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnCancelAll.Size = New System.Drawing.Size(64, 40)
        Me.btnCancelAll.TabIndex = 143
        Me.btnCancelAll.Text = "الغاء الكل"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDelete.DefaultScheme = True
        Me.btnDelete.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelete.Hint = ""
        Me.btnDelete.Location = New System.Drawing.Point(168, 272)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnDelete.Size = New System.Drawing.Size(64, 40)
        Me.btnDelete.TabIndex = 142
        Me.btnDelete.Text = "حذف"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdd.DefaultScheme = True
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnAdd.Hint = ""
        Me.btnAdd.Location = New System.Drawing.Point(424, 272)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnAdd.Size = New System.Drawing.Size(64, 40)
        Me.btnAdd.TabIndex = 141
        Me.btnAdd.Text = "اضافة"
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lblNavLocation.ForeColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(88, 232)
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNavLocation.Size = New System.Drawing.Size(216, 32)
        Me.lblNavLocation.TabIndex = 140
        Me.lblNavLocation.Text = "عدد السجلات"
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox4
        '
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.ACCOUNTNUMBER", True))
        Me.ComboBox4.Location = New System.Drawing.Point(384, 114)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(272, 27)
        Me.ComboBox4.TabIndex = 4
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(392, 232)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(264, 32)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 214
        Me.ProgressBar1.Visible = False
        '
        'REVIEWBUTTON
        '
        Me.REVIEWBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.REVIEWBUTTON.DefaultScheme = True
        Me.REVIEWBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.REVIEWBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.REVIEWBUTTON.Hint = ""
        Me.REVIEWBUTTON.Location = New System.Drawing.Point(8, 272)
        Me.REVIEWBUTTON.Name = "REVIEWBUTTON"
        Me.REVIEWBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.REVIEWBUTTON.Size = New System.Drawing.Size(96, 40)
        Me.REVIEWBUTTON.TabIndex = 213
        Me.REVIEWBUTTON.Text = "مراجعة الحركات"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.BANKSPREVIOUSBALANCE", True))
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(384, 167)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(272, 26)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(656, 167)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(96, 26)
        Me.Label1.TabIndex = 216
        Me.Label1.Text = "الرصيد السابق"
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.REVIEWDATE", True))
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(8, 191)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(272, 26)
        Me.TextBox9.TabIndex = 15
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.REVIEWERNAME", True))
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(8, 165)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(272, 26)
        Me.TextBox8.TabIndex = 14
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "BANKS.USERNAME", True))
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(8, 139)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(272, 26)
        Me.TextBox6.TabIndex = 13
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(280, 164)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 26)
        Me.Label8.TabIndex = 222
        Me.Label8.Text = "اسم المراجع"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(280, 190)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 26)
        Me.Label7.TabIndex = 221
        Me.Label7.Text = "تاريخ المراجعة"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(280, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 26)
        Me.Label6.TabIndex = 220
        Me.Label6.Text = "اسم المستخدم"
        '
        'REVIEWERBUTTON
        '
        Me.REVIEWERBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.REVIEWERBUTTON.DefaultScheme = True
        Me.REVIEWERBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.REVIEWERBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.REVIEWERBUTTON.Hint = ""
        Me.REVIEWERBUTTON.Location = New System.Drawing.Point(104, 272)
        Me.REVIEWERBUTTON.Name = "REVIEWERBUTTON"
        Me.REVIEWERBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.REVIEWERBUTTON.Size = New System.Drawing.Size(64, 40)
        Me.REVIEWERBUTTON.TabIndex = 223
        Me.REVIEWERBUTTON.Text = "المراجع"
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
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "BANKS", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ACCOUNTNUMBER", "ACCOUNTNUMBER"), New System.Data.Common.DataColumnMapping("BANKNAME", "BANKNAME"), New System.Data.Common.DataColumnMapping("BANKSPREVIOUSBALANCE", "BANKSPREVIOUSBALANCE"), New System.Data.Common.DataColumnMapping("CHEQUENUMBER", "CHEQUENUMBER"), New System.Data.Common.DataColumnMapping("CODE", "CODE"), New System.Data.Common.DataColumnMapping("COLLECTDATE", "COLLECTDATE"), New System.Data.Common.DataColumnMapping("CREDIT", "CREDIT"), New System.Data.Common.DataColumnMapping("DEBIT", "DEBIT"), New System.Data.Common.DataColumnMapping("NOTES", "NOTES"), New System.Data.Common.DataColumnMapping("NOWBALANCE", "NOWBALANCE"), New System.Data.Common.DataColumnMapping("OPERATIONDATE", "OPERATIONDATE"), New System.Data.Common.DataColumnMapping("OPERATIONTYPE", "OPERATIONTYPE"), New System.Data.Common.DataColumnMapping("PAYMENT", "PAYMENT"), New System.Data.Common.DataColumnMapping("REVIEWDATE", "REVIEWDATE"), New System.Data.Common.DataColumnMapping("REVIEWERNAME", "REVIEWERNAME"), New System.Data.Common.DataColumnMapping("USERNAME", "USERNAME")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTNUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTNUMBER", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTNUMBER1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTNUMBER", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BANKNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BANKNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BANKSPREVIOUSBALANCE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKSPREVIOUSBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BANKSPREVIOUSBALANCE1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKSPREVIOUSBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CHEQUENUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CHEQUENUMBER", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CHEQUENUMBER1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CHEQUENUMBER", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_COLLECTDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COLLECTDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_COLLECTDATE1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COLLECTDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CREDIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CREDIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_DEBIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_DEBIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOTES", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOTES", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOTES1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOTES", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOWBALANCE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOWBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOWBALANCE1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOWBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONDATE1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONTYPE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PAYMENT", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PAYMENT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PAYMENT1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PAYMENT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = resources.GetString("OleDbInsertCommand1.CommandText")
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ACCOUNTNUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, "ACCOUNTNUMBER"), New System.Data.OleDb.OleDbParameter("BANKNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "BANKNAME"), New System.Data.OleDb.OleDbParameter("BANKSPREVIOUSBALANCE", System.Data.OleDb.OleDbType.[Double], 0, "BANKSPREVIOUSBALANCE"), New System.Data.OleDb.OleDbParameter("CHEQUENUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, "CHEQUENUMBER"), New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.VarWChar, 255, "CODE"), New System.Data.OleDb.OleDbParameter("COLLECTDATE", System.Data.OleDb.OleDbType.DBDate, 0, "COLLECTDATE"), New System.Data.OleDb.OleDbParameter("CREDIT", System.Data.OleDb.OleDbType.[Double], 0, "CREDIT"), New System.Data.OleDb.OleDbParameter("DEBIT", System.Data.OleDb.OleDbType.[Double], 0, "DEBIT"), New System.Data.OleDb.OleDbParameter("NOTES", System.Data.OleDb.OleDbType.VarWChar, 50, "NOTES"), New System.Data.OleDb.OleDbParameter("NOWBALANCE", System.Data.OleDb.OleDbType.[Double], 0, "NOWBALANCE"), New System.Data.OleDb.OleDbParameter("OPERATIONDATE", System.Data.OleDb.OleDbType.DBDate, 0, "OPERATIONDATE"), New System.Data.OleDb.OleDbParameter("OPERATIONTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, "OPERATIONTYPE"), New System.Data.OleDb.OleDbParameter("PAYMENT", System.Data.OleDb.OleDbType.VarWChar, 255, "PAYMENT"), New System.Data.OleDb.OleDbParameter("REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWDATE"), New System.Data.OleDb.OleDbParameter("REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWERNAME"), New System.Data.OleDb.OleDbParameter("USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "USERNAME")})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = resources.GetString("OleDbSelectCommand1.CommandText")
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ACCOUNTNUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, "ACCOUNTNUMBER"), New System.Data.OleDb.OleDbParameter("BANKNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "BANKNAME"), New System.Data.OleDb.OleDbParameter("BANKSPREVIOUSBALANCE", System.Data.OleDb.OleDbType.[Double], 0, "BANKSPREVIOUSBALANCE"), New System.Data.OleDb.OleDbParameter("CHEQUENUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, "CHEQUENUMBER"), New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.VarWChar, 255, "CODE"), New System.Data.OleDb.OleDbParameter("COLLECTDATE", System.Data.OleDb.OleDbType.DBDate, 0, "COLLECTDATE"), New System.Data.OleDb.OleDbParameter("CREDIT", System.Data.OleDb.OleDbType.[Double], 0, "CREDIT"), New System.Data.OleDb.OleDbParameter("DEBIT", System.Data.OleDb.OleDbType.[Double], 0, "DEBIT"), New System.Data.OleDb.OleDbParameter("NOTES", System.Data.OleDb.OleDbType.VarWChar, 50, "NOTES"), New System.Data.OleDb.OleDbParameter("NOWBALANCE", System.Data.OleDb.OleDbType.[Double], 0, "NOWBALANCE"), New System.Data.OleDb.OleDbParameter("OPERATIONDATE", System.Data.OleDb.OleDbType.DBDate, 0, "OPERATIONDATE"), New System.Data.OleDb.OleDbParameter("OPERATIONTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, "OPERATIONTYPE"), New System.Data.OleDb.OleDbParameter("PAYMENT", System.Data.OleDb.OleDbType.VarWChar, 255, "PAYMENT"), New System.Data.OleDb.OleDbParameter("REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWDATE"), New System.Data.OleDb.OleDbParameter("REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWERNAME"), New System.Data.OleDb.OleDbParameter("USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "USERNAME"), New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTNUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTNUMBER", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTNUMBER1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTNUMBER", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BANKNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BANKNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BANKSPREVIOUSBALANCE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKSPREVIOUSBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BANKSPREVIOUSBALANCE1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKSPREVIOUSBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CHEQUENUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CHEQUENUMBER", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CHEQUENUMBER1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CHEQUENUMBER", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_COLLECTDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COLLECTDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_COLLECTDATE1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COLLECTDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CREDIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CREDIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_DEBIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_DEBIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOTES", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOTES", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOTES1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOTES", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOWBALANCE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOWBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOWBALANCE1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOWBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONDATE1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONTYPE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PAYMENT", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PAYMENT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PAYMENT1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PAYMENT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing)})
        '
        'frmBanks1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(762, 324)
        Me.Controls.Add(Me.REVIEWERBUTTON)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.REVIEWBUTTON)
        Me.Controls.Add(Me.btnNavNext)
        Me.Controls.Add(Me.btnNavPrev)
        Me.Controls.Add(Me.btnLast)
        Me.Controls.Add(Me.btnNavFirst)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCancelAll)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.editCOLLECTDATE)
        Me.Controls.Add(Me.editOPERATIONDATE)
        Me.Controls.Add(Me.editCHEQUENUMBER)
        Me.Controls.Add(Me.editCODE)
        Me.Controls.Add(Me.editCREDIT)
        Me.Controls.Add(Me.editDEBIT)
        Me.Controls.Add(Me.editNOTES)
        Me.Controls.Add(Me.editNOWBALANCE)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.lblNavLocation)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lblACCOUNTNUMBER)
        Me.Controls.Add(Me.lblBANKNAME)
        Me.Controls.Add(Me.lblCHEQUENUMBER)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblCOLLECTDATE)
        Me.Controls.Add(Me.lblCREDIT)
        Me.Controls.Add(Me.lblDEBIT)
        Me.Controls.Add(Me.lblNOTES)
        Me.Controls.Add(Me.lblNOWBALANCE)
        Me.Controls.Add(Me.lblOPERATIONDATE)
        Me.Controls.Add(Me.lblOPERATIONTYPE)
        Me.Controls.Add(Me.lblPAYMENT)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmBanks1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "حركة البنوك"
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
