Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSuppliers4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSuppliers4))
        Me.lblBANKNAME = New System.Windows.Forms.Label
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblCOLLECTDATE = New System.Windows.Forms.Label
        Me.lblCREDIT = New System.Windows.Forms.Label
        Me.lblDEBIT = New System.Windows.Forms.Label
        Me.lblDOCDATE = New System.Windows.Forms.Label
        Me.editCODE = New System.Windows.Forms.TextBox
        Me.EgyDataset1 = New MohasebA.EgyDataset1
        Me.editCREDIT = New System.Windows.Forms.TextBox
        Me.editDEBIT = New System.Windows.Forms.TextBox
        Me.lblDOCNUMBER = New System.Windows.Forms.Label
        Me.lblDOCTYPE = New System.Windows.Forms.Label
        Me.lblNOTES = New System.Windows.Forms.Label
        Me.lblPAYMENTBY = New System.Windows.Forms.Label
        Me.lblVENDERNAME = New System.Windows.Forms.Label
        Me.editDOCNUMBER = New System.Windows.Forms.TextBox
        Me.editNOTES = New System.Windows.Forms.TextBox
        Me.editDOCDATE = New System.Windows.Forms.DateTimePicker
        Me.editCOLLECTDATE = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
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
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.REVIEWBUTTON = New PinkieControls.ButtonXP
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.REVIEWERBUTTON = New PinkieControls.ButtonXP
        Me.Label4 = New System.Windows.Forms.Label
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblBANKNAME
        '
        Me.lblBANKNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblBANKNAME.ForeColor = System.Drawing.Color.White
        Me.lblBANKNAME.Location = New System.Drawing.Point(592, 168)
        Me.lblBANKNAME.Name = "lblBANKNAME"
        Me.lblBANKNAME.Size = New System.Drawing.Size(100, 26)
        Me.lblBANKNAME.TabIndex = 3
        Me.lblBANKNAME.Text = "البنك"
        '
        'lblCODE
        '
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.ForeColor = System.Drawing.Color.White
        Me.lblCODE.Location = New System.Drawing.Point(592, 8)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.Size = New System.Drawing.Size(100, 26)
        Me.lblCODE.TabIndex = 4
        Me.lblCODE.Text = "مسلسل"
        Me.lblCODE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCOLLECTDATE
        '
        Me.lblCOLLECTDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblCOLLECTDATE.ForeColor = System.Drawing.Color.White
        Me.lblCOLLECTDATE.Location = New System.Drawing.Point(592, 194)
        Me.lblCOLLECTDATE.Name = "lblCOLLECTDATE"
        Me.lblCOLLECTDATE.Size = New System.Drawing.Size(100, 26)
        Me.lblCOLLECTDATE.TabIndex = 5
        Me.lblCOLLECTDATE.Text = "تاريخ التحصيل"
        '
        'lblCREDIT
        '
        Me.lblCREDIT.BackColor = System.Drawing.Color.Transparent
        Me.lblCREDIT.ForeColor = System.Drawing.Color.White
        Me.lblCREDIT.Location = New System.Drawing.Point(592, 272)
        Me.lblCREDIT.Name = "lblCREDIT"
        Me.lblCREDIT.Size = New System.Drawing.Size(100, 26)
        Me.lblCREDIT.TabIndex = 6
        Me.lblCREDIT.Text = "دائن"
        '
        'lblDEBIT
        '
        Me.lblDEBIT.BackColor = System.Drawing.Color.Transparent
        Me.lblDEBIT.ForeColor = System.Drawing.Color.White
        Me.lblDEBIT.Location = New System.Drawing.Point(592, 246)
        Me.lblDEBIT.Name = "lblDEBIT"
        Me.lblDEBIT.Size = New System.Drawing.Size(100, 26)
        Me.lblDEBIT.TabIndex = 7
        Me.lblDEBIT.Text = "مدين"
        '
        'lblDOCDATE
        '
        Me.lblDOCDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblDOCDATE.ForeColor = System.Drawing.Color.White
        Me.lblDOCDATE.Location = New System.Drawing.Point(592, 86)
        Me.lblDOCDATE.Name = "lblDOCDATE"
        Me.lblDOCDATE.Size = New System.Drawing.Size(100, 26)
        Me.lblDOCDATE.TabIndex = 8
        Me.lblDOCDATE.Text = "تاريخ المستند"
        '
        'editCODE
        '
        Me.editCODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.CODE", True))
        Me.editCODE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editCODE.Location = New System.Drawing.Point(352, 8)
        Me.editCODE.Name = "editCODE"
        Me.editCODE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editCODE.Size = New System.Drawing.Size(240, 26)
        Me.editCODE.TabIndex = 0
        Me.editCODE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EgyDataset1
        '
        Me.EgyDataset1.DataSetName = "EgyDataset1"
        Me.EgyDataset1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.EgyDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'editCREDIT
        '
        Me.editCREDIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.CREDIT", True))
        Me.editCREDIT.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editCREDIT.Location = New System.Drawing.Point(352, 272)
        Me.editCREDIT.Name = "editCREDIT"
        Me.editCREDIT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editCREDIT.Size = New System.Drawing.Size(240, 26)
        Me.editCREDIT.TabIndex = 10
        Me.editCREDIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editDEBIT
        '
        Me.editDEBIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.DEBIT", True))
        Me.editDEBIT.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editDEBIT.Location = New System.Drawing.Point(352, 246)
        Me.editDEBIT.Name = "editDEBIT"
        Me.editDEBIT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editDEBIT.Size = New System.Drawing.Size(240, 26)
        Me.editDEBIT.TabIndex = 9
        Me.editDEBIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDOCNUMBER
        '
        Me.lblDOCNUMBER.BackColor = System.Drawing.Color.Transparent
        Me.lblDOCNUMBER.ForeColor = System.Drawing.Color.White
        Me.lblDOCNUMBER.Location = New System.Drawing.Point(592, 60)
        Me.lblDOCNUMBER.Name = "lblDOCNUMBER"
        Me.lblDOCNUMBER.Size = New System.Drawing.Size(100, 26)
        Me.lblDOCNUMBER.TabIndex = 15
        Me.lblDOCNUMBER.Text = "رقم المستند"
        '
        'lblDOCTYPE
        '
        Me.lblDOCTYPE.BackColor = System.Drawing.Color.Transparent
        Me.lblDOCTYPE.ForeColor = System.Drawing.Color.White
        Me.lblDOCTYPE.Location = New System.Drawing.Point(592, 112)
        Me.lblDOCTYPE.Name = "lblDOCTYPE"
        Me.lblDOCTYPE.Size = New System.Drawing.Size(100, 26)
        Me.lblDOCTYPE.TabIndex = 16
        Me.lblDOCTYPE.Text = "نوع المستند"
        '
        'lblNOTES
        '
        Me.lblNOTES.BackColor = System.Drawing.Color.Transparent
        Me.lblNOTES.ForeColor = System.Drawing.Color.White
        Me.lblNOTES.Location = New System.Drawing.Point(592, 220)
        Me.lblNOTES.Name = "lblNOTES"
        Me.lblNOTES.Size = New System.Drawing.Size(100, 26)
        Me.lblNOTES.TabIndex = 17
        Me.lblNOTES.Text = "رصيد سابق"
        '
        'lblPAYMENTBY
        '
        Me.lblPAYMENTBY.BackColor = System.Drawing.Color.Transparent
        Me.lblPAYMENTBY.ForeColor = System.Drawing.Color.White
        Me.lblPAYMENTBY.Location = New System.Drawing.Point(592, 140)
        Me.lblPAYMENTBY.Name = "lblPAYMENTBY"
        Me.lblPAYMENTBY.Size = New System.Drawing.Size(100, 26)
        Me.lblPAYMENTBY.TabIndex = 18
        Me.lblPAYMENTBY.Text = "طريقة الدفع"
        '
        'lblVENDERNAME
        '
        Me.lblVENDERNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblVENDERNAME.ForeColor = System.Drawing.Color.White
        Me.lblVENDERNAME.Location = New System.Drawing.Point(592, 34)
        Me.lblVENDERNAME.Name = "lblVENDERNAME"
        Me.lblVENDERNAME.Size = New System.Drawing.Size(100, 26)
        Me.lblVENDERNAME.TabIndex = 19
        Me.lblVENDERNAME.Text = "المورد"
        '
        'editDOCNUMBER
        '
        Me.editDOCNUMBER.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.DOCNUMBER", True))
        Me.editDOCNUMBER.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editDOCNUMBER.Location = New System.Drawing.Point(352, 61)
        Me.editDOCNUMBER.Name = "editDOCNUMBER"
        Me.editDOCNUMBER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editDOCNUMBER.Size = New System.Drawing.Size(240, 26)
        Me.editDOCNUMBER.TabIndex = 2
        Me.editDOCNUMBER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editNOTES
        '
        Me.editNOTES.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.VENDERPREVIOUSBALANCE", True))
        Me.editNOTES.Enabled = False
        Me.editNOTES.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editNOTES.Location = New System.Drawing.Point(352, 220)
        Me.editNOTES.Name = "editNOTES"
        Me.editNOTES.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editNOTES.Size = New System.Drawing.Size(240, 26)
        Me.editNOTES.TabIndex = 8
        Me.editNOTES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editDOCDATE
        '
        Me.editDOCDATE.Checked = False
        Me.editDOCDATE.CustomFormat = "yyyy/MM/dd"
        Me.editDOCDATE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.DOCDATE", True))
        Me.editDOCDATE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editDOCDATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.editDOCDATE.Location = New System.Drawing.Point(352, 87)
        Me.editDOCDATE.Name = "editDOCDATE"
        Me.editDOCDATE.Size = New System.Drawing.Size(240, 26)
        Me.editDOCDATE.TabIndex = 3
        '
        'editCOLLECTDATE
        '
        Me.editCOLLECTDATE.Checked = False
        Me.editCOLLECTDATE.CustomFormat = "yyyy/MM/dd"
        Me.editCOLLECTDATE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.COLLECTDATE", True))
        Me.editCOLLECTDATE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editCOLLECTDATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.editCOLLECTDATE.Location = New System.Drawing.Point(352, 194)
        Me.editCOLLECTDATE.Name = "editCOLLECTDATE"
        Me.editCOLLECTDATE.Size = New System.Drawing.Size(240, 26)
        Me.editCOLLECTDATE.TabIndex = 7
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Checked = False
        Me.DateTimePicker2.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(8, 264)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowCheckBox = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(272, 26)
        Me.DateTimePicker2.TabIndex = 45
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Checked = False
        Me.DateTimePicker1.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(8, 232)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowCheckBox = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(272, 26)
        Me.DateTimePicker1.TabIndex = 44
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(8, 200)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(272, 27)
        Me.ComboBox1.TabIndex = 43
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(296, 264)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 26)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "الى"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(296, 232)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 26)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "من"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.VENDERNAME", True))
        Me.ComboBox2.Location = New System.Drawing.Point(352, 34)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(240, 27)
        Me.ComboBox2.TabIndex = 1
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.BANKNAME", True))
        Me.ComboBox3.Location = New System.Drawing.Point(352, 167)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(240, 27)
        Me.ComboBox3.TabIndex = 6
        '
        'ComboBox4
        '
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.DOCTYPE", True))
        Me.ComboBox4.Items.AddRange(New Object() {"فاتورة مشتريات", "اشعار اضافة", "اشعار خصم", "مردودات مشتريات"})
        Me.ComboBox4.Location = New System.Drawing.Point(352, 113)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(240, 27)
        Me.ComboBox4.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(8, 104)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(328, 88)
        Me.GroupBox1.TabIndex = 73
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "استعلام عن"
        '
        'RadioButton2
        '
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(32, 50)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(288, 26)
        Me.RadioButton2.TabIndex = 44
        Me.RadioButton2.Text = "كشف حساب الموردين"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(32, 24)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(288, 26)
        Me.RadioButton1.TabIndex = 43
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "كشف حساب مورد"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.PRINTBUTTON.DefaultScheme = True
        Me.PRINTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PRINTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PRINTBUTTON.Hint = "الخروج من البرنامج "
        Me.PRINTBUTTON.Location = New System.Drawing.Point(168, 376)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.PRINTBUTTON.Size = New System.Drawing.Size(64, 40)
        Me.PRINTBUTTON.TabIndex = 205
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
        Me.btnNavNext.Location = New System.Drawing.Point(48, 336)
        Me.btnNavNext.Name = "btnNavNext"
        Me.btnNavNext.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavNext.Size = New System.Drawing.Size(40, 32)
        Me.btnNavNext.TabIndex = 204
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
        Me.btnNavPrev.Location = New System.Drawing.Point(304, 336)
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavPrev.Size = New System.Drawing.Size(40, 32)
        Me.btnNavPrev.TabIndex = 203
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
        Me.btnLast.Location = New System.Drawing.Point(8, 336)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnLast.Size = New System.Drawing.Size(40, 32)
        Me.btnLast.TabIndex = 202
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
        Me.btnNavFirst.Location = New System.Drawing.Point(344, 336)
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavFirst.Size = New System.Drawing.Size(40, 32)
        Me.btnNavFirst.TabIndex = 201
        Me.btnNavFirst.Text = "> |"
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnUpdate.DefaultScheme = True
        Me.btnUpdate.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnUpdate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnUpdate.Hint = ""
        Me.btnUpdate.Location = New System.Drawing.Point(424, 376)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnUpdate.Size = New System.Drawing.Size(64, 40)
        Me.btnUpdate.TabIndex = 200
        Me.btnUpdate.Text = "حفظ تعديل"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnCancel.DefaultScheme = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.Hint = ""
        Me.btnCancel.Location = New System.Drawing.Point(360, 376)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnCancel.Size = New System.Drawing.Size(64, 40)
        Me.btnCancel.TabIndex = 199
        Me.btnCancel.Text = "الغاء"
        '
        'btnCancelAll
        '
        Me.btnCancelAll.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnCancelAll.DefaultScheme = True
        Me.btnCancelAll.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelAll.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancelAll.Hint = ""
        Me.btnCancelAll.Location = New System.Drawing.Point(296, 376)
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnCancelAll.Size = New System.Drawing.Size(64, 40)
        Me.btnCancelAll.TabIndex = 198
        Me.btnCancelAll.Text = "الغاء الكل"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnDelete.DefaultScheme = True
        Me.btnDelete.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelete.Hint = ""
        Me.btnDelete.Location = New System.Drawing.Point(232, 376)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnDelete.Size = New System.Drawing.Size(64, 40)
        Me.btnDelete.TabIndex = 197
        Me.btnDelete.Text = "حذف"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnAdd.DefaultScheme = True
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnAdd.Hint = ""
        Me.btnAdd.Location = New System.Drawing.Point(488, 376)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnAdd.Size = New System.Drawing.Size(64, 40)
        Me.btnAdd.TabIndex = 196
        Me.btnAdd.Text = "اضافة"
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.FromArgb(0, 236, 233, 216)
        Me.lblNavLocation.ForeColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(88, 336)
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNavLocation.Size = New System.Drawing.Size(216, 32)
        Me.lblNavLocation.TabIndex = 195
        Me.lblNavLocation.Text = "عدد السجلات"
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox5
        '
        Me.ComboBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.PAYMENTBY", True))
        Me.ComboBox5.Items.AddRange(New Object() {"شيك", "نقداً", "شيك ونقدية", "كمبيالة"})
        Me.ComboBox5.Location = New System.Drawing.Point(352, 140)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(240, 27)
        Me.ComboBox5.TabIndex = 5
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.VENDERNOWBALANCE", True))
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(352, 298)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(240, 26)
        Me.TextBox1.TabIndex = 11
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(592, 298)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 26)
        Me.Label3.TabIndex = 208
        Me.Label3.Text = "رصيد حالى"
        '
        'REVIEWBUTTON
        '
        Me.REVIEWBUTTON.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.REVIEWBUTTON.DefaultScheme = True
        Me.REVIEWBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.REVIEWBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.REVIEWBUTTON.Hint = ""
        Me.REVIEWBUTTON.Location = New System.Drawing.Point(8, 376)
        Me.REVIEWBUTTON.Name = "REVIEWBUTTON"
        Me.REVIEWBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.REVIEWBUTTON.Size = New System.Drawing.Size(96, 40)
        Me.REVIEWBUTTON.TabIndex = 209
        Me.REVIEWBUTTON.Text = "تحديث الارصدة"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 296)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(272, 32)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 210
        Me.ProgressBar1.Visible = False
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.REVIEWDATE", True))
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(8, 60)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(240, 26)
        Me.TextBox9.TabIndex = 213
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.REVIEWERNAME", True))
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(8, 34)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(240, 26)
        Me.TextBox8.TabIndex = 212
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "TRANSACTIONVENDERS.USERNAME", True))
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(8, 8)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(240, 26)
        Me.TextBox6.TabIndex = 211
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(248, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 26)
        Me.Label8.TabIndex = 216
        Me.Label8.Text = "اسم المراجع"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(248, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 26)
        Me.Label7.TabIndex = 215
        Me.Label7.Text = "تاريخ المراجعة"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(248, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 26)
        Me.Label6.TabIndex = 214
        Me.Label6.Text = "اسم المستخدم"
        '
        'REVIEWERBUTTON
        '
        Me.REVIEWERBUTTON.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.REVIEWERBUTTON.DefaultScheme = True
        Me.REVIEWERBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.REVIEWERBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.REVIEWERBUTTON.Hint = ""
        Me.REVIEWERBUTTON.Location = New System.Drawing.Point(104, 376)
        Me.REVIEWERBUTTON.Name = "REVIEWERBUTTON"
        Me.REVIEWERBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.REVIEWERBUTTON.Size = New System.Drawing.Size(64, 40)
        Me.REVIEWERBUTTON.TabIndex = 217
        Me.REVIEWERBUTTON.Text = "المراجع"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(280, 203)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 26)
        Me.Label4.TabIndex = 218
        Me.Label4.Text = "المورد"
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
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TRANSACTIONVENDERS", New System.Data.Common.DataColumnMapping() { _
            New System.Data.Common.DataColumnMapping("BANKNAME", "BANKNAME"), _
            New System.Data.Common.DataColumnMapping("CODE", "CODE"), _
            New System.Data.Common.DataColumnMapping("COLLECTDATE", "COLLECTDATE"), _
            New System.Data.Common.DataColumnMapping("CREDIT", "CREDIT"), _
            New System.Data.Common.DataColumnMapping("DEBIT", "DEBIT"), _
            New System.Data.Common.DataColumnMapping("DOCDATE", "DOCDATE"), _
            New System.Data.Common.DataColumnMapping("DOCNUMBER", "DOCNUMBER"), _
            New System.Data.Common.DataColumnMapping("DOCTYPE", "DOCTYPE"), _
            New System.Data.Common.DataColumnMapping("PAYMENTBY", "PAYMENTBY"), _
            New System.Data.Common.DataColumnMapping("REVIEWDATE", "REVIEWDATE"), _
            New System.Data.Common.DataColumnMapping("REVIEWERNAME", "REVIEWERNAME"), _
            New System.Data.Common.DataColumnMapping("USERNAME", "USERNAME"), _
            New System.Data.Common.DataColumnMapping("VENDERNAME", "VENDERNAME"), _
            New System.Data.Common.DataColumnMapping("VENDERNOWBALANCE", "VENDERNOWBALANCE"), _
            New System.Data.Common.DataColumnMapping("VENDERPREVIOUSBALANCE", "VENDERPREVIOUSBALANCE")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() { _
            New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_BANKNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_BANKNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_COLLECTDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COLLECTDATE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_COLLECTDATE1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COLLECTDATE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_CREDIT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CREDIT", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_CREDIT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CREDIT", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DEBIT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DEBIT", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DEBIT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DEBIT", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DOCDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DOCDATE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DOCDATE1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DOCDATE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DOCNUMBER", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DOCNUMBER", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DOCNUMBER1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DOCNUMBER", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DOCTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DOCTYPE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DOCTYPE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DOCTYPE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_PAYMENTBY", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PAYMENTBY", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_PAYMENTBY1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PAYMENTBY", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_USERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_VENDERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDERNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_VENDERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDERNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_VENDERNOWBALANCE", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDERNOWBALANCE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_VENDERNOWBALANCE1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDERNOWBALANCE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_VENDERPREVIOUSBALANCE", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDERPREVIOUSBALANCE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_VENDERPREVIOUSBALANCE1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDERPREVIOUSBALANCE", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = resources.GetString("OleDbInsertCommand1.CommandText")
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() { _
            New System.Data.OleDb.OleDbParameter("BANKNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "BANKNAME"), _
            New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.VarWChar, 255, "CODE"), _
            New System.Data.OleDb.OleDbParameter("COLLECTDATE", System.Data.OleDb.OleDbType.DBDate, 0, "COLLECTDATE"), _
            New System.Data.OleDb.OleDbParameter("CREDIT", System.Data.OleDb.OleDbType.Double, 0, "CREDIT"), _
            New System.Data.OleDb.OleDbParameter("DEBIT", System.Data.OleDb.OleDbType.Double, 0, "DEBIT"), _
            New System.Data.OleDb.OleDbParameter("DOCDATE", System.Data.OleDb.OleDbType.DBDate, 0, "DOCDATE"), _
            New System.Data.OleDb.OleDbParameter("DOCNUMBER", System.Data.OleDb.OleDbType.Double, 0, "DOCNUMBER"), _
            New System.Data.OleDb.OleDbParameter("DOCTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, "DOCTYPE"), _
            New System.Data.OleDb.OleDbParameter("PAYMENTBY", System.Data.OleDb.OleDbType.VarWChar, 255, "PAYMENTBY"), _
            New System.Data.OleDb.OleDbParameter("REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWDATE"), _
            New System.Data.OleDb.OleDbParameter("REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWERNAME"), _
            New System.Data.OleDb.OleDbParameter("USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "USERNAME"), _
            New System.Data.OleDb.OleDbParameter("VENDERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "VENDERNAME"), _
            New System.Data.OleDb.OleDbParameter("VENDERNOWBALANCE", System.Data.OleDb.OleDbType.Double, 0, "VENDERNOWBALANCE"), _
            New System.Data.OleDb.OleDbParameter("VENDERPREVIOUSBALANCE", System.Data.OleDb.OleDbType.Double, 0, "VENDERPREVIOUSBALANCE")})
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
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() { _
            New System.Data.OleDb.OleDbParameter("BANKNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "BANKNAME"), _
            New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.VarWChar, 255, "CODE"), _
            New System.Data.OleDb.OleDbParameter("COLLECTDATE", System.Data.OleDb.OleDbType.DBDate, 0, "COLLECTDATE"), _
            New System.Data.OleDb.OleDbParameter("CREDIT", System.Data.OleDb.OleDbType.Double, 0, "CREDIT"), _
            New System.Data.OleDb.OleDbParameter("DEBIT", System.Data.OleDb.OleDbType.Double, 0, "DEBIT"), _
            New System.Data.OleDb.OleDbParameter("DOCDATE", System.Data.OleDb.OleDbType.DBDate, 0, "DOCDATE"), _
            New System.Data.OleDb.OleDbParameter("DOCNUMBER", System.Data.OleDb.OleDbType.Double, 0, "DOCNUMBER"), _
            New System.Data.OleDb.OleDbParameter("DOCTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, "DOCTYPE"), _
            New System.Data.OleDb.OleDbParameter("PAYMENTBY", System.Data.OleDb.OleDbType.VarWChar, 255, "PAYMENTBY"), _
            New System.Data.OleDb.OleDbParameter("REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWDATE"), _
            New System.Data.OleDb.OleDbParameter("REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWERNAME"), _
            New System.Data.OleDb.OleDbParameter("USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "USERNAME"), _
            New System.Data.OleDb.OleDbParameter("VENDERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "VENDERNAME"), _
            New System.Data.OleDb.OleDbParameter("VENDERNOWBALANCE", System.Data.OleDb.OleDbType.Double, 0, "VENDERNOWBALANCE"), _
            New System.Data.OleDb.OleDbParameter("VENDERPREVIOUSBALANCE", System.Data.OleDb.OleDbType.Double, 0, "VENDERPREVIOUSBALANCE"), _
            New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_BANKNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_BANKNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BANKNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_COLLECTDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COLLECTDATE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_COLLECTDATE1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COLLECTDATE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_CREDIT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CREDIT", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_CREDIT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CREDIT", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DEBIT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DEBIT", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DEBIT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DEBIT", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DOCDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DOCDATE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DOCDATE1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DOCDATE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DOCNUMBER", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DOCNUMBER", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DOCNUMBER1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DOCNUMBER", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DOCTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DOCTYPE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_DOCTYPE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DOCTYPE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_PAYMENTBY", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PAYMENTBY", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_PAYMENTBY1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PAYMENTBY", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_USERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_VENDERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDERNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_VENDERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDERNAME", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_VENDERNOWBALANCE", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDERNOWBALANCE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_VENDERNOWBALANCE1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDERNOWBALANCE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_VENDERPREVIOUSBALANCE", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDERPREVIOUSBALANCE", System.Data.DataRowVersion.Original, Nothing), _
            New System.Data.OleDb.OleDbParameter("Original_VENDERPREVIOUSBALANCE1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDERPREVIOUSBALANCE", System.Data.DataRowVersion.Original, Nothing)})
        '
        'frmSuppliers4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.ClientSize = New System.Drawing.Size(698, 428)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.REVIEWERBUTTON)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.REVIEWBUTTON)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox5)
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
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.editCOLLECTDATE)
        Me.Controls.Add(Me.editDOCDATE)
        Me.Controls.Add(Me.lblBANKNAME)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblCOLLECTDATE)
        Me.Controls.Add(Me.lblCREDIT)
        Me.Controls.Add(Me.lblDEBIT)
        Me.Controls.Add(Me.lblDOCDATE)
        Me.Controls.Add(Me.editCODE)
        Me.Controls.Add(Me.editCREDIT)
        Me.Controls.Add(Me.editDEBIT)
        Me.Controls.Add(Me.editDOCNUMBER)
        Me.Controls.Add(Me.editNOTES)
        Me.Controls.Add(Me.lblDOCNUMBER)
        Me.Controls.Add(Me.lblDOCTYPE)
        Me.Controls.Add(Me.lblNOTES)
        Me.Controls.Add(Me.lblPAYMENTBY)
        Me.Controls.Add(Me.lblVENDERNAME)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSuppliers4"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "حركة الموردين"
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblBANKNAME As System.Windows.Forms.Label
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblCOLLECTDATE As System.Windows.Forms.Label
    Friend WithEvents lblCREDIT As System.Windows.Forms.Label
    Friend WithEvents lblDEBIT As System.Windows.Forms.Label
    Friend WithEvents lblDOCDATE As System.Windows.Forms.Label
    Friend WithEvents editCODE As System.Windows.Forms.TextBox
    Friend WithEvents editCREDIT As System.Windows.Forms.TextBox
    Friend WithEvents editDEBIT As System.Windows.Forms.TextBox
    Friend WithEvents lblDOCNUMBER As System.Windows.Forms.Label
    Friend WithEvents lblDOCTYPE As System.Windows.Forms.Label
    Friend WithEvents lblNOTES As System.Windows.Forms.Label
    Friend WithEvents lblPAYMENTBY As System.Windows.Forms.Label
    Friend WithEvents lblVENDERNAME As System.Windows.Forms.Label
    Friend WithEvents editDOCNUMBER As System.Windows.Forms.TextBox
    Friend WithEvents editNOTES As System.Windows.Forms.TextBox
    Friend WithEvents editDOCDATE As System.Windows.Forms.DateTimePicker
    Friend WithEvents editCOLLECTDATE As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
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
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents REVIEWBUTTON As PinkieControls.ButtonXP
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents REVIEWERBUTTON As PinkieControls.ButtonXP
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
End Class
