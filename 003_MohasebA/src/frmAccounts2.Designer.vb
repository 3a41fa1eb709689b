Option Strict Off
Option Explicit On
Partial Class frmAccounts2
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccounts2))
        Me.lblOTHERCREDITBALANCE = New System.Windows.Forms.Label
        Me.lblOTHERDEBITBALANCE = New System.Windows.Forms.Label
        Me.lblTOTALASSESTS = New System.Windows.Forms.Label
        Me.lblTOTALBANKS = New System.Windows.Forms.Label
        Me.lblTOTALLOSSES = New System.Windows.Forms.Label
        Me.editOTHERCREDITBALANCE = New System.Windows.Forms.TextBox
        Me.EgyDataset1 = New EgyDataset1
        Me.editOTHERDEBITBALANCE = New System.Windows.Forms.TextBox
        Me.editTOTALASSESTS = New System.Windows.Forms.TextBox
        Me.editTOTALBANKS = New System.Windows.Forms.TextBox
        Me.editTOTALLOSSES = New System.Windows.Forms.TextBox
        Me.lblTOTALMONEY = New System.Windows.Forms.Label
        Me.lblTOTALPURCHASES = New System.Windows.Forms.Label
        Me.lblTOTALSALES = New System.Windows.Forms.Label
        Me.lblTOTALSTOCKS = New System.Windows.Forms.Label
        Me.editTOTALMONEY = New System.Windows.Forms.TextBox
        Me.editTOTALPURCHASES = New System.Windows.Forms.TextBox
        Me.editTOTALSALES = New System.Windows.Forms.TextBox
        Me.editTOTALSTOCKS = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.PRINTBUTTON = New PinkieControls.ButtonXP
        Me.btnUpdate = New PinkieControls.ButtonXP
        Me.btnCancel = New PinkieControls.ButtonXP
        Me.btnCancelAll = New PinkieControls.ButtonXP
        Me.btnDelete = New PinkieControls.ButtonXP
        Me.btnAdd = New PinkieControls.ButtonXP
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOTHERCREDITBALANCE
        '
        Me.lblOTHERCREDITBALANCE.BackColor = System.Drawing.Color.Transparent
        Me.lblOTHERCREDITBALANCE.ForeColor = System.Drawing.Color.White
        Me.lblOTHERCREDITBALANCE.Location = New System.Drawing.Point(192, 244)
        Me.lblOTHERCREDITBALANCE.Name = "lblOTHERCREDITBALANCE"
        Me.lblOTHERCREDITBALANCE.Size = New System.Drawing.Size(120, 26)
        Me.lblOTHERCREDITBALANCE.TabIndex = 3
        Me.lblOTHERCREDITBALANCE.Text = "ارصدة دائنة آخرى"
        '
        'lblOTHERDEBITBALANCE
        '
        Me.lblOTHERDEBITBALANCE.BackColor = System.Drawing.Color.Transparent
        Me.lblOTHERDEBITBALANCE.ForeColor = System.Drawing.Color.White
        Me.lblOTHERDEBITBALANCE.Location = New System.Drawing.Point(192, 138)
        Me.lblOTHERDEBITBALANCE.Name = "lblOTHERDEBITBALANCE"
        Me.lblOTHERDEBITBALANCE.Size = New System.Drawing.Size(120, 26)
        Me.lblOTHERDEBITBALANCE.TabIndex = 4
        Me.lblOTHERDEBITBALANCE.Text = "ارصدة مدينة آخرى"
        '
        'lblTOTALASSESTS
        '
        Me.lblTOTALASSESTS.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALASSESTS.ForeColor = System.Drawing.Color.White
        Me.lblTOTALASSESTS.Location = New System.Drawing.Point(192, 8)
        Me.lblTOTALASSESTS.Name = "lblTOTALASSESTS"
        Me.lblTOTALASSESTS.Size = New System.Drawing.Size(120, 26)
        Me.lblTOTALASSESTS.TabIndex = 5
        Me.lblTOTALASSESTS.Text = "قيمة الاصول الثابتة"
        '
        'lblTOTALBANKS
        '
        Me.lblTOTALBANKS.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALBANKS.ForeColor = System.Drawing.Color.White
        Me.lblTOTALBANKS.Location = New System.Drawing.Point(192, 86)
        Me.lblTOTALBANKS.Name = "lblTOTALBANKS"
        Me.lblTOTALBANKS.Size = New System.Drawing.Size(120, 26)
        Me.lblTOTALBANKS.TabIndex = 6
        Me.lblTOTALBANKS.Text = "ارصدة البنوك"
        '
        'lblTOTALLOSSES
        '
        Me.lblTOTALLOSSES.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALLOSSES.ForeColor = System.Drawing.Color.White
        Me.lblTOTALLOSSES.Location = New System.Drawing.Point(192, 34)
        Me.lblTOTALLOSSES.Name = "lblTOTALLOSSES"
        Me.lblTOTALLOSSES.Size = New System.Drawing.Size(120, 26)
        Me.lblTOTALLOSSES.TabIndex = 7
        Me.lblTOTALLOSSES.Text = "قيمة الاهلاك"
        '
        'editOTHERCREDITBALANCE
        '
        Me.editOTHERCREDITBALANCE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "GENERALBALANCE.MOHASEB10", True))
        Me.editOTHERCREDITBALANCE.Location = New System.Drawing.Point(8, 244)
        Me.editOTHERCREDITBALANCE.Name = "editOTHERCREDITBALANCE"
        Me.editOTHERCREDITBALANCE.Size = New System.Drawing.Size(184, 26)
        Me.editOTHERCREDITBALANCE.TabIndex = 8
        Me.editOTHERCREDITBALANCE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EgyDataset1
        '
        Me.EgyDataset1.DataSetName = "EgyDataset1"
        Me.EgyDataset1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.EgyDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'editOTHERDEBITBALANCE
        '
        Me.editOTHERDEBITBALANCE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "GENERALBALANCE.MOHASEB7", True))
        Me.editOTHERDEBITBALANCE.Location = New System.Drawing.Point(8, 138)
        Me.editOTHERDEBITBALANCE.Name = "editOTHERDEBITBALANCE"
        Me.editOTHERDEBITBALANCE.Size = New System.Drawing.Size(184, 26)
        Me.editOTHERDEBITBALANCE.TabIndex = 5
        Me.editOTHERDEBITBALANCE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editTOTALASSESTS
        '
        Me.editTOTALASSESTS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "GENERALBALANCE.MOHASEB2", True))
        Me.editTOTALASSESTS.Location = New System.Drawing.Point(8, 8)
        Me.editTOTALASSESTS.Name = "editTOTALASSESTS"
        Me.editTOTALASSESTS.Size = New System.Drawing.Size(184, 26)
        Me.editTOTALASSESTS.TabIndex = 0
        Me.editTOTALASSESTS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editTOTALBANKS
        '
        Me.editTOTALBANKS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "GENERALBALANCE.MOHASEB5", True))
        Me.editTOTALBANKS.Location = New System.Drawing.Point(8, 86)
        Me.editTOTALBANKS.Name = "editTOTALBANKS"
        Me.editTOTALBANKS.Size = New System.Drawing.Size(184, 26)
        Me.editTOTALBANKS.TabIndex = 3
        Me.editTOTALBANKS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editTOTALLOSSES
        '
        Me.editTOTALLOSSES.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "GENERALBALANCE.MOHASEB3", True))
        Me.editTOTALLOSSES.Location = New System.Drawing.Point(8, 34)
        Me.editTOTALLOSSES.Name = "editTOTALLOSSES"
        Me.editTOTALLOSSES.Size = New System.Drawing.Size(184, 26)
        Me.editTOTALLOSSES.TabIndex = 1
        Me.editTOTALLOSSES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTOTALMONEY
        '
        Me.lblTOTALMONEY.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALMONEY.ForeColor = System.Drawing.Color.White
        Me.lblTOTALMONEY.Location = New System.Drawing.Point(192, 192)
        Me.lblTOTALMONEY.Name = "lblTOTALMONEY"
        Me.lblTOTALMONEY.Size = New System.Drawing.Size(120, 26)
        Me.lblTOTALMONEY.TabIndex = 13
        Me.lblTOTALMONEY.Text = "رأس المال"
        '
        'lblTOTALPURCHASES
        '
        Me.lblTOTALPURCHASES.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALPURCHASES.ForeColor = System.Drawing.Color.White
        Me.lblTOTALPURCHASES.Location = New System.Drawing.Point(192, 218)
        Me.lblTOTALPURCHASES.Name = "lblTOTALPURCHASES"
        Me.lblTOTALPURCHASES.Size = New System.Drawing.Size(120, 26)
        Me.lblTOTALPURCHASES.TabIndex = 14
        Me.lblTOTALPURCHASES.Text = "ارصدة الموردين"
        '
        'lblTOTALSALES
        '
        Me.lblTOTALSALES.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALSALES.ForeColor = System.Drawing.Color.White
        Me.lblTOTALSALES.Location = New System.Drawing.Point(192, 60)
        Me.lblTOTALSALES.Name = "lblTOTALSALES"
        Me.lblTOTALSALES.Size = New System.Drawing.Size(120, 26)
        Me.lblTOTALSALES.TabIndex = 15
        Me.lblTOTALSALES.Text = "ارصدة العملاء"
        '
        'lblTOTALSTOCKS
        '
        Me.lblTOTALSTOCKS.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALSTOCKS.ForeColor = System.Drawing.Color.White
        Me.lblTOTALSTOCKS.Location = New System.Drawing.Point(192, 112)
        Me.lblTOTALSTOCKS.Name = "lblTOTALSTOCKS"
        Me.lblTOTALSTOCKS.Size = New System.Drawing.Size(120, 26)
        Me.lblTOTALSTOCKS.TabIndex = 16
        Me.lblTOTALSTOCKS.Text = "ارصدة المخازن"
        '
        'editTOTALMONEY
        '
        Me.editTOTALMONEY.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "GENERALBALANCE.MOHASEB8", True))
        Me.editTOTALMONEY.Location = New System.Drawing.Point(8, 192)
        Me.editTOTALMONEY.Name = "editTOTALMONEY"
        Me.editTOTALMONEY.Size = New System.Drawing.Size(184, 26)
        Me.editTOTALMONEY.TabIndex = 6
        Me.editTOTALMONEY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editTOTALPURCHASES
        '
        Me.editTOTALPURCHASES.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "GENERALBALANCE.MOHASEB9", True))
        Me.editTOTALPURCHASES.Location = New System.Drawing.Point(8, 218)
        Me.editTOTALPURCHASES.Name = "editTOTALPURCHASES"
        Me.editTOTALPURCHASES.Size = New System.Drawing.Size(184, 26)
        Me.editTOTALPURCHASES.TabIndex = 7
        Me.editTOTALPURCHASES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editTOTALSALES
        '
        Me.editTOTALSALES.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "GENERALBALANCE.MOHASEB4", True))
        Me.editTOTALSALES.Location = New System.Drawing.Point(8, 60)
        Me.editTOTALSALES.Name = "editTOTALSALES"
        Me.editTOTALSALES.Size = New System.Drawing.Size(184, 26)
        Me.editTOTALSALES.TabIndex = 2
        Me.editTOTALSALES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editTOTALSTOCKS
        '
        Me.editTOTALSTOCKS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "GENERALBALANCE.MOHASEB6", True))
        Me.editTOTALSTOCKS.Location = New System.Drawing.Point(8, 112)
        Me.editTOTALSTOCKS.Name = "editTOTALSTOCKS"
        Me.editTOTALSTOCKS.Size = New System.Drawing.Size(184, 26)
        Me.editTOTALSTOCKS.TabIndex = 4
        Me.editTOTALSTOCKS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(320, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 26)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "اجمالى الاصول"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "GENERALBALANCE.MOHASEB11", True))
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(320, 34)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(144, 26)
        Me.TextBox1.TabIndex = 33
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(320, 192)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 26)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "اجمالى الخصوم"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "GENERALBALANCE.MOHASEB12", True))
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(320, 218)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(144, 26)
        Me.TextBox2.TabIndex = 35
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PRINTBUTTON.DefaultScheme = True
        Me.PRINTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PRINTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PRINTBUTTON.Hint = "الخروج من البرنامج "
        Me.PRINTBUTTON.Location = New System.Drawing.Point(8, 280)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Lavender
        Me.PRINTBUTTON.Size = New System.Drawing.Size(64, 40)
        Me.PRINTBUTTON.TabIndex = 161
        Me.PRINTBUTTON.Text = "طباعة"
        Me.PRINTBUTTON.TextColor = System.Drawing.SystemColors.WindowFrame
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUpdate.DefaultScheme = True
        Me.btnUpdate.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnUpdate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnUpdate.Hint = ""
        Me.btnUpdate.Location = New System.Drawing.Point(264, 280)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Scheme = PinkieControls.ButtonXP.Schemes.Lavender
        Me.btnUpdate.Size = New System.Drawing.Size(64, 40)
        Me.btnUpdate.TabIndex = 156
        Me.btnUpdate.Text = "حفظ تعديل"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.DefaultScheme = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.Hint = ""
        Me.btnCancel.Location = New System.Drawing.Point(200, 280)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Scheme = PinkieControls.ButtonXP.Schemes.Lavender
        Me.btnCancel.Size = New System.Drawing.Size(64, 40)
        Me.btnCancel.TabIndex = 155
        Me.btnCancel.Text = "الغاء"
        '
        'btnCancelAll
        '
        Me.btnCancelAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancelAll.DefaultScheme = True
        Me.btnCancelAll.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelAll.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancelAll.Hint = ""
        Me.btnCancelAll.Location = New System.Drawing.Point(136, 280)
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Scheme = PinkieControls.ButtonXP.Schemes.Lavender
        Me.btnCancelAll.Size = New System.Drawing.Size(64, 40)
        Me.btnCancelAll.TabIndex = 154
        Me.btnCancelAll.Text = "الغاء الكل"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDelete.DefaultScheme = True
        Me.btnDelete.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelete.Hint = ""
        Me.btnDelete.Location = New System.Drawing.Point(72, 280)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Scheme = PinkieControls.ButtonXP.Schemes.Lavender
        Me.btnDelete.Size = New System.Drawing.Size(64, 40)
        Me.btnDelete.TabIndex = 153
        Me.btnDelete.Text = "حذف"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdd.DefaultScheme = True
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnAdd.Hint = ""
        Me.btnAdd.Location = New System.Drawing.Point(328, 280)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Scheme = PinkieControls.ButtonXP.Schemes.Lavender
        Me.btnAdd.Size = New System.Drawing.Size(64, 40)
        Me.btnAdd.TabIndex = 152
        Me.btnAdd.Text = "اضافة"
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
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GENERALBALANCE", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("MOHASEB1", "MOHASEB1"), New System.Data.Common.DataColumnMapping("MOHASEB10", "MOHASEB10"), New System.Data.Common.DataColumnMapping("MOHASEB2", "MOHASEB2"), New System.Data.Common.DataColumnMapping("MOHASEB3", "MOHASEB3"), New System.Data.Common.DataColumnMapping("MOHASEB4", "MOHASEB4"), New System.Data.Common.DataColumnMapping("MOHASEB5", "MOHASEB5"), New System.Data.Common.DataColumnMapping("MOHASEB6", "MOHASEB6"), New System.Data.Common.DataColumnMapping("MOHASEB7", "MOHASEB7"), New System.Data.Common.DataColumnMapping("MOHASEB8", "MOHASEB8"), New System.Data.Common.DataColumnMapping("MOHASEB9", "MOHASEB9"), New System.Data.Common.DataColumnMapping("MOHASEB11", "MOHASEB11"), New System.Data.Common.DataColumnMapping("MOHASEB12", "MOHASEB12")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_MOHASEB1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB1", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB10", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB10", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB101", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB10", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB11", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB111", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB11", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB12", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB12", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB121", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB12", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB2", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB2", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB3", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB3", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB4", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB4", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB5", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB5", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB6", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB6", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB7", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB7", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB8", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB8", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB81", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB8", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB9", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB9", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB91", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB9", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO GENERALBALANCE(MOHASEB10, MOHASEB2, MOHASEB3, MOHASEB4, MOHASEB5, MOH" & _
            "ASEB6, MOHASEB7, MOHASEB8, MOHASEB9, MOHASEB11, MOHASEB12) VALUES (?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("MOHASEB10", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB10"), New System.Data.OleDb.OleDbParameter("MOHASEB2", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB2"), New System.Data.OleDb.OleDbParameter("MOHASEB3", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB3"), New System.Data.OleDb.OleDbParameter("MOHASEB4", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB4"), New System.Data.OleDb.OleDbParameter("MOHASEB5", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB5"), New System.Data.OleDb.OleDbParameter("MOHASEB6", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB6"), New System.Data.OleDb.OleDbParameter("MOHASEB7", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB7"), New System.Data.OleDb.OleDbParameter("MOHASEB8", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB8"), New System.Data.OleDb.OleDbParameter("MOHASEB9", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB9"), New System.Data.OleDb.OleDbParameter("MOHASEB11", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB11"), New System.Data.OleDb.OleDbParameter("MOHASEB12", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB12")})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT MOHASEB1, MOHASEB10, MOHASEB2, MOHASEB3, MOHASEB4, MOHASEB5, MOHASEB6, MO" & _
            "HASEB7, MOHASEB8, MOHASEB9, MOHASEB11, MOHASEB12 FROM GENERALBALANCE"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("MOHASEB10", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB10"), New System.Data.OleDb.OleDbParameter("MOHASEB2", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB2"), New System.Data.OleDb.OleDbParameter("MOHASEB3", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB3"), New System.Data.OleDb.OleDbParameter("MOHASEB4", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB4"), New System.Data.OleDb.OleDbParameter("MOHASEB5", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB5"), New System.Data.OleDb.OleDbParameter("MOHASEB6", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB6"), New System.Data.OleDb.OleDbParameter("MOHASEB7", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB7"), New System.Data.OleDb.OleDbParameter("MOHASEB8", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB8"), New System.Data.OleDb.OleDbParameter("MOHASEB9", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB9"), New System.Data.OleDb.OleDbParameter("MOHASEB11", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB11"), New System.Data.OleDb.OleDbParameter("MOHASEB12", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB12"), New System.Data.OleDb.OleDbParameter("Original_MOHASEB1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB1", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB10", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB10", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB101", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB10", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB11", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB111", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB11", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB12", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB12", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB121", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB12", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB2", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB2", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB3", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB3", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB4", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB4", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB5", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB5", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB6", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB6", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB7", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB7", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB8", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB8", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB81", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB8", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB9", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB9", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOHASEB91", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB9", System.Data.DataRowVersion.Original, Nothing)})
        '
        'frmAccounts2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(474, 332)
        Me.Controls.Add(Me.PRINTBUTTON)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCancelAll)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.editOTHERCREDITBALANCE)
        Me.Controls.Add(Me.editOTHERDEBITBALANCE)
        Me.Controls.Add(Me.editTOTALASSESTS)
        Me.Controls.Add(Me.editTOTALBANKS)
        Me.Controls.Add(Me.editTOTALLOSSES)
        Me.Controls.Add(Me.editTOTALMONEY)
        Me.Controls.Add(Me.editTOTALPURCHASES)
        Me.Controls.Add(Me.editTOTALSALES)
        Me.Controls.Add(Me.editTOTALSTOCKS)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblOTHERCREDITBALANCE)
        Me.Controls.Add(Me.lblOTHERDEBITBALANCE)
        Me.Controls.Add(Me.lblTOTALASSESTS)
        Me.Controls.Add(Me.lblTOTALBANKS)
        Me.Controls.Add(Me.lblTOTALLOSSES)
        Me.Controls.Add(Me.lblTOTALMONEY)
        Me.Controls.Add(Me.lblTOTALPURCHASES)
        Me.Controls.Add(Me.lblTOTALSALES)
        Me.Controls.Add(Me.lblTOTALSTOCKS)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAccounts2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الميزانية العامة"
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblOTHERCREDITBALANCE As System.Windows.Forms.Label
    Friend WithEvents lblOTHERDEBITBALANCE As System.Windows.Forms.Label
    Friend WithEvents lblTOTALASSESTS As System.Windows.Forms.Label
    Friend WithEvents lblTOTALBANKS As System.Windows.Forms.Label
    Friend WithEvents lblTOTALLOSSES As System.Windows.Forms.Label
    Friend WithEvents editOTHERCREDITBALANCE As System.Windows.Forms.TextBox
    Friend WithEvents editOTHERDEBITBALANCE As System.Windows.Forms.TextBox
    Friend WithEvents editTOTALASSESTS As System.Windows.Forms.TextBox
    Friend WithEvents editTOTALBANKS As System.Windows.Forms.TextBox
    Friend WithEvents editTOTALLOSSES As System.Windows.Forms.TextBox
    Friend WithEvents lblTOTALMONEY As System.Windows.Forms.Label
    Friend WithEvents lblTOTALPURCHASES As System.Windows.Forms.Label
    Friend WithEvents lblTOTALSALES As System.Windows.Forms.Label
    Friend WithEvents lblTOTALSTOCKS As System.Windows.Forms.Label
    Friend WithEvents editTOTALMONEY As System.Windows.Forms.TextBox
    Friend WithEvents editTOTALPURCHASES As System.Windows.Forms.TextBox
    Friend WithEvents editTOTALSALES As System.Windows.Forms.TextBox
    Friend WithEvents editTOTALSTOCKS As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PRINTBUTTON As PinkieControls.ButtonXP
	Friend WithEvents btnUpdate As PinkieControls.ButtonXP
	Friend WithEvents btnCancel As PinkieControls.ButtonXP
	Friend WithEvents btnCancelAll As PinkieControls.ButtonXP
	Friend WithEvents btnDelete As PinkieControls.ButtonXP
	Friend WithEvents btnAdd As PinkieControls.ButtonXP
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
#End Region
End Class
