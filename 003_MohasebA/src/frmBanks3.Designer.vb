Partial Class frmBanks3

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblACCOUNTNUMBER As System.Windows.Forms.Label
    Friend WithEvents lblBANKNAME As System.Windows.Forms.Label
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblCOLLECTDATE As System.Windows.Forms.Label
    Friend WithEvents lblCREDIT As System.Windows.Forms.Label
    Friend WithEvents lblDEBIT As System.Windows.Forms.Label
    Friend WithEvents editACCOUNTNUMBER As System.Windows.Forms.TextBox
    Friend WithEvents editCODE As System.Windows.Forms.TextBox
    Friend WithEvents editCREDIT As System.Windows.Forms.TextBox
    Friend WithEvents editDEBIT As System.Windows.Forms.TextBox
    Friend WithEvents lblNOTES As System.Windows.Forms.Label
    Friend WithEvents lblNOWBALANCE As System.Windows.Forms.Label
    Friend WithEvents lblOPERATIONDATE As System.Windows.Forms.Label
    Friend WithEvents lblOPERATIONTYPE As System.Windows.Forms.Label
    Friend WithEvents lblPAYMENT As System.Windows.Forms.Label
    Friend WithEvents lblPREVIOUSBALANCE As System.Windows.Forms.Label
    Friend WithEvents editNOTES As System.Windows.Forms.TextBox
    Friend WithEvents editNOWBALANCE As System.Windows.Forms.TextBox
    Friend WithEvents editPREVIOUSBALANCE As System.Windows.Forms.TextBox
    Friend WithEvents editOPERATIONDATE As System.Windows.Forms.DateTimePicker
    Friend WithEvents editCOLLECTDATE As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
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
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents REVIEWBUTTON As PinkieControls.ButtonXP
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents REVIEWERBUTTON As PinkieControls.ButtonXP
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBanks3))
        Me.lblACCOUNTNUMBER = New System.Windows.Forms.Label
        Me.lblBANKNAME = New System.Windows.Forms.Label
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblCOLLECTDATE = New System.Windows.Forms.Label
        Me.lblCREDIT = New System.Windows.Forms.Label
        Me.lblDEBIT = New System.Windows.Forms.Label
        Me.editACCOUNTNUMBER = New System.Windows.Forms.TextBox
        Me.EgyDataset1 = New EgyDataset1
        Me.editCODE = New System.Windows.Forms.TextBox
        Me.editCREDIT = New System.Windows.Forms.TextBox
        Me.editDEBIT = New System.Windows.Forms.TextBox
        Me.lblNOTES = New System.Windows.Forms.Label
        Me.lblNOWBALANCE = New System.Windows.Forms.Label
        Me.lblOPERATIONDATE = New System.Windows.Forms.Label
        Me.lblOPERATIONTYPE = New System.Windows.Forms.Label
        Me.lblPAYMENT = New System.Windows.Forms.Label
        Me.lblPREVIOUSBALANCE = New System.Windows.Forms.Label
        Me.editNOTES = New System.Windows.Forms.TextBox
        Me.editNOWBALANCE = New System.Windows.Forms.TextBox
        Me.editPREVIOUSBALANCE = New System.Windows.Forms.TextBox
        Me.editOPERATIONDATE = New System.Windows.Forms.DateTimePicker
        Me.editCOLLECTDATE = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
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
        Me.REVIEWERBUTTON = New PinkieControls.ButtonXP
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.REVIEWBUTTON = New PinkieControls.ButtonXP
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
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
        Me.lblACCOUNTNUMBER.ForeColor = System.Drawing.Color.White
        Me.lblACCOUNTNUMBER.Location = New System.Drawing.Point(664, 86)
        Me.lblACCOUNTNUMBER.Name = "lblACCOUNTNUMBER"
        Me.lblACCOUNTNUMBER.Size = New System.Drawing.Size(96, 26)
        Me.lblACCOUNTNUMBER.TabIndex = 3
        Me.lblACCOUNTNUMBER.Text = "رقم المستند"
        '
        'lblBANKNAME
        '
        Me.lblBANKNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblBANKNAME.ForeColor = System.Drawing.Color.White
        Me.lblBANKNAME.Location = New System.Drawing.Point(280, 60)
        Me.lblBANKNAME.Name = "lblBANKNAME"
        Me.lblBANKNAME.Size = New System.Drawing.Size(96, 26)
        Me.lblBANKNAME.TabIndex = 4
        Me.lblBANKNAME.Text = "البنك"
        '
        'lblCODE
        '
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.ForeColor = System.Drawing.Color.White
        Me.lblCODE.Location = New System.Drawing.Point(664, 8)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.Size = New System.Drawing.Size(96, 26)
        Me.lblCODE.TabIndex = 5
        Me.lblCODE.Text = "مسلسل"
        '
        'lblCOLLECTDATE
        '
        Me.lblCOLLECTDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblCOLLECTDATE.ForeColor = System.Drawing.Color.White
        Me.lblCOLLECTDATE.Location = New System.Drawing.Point(280, 34)
        Me.lblCOLLECTDATE.Name = "lblCOLLECTDATE"
        Me.lblCOLLECTDATE.Size = New System.Drawing.Size(96, 26)
        Me.lblCOLLECTDATE.TabIndex = 6
        Me.lblCOLLECTDATE.Text = "تاريخ التحصيل"
        '
        'lblCREDIT
        '
        Me.lblCREDIT.BackColor = System.Drawing.Color.Transparent
        Me.lblCREDIT.ForeColor = System.Drawing.Color.White
        Me.lblCREDIT.Location = New System.Drawing.Point(664, 190)
        Me.lblCREDIT.Name = "lblCREDIT"
        Me.lblCREDIT.Size = New System.Drawing.Size(96, 26)
        Me.lblCREDIT.TabIndex = 7
        Me.lblCREDIT.Text = "دائن"
        '
        'lblDEBIT
        '
        Me.lblDEBIT.BackColor = System.Drawing.Color.Transparent
        Me.lblDEBIT.ForeColor = System.Drawing.Color.White
        Me.lblDEBIT.Location = New System.Drawing.Point(664, 164)
        Me.lblDEBIT.Name = "lblDEBIT"
        Me.lblDEBIT.Size = New System.Drawing.Size(96, 26)
        Me.lblDEBIT.TabIndex = 8
        Me.lblDEBIT.Text = "مدين"
        '
        'editACCOUNTNUMBER
        '
        Me.editACCOUNTNUMBER.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.ACCOUNTNUMBER", True))
        Me.editACCOUNTNUMBER.Location = New System.Drawing.Point(392, 87)
        Me.editACCOUNTNUMBER.Name = "editACCOUNTNUMBER"
        Me.editACCOUNTNUMBER.Size = New System.Drawing.Size(272, 26)
        Me.editACCOUNTNUMBER.TabIndex = 3
        Me.editACCOUNTNUMBER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EgyDataset1
        '
        Me.EgyDataset1.DataSetName = "EgyDataset1"
        Me.EgyDataset1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.EgyDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'editCODE
        '
        Me.editCODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.CODE", True))
        Me.editCODE.Location = New System.Drawing.Point(392, 8)
        Me.editCODE.Name = "editCODE"
        Me.editCODE.Size = New System.Drawing.Size(272, 26)
        Me.editCODE.TabIndex = 0
        Me.editCODE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editCREDIT
        '
        Me.editCREDIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.CREDIT", True))
        Me.editCREDIT.Location = New System.Drawing.Point(392, 192)
        Me.editCREDIT.Name = "editCREDIT"
        Me.editCREDIT.Size = New System.Drawing.Size(272, 26)
        Me.editCREDIT.TabIndex = 7
        Me.editCREDIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editDEBIT
        '
        Me.editDEBIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.DEBIT", True))
        Me.editDEBIT.Location = New System.Drawing.Point(392, 166)
        Me.editDEBIT.Name = "editDEBIT"
        Me.editDEBIT.Size = New System.Drawing.Size(272, 26)
        Me.editDEBIT.TabIndex = 6
        Me.editDEBIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNOTES
        '
        Me.lblNOTES.BackColor = System.Drawing.Color.Transparent
        Me.lblNOTES.ForeColor = System.Drawing.Color.White
        Me.lblNOTES.Location = New System.Drawing.Point(280, 86)
        Me.lblNOTES.Name = "lblNOTES"
        Me.lblNOTES.Size = New System.Drawing.Size(96, 26)
        Me.lblNOTES.TabIndex = 15
        Me.lblNOTES.Text = "ملاحظات"
        '
        'lblNOWBALANCE
        '
        Me.lblNOWBALANCE.BackColor = System.Drawing.Color.Transparent
        Me.lblNOWBALANCE.ForeColor = System.Drawing.Color.White
        Me.lblNOWBALANCE.Location = New System.Drawing.Point(280, 8)
        Me.lblNOWBALANCE.Name = "lblNOWBALANCE"
        Me.lblNOWBALANCE.Size = New System.Drawing.Size(96, 26)
        Me.lblNOWBALANCE.TabIndex = 16
        Me.lblNOWBALANCE.Text = "الرصيد الحالى"
        '
        'lblOPERATIONDATE
        '
        Me.lblOPERATIONDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblOPERATIONDATE.ForeColor = System.Drawing.Color.White
        Me.lblOPERATIONDATE.Location = New System.Drawing.Point(664, 34)
        Me.lblOPERATIONDATE.Name = "lblOPERATIONDATE"
        Me.lblOPERATIONDATE.Size = New System.Drawing.Size(96, 26)
        Me.lblOPERATIONDATE.TabIndex = 17
        Me.lblOPERATIONDATE.Text = "تاريخ الحركة"
        '
        'lblOPERATIONTYPE
        '
        Me.lblOPERATIONTYPE.BackColor = System.Drawing.Color.Transparent
        Me.lblOPERATIONTYPE.ForeColor = System.Drawing.Color.White
        Me.lblOPERATIONTYPE.Location = New System.Drawing.Point(664, 60)
        Me.lblOPERATIONTYPE.Name = "lblOPERATIONTYPE"
        Me.lblOPERATIONTYPE.Size = New System.Drawing.Size(96, 26)
        Me.lblOPERATIONTYPE.TabIndex = 18
        Me.lblOPERATIONTYPE.Text = "نوع االحركة"
        '
        'lblPAYMENT
        '
        Me.lblPAYMENT.BackColor = System.Drawing.Color.Transparent
        Me.lblPAYMENT.ForeColor = System.Drawing.Color.White
        Me.lblPAYMENT.Location = New System.Drawing.Point(664, 112)
        Me.lblPAYMENT.Name = "lblPAYMENT"
        Me.lblPAYMENT.Size = New System.Drawing.Size(96, 26)
        Me.lblPAYMENT.TabIndex = 19
        Me.lblPAYMENT.Text = "طريقة الدفع"
        '
        'lblPREVIOUSBALANCE
        '
        Me.lblPREVIOUSBALANCE.BackColor = System.Drawing.Color.Transparent
        Me.lblPREVIOUSBALANCE.ForeColor = System.Drawing.Color.White
        Me.lblPREVIOUSBALANCE.Location = New System.Drawing.Point(664, 138)
        Me.lblPREVIOUSBALANCE.Name = "lblPREVIOUSBALANCE"
        Me.lblPREVIOUSBALANCE.Size = New System.Drawing.Size(96, 26)
        Me.lblPREVIOUSBALANCE.TabIndex = 20
        Me.lblPREVIOUSBALANCE.Text = "الرصيد السابق"
        '
        'editNOTES
        '
        Me.editNOTES.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.NOTES", True))
        Me.editNOTES.Location = New System.Drawing.Point(8, 87)
        Me.editNOTES.Name = "editNOTES"
        Me.editNOTES.Size = New System.Drawing.Size(272, 26)
        Me.editNOTES.TabIndex = 11
        Me.editNOTES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editNOWBALANCE
        '
        Me.editNOWBALANCE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.NOWBALANCE", True))
        Me.editNOWBALANCE.Enabled = False
        Me.editNOWBALANCE.Location = New System.Drawing.Point(8, 8)
        Me.editNOWBALANCE.Name = "editNOWBALANCE"
        Me.editNOWBALANCE.Size = New System.Drawing.Size(272, 26)
        Me.editNOWBALANCE.TabIndex = 8
        Me.editNOWBALANCE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editPREVIOUSBALANCE
        '
        Me.editPREVIOUSBALANCE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.PREVIOUSBALANCE", True))
        Me.editPREVIOUSBALANCE.Enabled = False
        Me.editPREVIOUSBALANCE.Location = New System.Drawing.Point(392, 140)
        Me.editPREVIOUSBALANCE.Name = "editPREVIOUSBALANCE"
        Me.editPREVIOUSBALANCE.Size = New System.Drawing.Size(272, 26)
        Me.editPREVIOUSBALANCE.TabIndex = 5
        Me.editPREVIOUSBALANCE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editOPERATIONDATE
        '
        Me.editOPERATIONDATE.Checked = False
        Me.editOPERATIONDATE.CustomFormat = "yyyy/MM/dd"
        Me.editOPERATIONDATE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.OPERATIONDATE", True))
        Me.editOPERATIONDATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.editOPERATIONDATE.Location = New System.Drawing.Point(392, 34)
        Me.editOPERATIONDATE.Name = "editOPERATIONDATE"
        Me.editOPERATIONDATE.Size = New System.Drawing.Size(272, 26)
        Me.editOPERATIONDATE.TabIndex = 1
        Me.editOPERATIONDATE.Value = New Date(2005, 4, 8, 0, 0, 0, 0)
        '
        'editCOLLECTDATE
        '
        Me.editCOLLECTDATE.Checked = False
        Me.editCOLLECTDATE.CustomFormat = "yyyy/MM/dd"
        Me.editCOLLECTDATE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.COLLECTDATE", True))
        Me.editCOLLECTDATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.editCOLLECTDATE.Location = New System.Drawing.Point(8, 34)
        Me.editCOLLECTDATE.Name = "editCOLLECTDATE"
        Me.editCOLLECTDATE.Size = New System.Drawing.Size(272, 26)
        Me.editCOLLECTDATE.TabIndex = 9
        Me.editCOLLECTDATE.Value = New Date(2005, 4, 8, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(344, 232)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 26)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "الى"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(344, 200)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 26)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "من"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Checked = False
        Me.DateTimePicker2.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(8, 232)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowCheckBox = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(328, 26)
        Me.DateTimePicker2.TabIndex = 46
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Checked = False
        Me.DateTimePicker1.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(8, 200)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowCheckBox = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(328, 26)
        Me.DateTimePicker1.TabIndex = 45
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.PAYMENT", True))
        Me.ComboBox1.Items.AddRange(New Object() {"شيك", "نقداً", "شيك ونقدية", "كمبيالة", "اخرى"})
        Me.ComboBox1.Location = New System.Drawing.Point(392, 113)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(272, 27)
        Me.ComboBox1.TabIndex = 4
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.BANKNAME", True))
        Me.ComboBox2.Location = New System.Drawing.Point(8, 60)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(272, 27)
        Me.ComboBox2.TabIndex = 10
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.OPERATIONTYPE", True))
        Me.ComboBox3.Items.AddRange(New Object() {"ايداع", "صرف"})
        Me.ComboBox3.Location = New System.Drawing.Point(392, 60)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(272, 27)
        Me.ComboBox3.TabIndex = 2
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PRINTBUTTON.DefaultScheme = True
        Me.PRINTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PRINTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PRINTBUTTON.Hint = "الخروج من البرنامج "
        Me.PRINTBUTTON.Location = New System.Drawing.Point(168, 304)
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
        Me.btnNavNext.Location = New System.Drawing.Point(48, 264)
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
        Me.btnNavPrev.Location = New System.Drawing.Point(304, 264)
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
        Me.btnLast.Location = New System.Drawing.Point(8, 264)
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
        Me.btnNavFirst.Location = New System.Drawing.Point(344, 264)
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
        Me.btnUpdate.Location = New System.Drawing.Point(424, 304)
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
        Me.btnCancel.Location = New System.Drawing.Point(360, 304)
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
        Me.btnCancelAll.Location = New System.Drawing.Point(296, 304)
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
        Me.btnDelete.Location = New System.Drawing.Point(232, 304)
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
        Me.btnAdd.Location = New System.Drawing.Point(488, 304)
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
        Me.lblNavLocation.Location = New System.Drawing.Point(88, 264)
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNavLocation.Size = New System.Drawing.Size(216, 32)
        Me.lblNavLocation.TabIndex = 129
        Me.lblNavLocation.Text = "عدد السجلات"
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'REVIEWERBUTTON
        '
        Me.REVIEWERBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.REVIEWERBUTTON.DefaultScheme = True
        Me.REVIEWERBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.REVIEWERBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.REVIEWERBUTTON.Hint = ""
        Me.REVIEWERBUTTON.Location = New System.Drawing.Point(104, 304)
        Me.REVIEWERBUTTON.Name = "REVIEWERBUTTON"
        Me.REVIEWERBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.REVIEWERBUTTON.Size = New System.Drawing.Size(64, 40)
        Me.REVIEWERBUTTON.TabIndex = 140
        Me.REVIEWERBUTTON.Text = "المراجع"
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.REVIEWDATE", True))
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(8, 165)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(272, 26)
        Me.TextBox9.TabIndex = 14
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.REVIEWERNAME", True))
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(8, 139)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(272, 26)
        Me.TextBox8.TabIndex = 13
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "CASHIER.USERNAME", True))
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(8, 113)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(272, 26)
        Me.TextBox6.TabIndex = 12
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'REVIEWBUTTON
        '
        Me.REVIEWBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.REVIEWBUTTON.DefaultScheme = True
        Me.REVIEWBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.REVIEWBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.REVIEWBUTTON.Hint = ""
        Me.REVIEWBUTTON.Location = New System.Drawing.Point(8, 304)
        Me.REVIEWBUTTON.Name = "REVIEWBUTTON"
        Me.REVIEWBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.REVIEWBUTTON.Size = New System.Drawing.Size(96, 40)
        Me.REVIEWBUTTON.TabIndex = 223
        Me.REVIEWBUTTON.Text = "مراجعة الحركات"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(280, 138)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 26)
        Me.Label8.TabIndex = 230
        Me.Label8.Text = "اسم المراجع"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(280, 164)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 26)
        Me.Label7.TabIndex = 229
        Me.Label7.Text = "تاريخ المراجعة"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(280, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 26)
        Me.Label6.TabIndex = 228
        Me.Label6.Text = "اسم المستخدم"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(392, 224)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(272, 32)
        Me.ProgressBar1.TabIndex = 224
        Me.ProgressBar1.Visible = False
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
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "CASHIER", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ACCOUNTNUMBER", "ACCOUNTNUMBER"), New System.Data.Common.DataColumnMapping("BANKNAME", "BANKNAME"), New System.Data.Common.DataColumnMapping("CODE", "CODE"), New System.Data.Common.DataColumnMapping("COLLECTDATE", "COLLECTDATE"), New System.Data.Common.DataColumnMapping("CREDIT", "CREDIT"), New System.Data.Common.DataColumnMapping("DEBIT", "DEBIT"), New System.Data.Common.DataColumnMapping("NOTES", "NOTES"), New System.Data.Common.DataColumnMapping("NOWBALANCE", "NOWBALANCE"), New System.Data.Common.DataColumnMapping("OPERATIONDATE", "OPERATIONDATE"), New System.Data.Common.DataColumnMapping("OPERATIONTYPE", "OPERATIONTYPE"), New System.Data.Common.DataColumnMapping("PAYMENT", "PAYMENT"), New System.Data.Common.DataColumnMapping("PREVIOUSBALANCE", "PREVIOUSBALANCE"), New System.Data.Common.DataColumnMapping("REVIEWDATE", "REVIEWDATE"), New System.Data.Common.DataColumnMapping("REVIEWERNAME", "REVIEWERNAME"), New System.Data.Common.DataColumnMapping("USERNAME", "USERNAME")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTNUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTNUMBER", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTNUMBER1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTNUMBER", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BANKNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BANKNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_COLLECTDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COLLECTDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_COLLECTDATE1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COLLECTDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CREDIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CREDIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_DEBIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_DEBIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOTES", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOTES", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOTES1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOTES", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOWBALANCE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOWBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOWBALANCE1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOWBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONDATE1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONTYPE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PAYMENT", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PAYMENT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PAYMENT1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PAYMENT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PREVIOUSBALANCE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PREVIOUSBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PREVIOUSBALANCE1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PREVIOUSBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = resources.GetString("OleDbInsertCommand1.CommandText")
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ACCOUNTNUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, "ACCOUNTNUMBER"), New System.Data.OleDb.OleDbParameter("BANKNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "BANKNAME"), New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.VarWChar, 255, "CODE"), New System.Data.OleDb.OleDbParameter("COLLECTDATE", System.Data.OleDb.OleDbType.DBDate, 0, "COLLECTDATE"), New System.Data.OleDb.OleDbParameter("CREDIT", System.Data.OleDb.OleDbType.[Double], 0, "CREDIT"), New System.Data.OleDb.OleDbParameter("DEBIT", System.Data.OleDb.OleDbType.[Double], 0, "DEBIT"), New System.Data.OleDb.OleDbParameter("NOTES", System.Data.OleDb.OleDbType.VarWChar, 50, "NOTES"), New System.Data.OleDb.OleDbParameter("NOWBALANCE", System.Data.OleDb.OleDbType.[Double], 0, "NOWBALANCE"), New System.Data.OleDb.OleDbParameter("OPERATIONDATE", System.Data.OleDb.OleDbType.DBDate, 0, "OPERATIONDATE"), New System.Data.OleDb.OleDbParameter("OPERATIONTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, "OPERATIONTYPE"), New System.Data.OleDb.OleDbParameter("PAYMENT", System.Data.OleDb.OleDbType.VarWChar, 255, "PAYMENT"), New System.Data.OleDb.OleDbParameter("PREVIOUSBALANCE", System.Data.OleDb.OleDbType.[Double], 0, "PREVIOUSBALANCE"), New System.Data.OleDb.OleDbParameter("REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWDATE"), New System.Data.OleDb.OleDbParameter("REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWERNAME"), New System.Data.OleDb.OleDbParameter("USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "USERNAME")})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ACCOUNTNUMBER, BANKNAME, CODE, COLLECTDATE, CREDIT, DEBIT, NOTES, NOWBALAN" & _
            "CE, OPERATIONDATE, OPERATIONTYPE, PAYMENT, PREVIOUSBALANCE, REVIEWDATE, REVIEWERN" & _
            "AME, USERNAME FROM CASHIER"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ACCOUNTNUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, "ACCOUNTNUMBER"), New System.Data.OleDb.OleDbParameter("BANKNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "BANKNAME"), New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.VarWChar, 255, "CODE"), New System.Data.OleDb.OleDbParameter("COLLECTDATE", System.Data.OleDb.OleDbType.DBDate, 0, "COLLECTDATE"), New System.Data.OleDb.OleDbParameter("CREDIT", System.Data.OleDb.OleDbType.[Double], 0, "CREDIT"), New System.Data.OleDb.OleDbParameter("DEBIT", System.Data.OleDb.OleDbType.[Double], 0, "DEBIT"), New System.Data.OleDb.OleDbParameter("NOTES", System.Data.OleDb.OleDbType.VarWChar, 50, "NOTES"), New System.Data.OleDb.OleDbParameter("NOWBALANCE", System.Data.OleDb.OleDbType.[Double], 0, "NOWBALANCE"), New System.Data.OleDb.OleDbParameter("OPERATIONDATE", System.Data.OleDb.OleDbType.DBDate, 0, "OPERATIONDATE"), New System.Data.OleDb.OleDbParameter("OPERATIONTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, "OPERATIONTYPE"), New System.Data.OleDb.OleDbParameter("PAYMENT", System.Data.OleDb.OleDbType.VarWChar, 255, "PAYMENT"), New System.Data.OleDb.OleDbParameter("PREVIOUSBALANCE", System.Data.OleDb.OleDbType.[Double], 0, "PREVIOUSBALANCE"), New System.Data.OleDb.OleDbParameter("REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWDATE"), New System.Data.OleDb.OleDbParameter("REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWERNAME"), New System.Data.OleDb.OleDbParameter("USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "USERNAME"), New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTNUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTNUMBER", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTNUMBER1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTNUMBER", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BANKNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BANKNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_COLLECTDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COLLECTDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_COLLECTDATE1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COLLECTDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CREDIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CREDIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_DEBIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_DEBIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOTES", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOTES", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOTES1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOTES", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOWBALANCE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOWBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_NOWBALANCE1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOWBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONDATE1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_OPERATIONTYPE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OPERATIONTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PAYMENT", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PAYMENT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PAYMENT1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PAYMENT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PREVIOUSBALANCE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PREVIOUSBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PREVIOUSBALANCE1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PREVIOUSBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing)})
        '
        'frmBanks3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(770, 356)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.REVIEWBUTTON)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.REVIEWERBUTTON)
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
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.editCOLLECTDATE)
        Me.Controls.Add(Me.editOPERATIONDATE)
        Me.Controls.Add(Me.lblACCOUNTNUMBER)
        Me.Controls.Add(Me.lblBANKNAME)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblCOLLECTDATE)
        Me.Controls.Add(Me.lblCREDIT)
        Me.Controls.Add(Me.lblDEBIT)
        Me.Controls.Add(Me.editACCOUNTNUMBER)
        Me.Controls.Add(Me.editCODE)
        Me.Controls.Add(Me.editCREDIT)
        Me.Controls.Add(Me.editDEBIT)
        Me.Controls.Add(Me.lblNOTES)
        Me.Controls.Add(Me.lblNOWBALANCE)
        Me.Controls.Add(Me.lblOPERATIONDATE)
        Me.Controls.Add(Me.lblOPERATIONTYPE)
        Me.Controls.Add(Me.lblPAYMENT)
        Me.Controls.Add(Me.lblPREVIOUSBALANCE)
        Me.Controls.Add(Me.editNOTES)
        Me.Controls.Add(Me.editNOWBALANCE)
        Me.Controls.Add(Me.editPREVIOUSBALANCE)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmBanks3"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "حركة الخزينة"
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
