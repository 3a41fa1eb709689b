Partial Class frmAccounts1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccounts1))
        Me.lblACCOUNTNAME = New System.Windows.Forms.Label
        Me.lblACCOUNTNUMBER = New System.Windows.Forms.Label
        Me.lblACCOUNTTYPE = New System.Windows.Forms.Label
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblFIRSTCREDIT = New System.Windows.Forms.Label
        Me.editACCOUNTNUMBER = New System.Windows.Forms.TextBox
        Me.EgyDataset1 = New MohasebA.EgyDataset1
        Me.editCODE = New System.Windows.Forms.TextBox
        Me.editFIRSTCREDIT = New System.Windows.Forms.TextBox
        Me.lblFIRSTDEBIT = New System.Windows.Forms.Label
        Me.lblGROUPACCOUNT = New System.Windows.Forms.Label
        Me.lblNOTES = New System.Windows.Forms.Label
        Me.lblPARENTACCOUNT = New System.Windows.Forms.Label
        Me.editFIRSTDEBIT = New System.Windows.Forms.TextBox
        Me.editNOTES = New System.Windows.Forms.TextBox
        Me.List1 = New System.Windows.Forms.ListBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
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
        Me.PRINTBUTTON = New PinkieControls.ButtonXP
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
        'lblACCOUNTNAME
        '
        Me.lblACCOUNTNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblACCOUNTNAME.ForeColor = System.Drawing.Color.White
        Me.lblACCOUNTNAME.Location = New System.Drawing.Point(488, 60)
        Me.lblACCOUNTNAME.Name = "lblACCOUNTNAME"
        Me.lblACCOUNTNAME.Size = New System.Drawing.Size(112, 26)
        Me.lblACCOUNTNAME.TabIndex = 3
        Me.lblACCOUNTNAME.Text = "اسم الحساب"
        '
        'lblACCOUNTNUMBER
        '
        Me.lblACCOUNTNUMBER.BackColor = System.Drawing.Color.Transparent
        Me.lblACCOUNTNUMBER.ForeColor = System.Drawing.Color.White
        Me.lblACCOUNTNUMBER.Location = New System.Drawing.Point(488, 34)
        Me.lblACCOUNTNUMBER.Name = "lblACCOUNTNUMBER"
        Me.lblACCOUNTNUMBER.Size = New System.Drawing.Size(112, 26)
        Me.lblACCOUNTNUMBER.TabIndex = 4
        Me.lblACCOUNTNUMBER.Text = "رقم الحساب"
        '
        'lblACCOUNTTYPE
        '
        Me.lblACCOUNTTYPE.BackColor = System.Drawing.Color.Transparent
        Me.lblACCOUNTTYPE.ForeColor = System.Drawing.Color.White
        Me.lblACCOUNTTYPE.Location = New System.Drawing.Point(488, 141)
        Me.lblACCOUNTTYPE.Name = "lblACCOUNTTYPE"
        Me.lblACCOUNTTYPE.Size = New System.Drawing.Size(112, 26)
        Me.lblACCOUNTTYPE.TabIndex = 5
        Me.lblACCOUNTTYPE.Text = "نوع الحساب"
        '
        'lblCODE
        '
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.ForeColor = System.Drawing.Color.White
        Me.lblCODE.Location = New System.Drawing.Point(488, 8)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.Size = New System.Drawing.Size(112, 26)
        Me.lblCODE.TabIndex = 6
        Me.lblCODE.Text = "مسلسل"
        '
        'lblFIRSTCREDIT
        '
        Me.lblFIRSTCREDIT.BackColor = System.Drawing.Color.Transparent
        Me.lblFIRSTCREDIT.ForeColor = System.Drawing.Color.White
        Me.lblFIRSTCREDIT.Location = New System.Drawing.Point(488, 194)
        Me.lblFIRSTCREDIT.Name = "lblFIRSTCREDIT"
        Me.lblFIRSTCREDIT.Size = New System.Drawing.Size(112, 26)
        Me.lblFIRSTCREDIT.TabIndex = 7
        Me.lblFIRSTCREDIT.Text = "رصيد دائن افتتاحى"
        '
        'editACCOUNTNUMBER
        '
        Me.editACCOUNTNUMBER.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ACCOUNTTREE.ACCOUNTNUMBER", True))
        Me.editACCOUNTNUMBER.Location = New System.Drawing.Point(280, 34)
        Me.editACCOUNTNUMBER.Name = "editACCOUNTNUMBER"
        Me.editACCOUNTNUMBER.Size = New System.Drawing.Size(208, 26)
        Me.editACCOUNTNUMBER.TabIndex = 1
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
        Me.editCODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ACCOUNTTREE.CODE", True))
        Me.editCODE.Location = New System.Drawing.Point(280, 8)
        Me.editCODE.Name = "editCODE"
        Me.editCODE.Size = New System.Drawing.Size(208, 26)
        Me.editCODE.TabIndex = 0
        Me.editCODE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editFIRSTCREDIT
        '
        Me.editFIRSTCREDIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ACCOUNTTREE.FIRSTCREDIT", True))
        Me.editFIRSTCREDIT.Location = New System.Drawing.Point(280, 194)
        Me.editFIRSTCREDIT.Name = "editFIRSTCREDIT"
        Me.editFIRSTCREDIT.Size = New System.Drawing.Size(208, 26)
        Me.editFIRSTCREDIT.TabIndex = 7
        Me.editFIRSTCREDIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFIRSTDEBIT
        '
        Me.lblFIRSTDEBIT.BackColor = System.Drawing.Color.Transparent
        Me.lblFIRSTDEBIT.ForeColor = System.Drawing.Color.White
        Me.lblFIRSTDEBIT.Location = New System.Drawing.Point(488, 168)
        Me.lblFIRSTDEBIT.Name = "lblFIRSTDEBIT"
        Me.lblFIRSTDEBIT.Size = New System.Drawing.Size(112, 26)
        Me.lblFIRSTDEBIT.TabIndex = 13
        Me.lblFIRSTDEBIT.Text = "رصيد مدين افتتاحى"
        '
        'lblGROUPACCOUNT
        '
        Me.lblGROUPACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblGROUPACCOUNT.ForeColor = System.Drawing.Color.White
        Me.lblGROUPACCOUNT.Location = New System.Drawing.Point(488, 114)
        Me.lblGROUPACCOUNT.Name = "lblGROUPACCOUNT"
        Me.lblGROUPACCOUNT.Size = New System.Drawing.Size(112, 26)
        Me.lblGROUPACCOUNT.TabIndex = 14
        Me.lblGROUPACCOUNT.Text = "مجموعة الحساب"
        '
        'lblNOTES
        '
        Me.lblNOTES.BackColor = System.Drawing.Color.Transparent
        Me.lblNOTES.ForeColor = System.Drawing.Color.White
        Me.lblNOTES.Location = New System.Drawing.Point(488, 220)
        Me.lblNOTES.Name = "lblNOTES"
        Me.lblNOTES.Size = New System.Drawing.Size(112, 26)
        Me.lblNOTES.TabIndex = 15
        Me.lblNOTES.Text = "ملاحظات"
        '
        'lblPARENTACCOUNT
        '
        Me.lblPARENTACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblPARENTACCOUNT.ForeColor = System.Drawing.Color.White
        Me.lblPARENTACCOUNT.Location = New System.Drawing.Point(488, 87)
        Me.lblPARENTACCOUNT.Name = "lblPARENTACCOUNT"
        Me.lblPARENTACCOUNT.Size = New System.Drawing.Size(112, 26)
        Me.lblPARENTACCOUNT.TabIndex = 16
        Me.lblPARENTACCOUNT.Text = "الحساب الاب"
        '
        'editFIRSTDEBIT
        '
        Me.editFIRSTDEBIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ACCOUNTTREE.FIRSTDEBIT", True))
        Me.editFIRSTDEBIT.Location = New System.Drawing.Point(280, 168)
        Me.editFIRSTDEBIT.Name = "editFIRSTDEBIT"
        Me.editFIRSTDEBIT.Size = New System.Drawing.Size(208, 26)
        Me.editFIRSTDEBIT.TabIndex = 6
        Me.editFIRSTDEBIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editNOTES
        '
        Me.editNOTES.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ACCOUNTTREE.NOTES", True))
        Me.editNOTES.Location = New System.Drawing.Point(280, 220)
        Me.editNOTES.Name = "editNOTES"
        Me.editNOTES.Size = New System.Drawing.Size(208, 26)
        Me.editNOTES.TabIndex = 8
        Me.editNOTES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.Color.White
        Me.List1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.List1.DataSource = Me.EgyDataset1
        Me.List1.DisplayMember = "ACCOUNTTREE.ACCOUNTNAME"
        Me.List1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.List1.ForeColor = System.Drawing.Color.Black
        Me.List1.ItemHeight = 19
        Me.List1.Location = New System.Drawing.Point(8, 8)
        Me.List1.Name = "List1"
        Me.List1.Size = New System.Drawing.Size(256, 308)
        Me.List1.TabIndex = 9
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ACCOUNTTREE.ACCOUNTNAME", True))
        Me.ComboBox1.Items.AddRange(New Object() {"الأصول", " أصول متداولة ", " أصول نقدية", "صندوق", " بنك - حساب جاري", " أوراق القبض", " حسابات الجرد", " مدفوعات مقدمة", " مقبوضات مستحقة", " أصول ثابتة", " بضائع جاهزة في المخزن", " قطع تبديل", " إيجار مدين مدفوع مقدماً", " مصاريف تأمين مدفوع مقدماً", "رواتب وأجور مدفوعة مقدماً", "فوائد دائنة مستحقة", "إيرادات دائنة مستحقة", "أراضي", "مباني", "أثاث", "آلات", "سيارات", "تجهيزات مكتبية", "الخصوم", "خصوم متداولة", "اجمالي موردين", "أوراق الدفع", "مدفوعات مستحقة", "مقبوضات مقدمة", "خصوم ثابتة طويلة الأمد", "حقوق الملكية", "مخصصات استهلاك الأصول الثابتة", "ايجار مدين مستحق", "مصاريف تأمين مستحق", "رواتب وأجور مستحقة", "ايرادات دائمة مقدمة", "ايجارات دائنة مقدمة", "قرض مصرف صناعي طويل", "رأس المال", " احتياطي رأسمالي", "ربح العام الحالي", "أرباح الأعوام السابقة", "محصص استهلاك المباني", "محصص استهلاك الأثاث", "محصص استهلاك  الآلات", "محصص استهلاك السيارات", "محصص استهلاك تجهيزات مكتبية", "النفقات", "تكلفة المشتريات", "مصاريف البيع والتوزيع", "مصاريف ادارية وعمومية", "الإيرادات", "ايرادات بيع البضائع", "أرباح عرضية", "ايرادات أخرى", "المتاجرة", "الأرباح والخسائر", "المشتريات", "مردودات المشتريات", "مصاريف الشراء", "مصاريف نقل المشتريات", "رسوم جمركية على المشتريات", "عمولة وكلاء الشراء", "مسموحات المشتريات", "الحسم النقدي المكتسب", "مصاريف دعاية واعلان", "مصاريف نقل المبيعات", "رواتب وأجور", "مصاريف اتصالات", "ايجار", "مصاريف ماء وكهرباء", "مصاريف ادارية وعمومية نثرية", "عبء استهلاك الأثاث", "عبء استهلاك التجهيزات المكتبية", "ايرادات البضائع", "مردودات المبيعات", "مسموحات المبيعات", "حسومات المبيعات", "الحسم النقدي الممنوح", "الحسم الكمي الممنوح", "أرباح بيع الأصول الثابتة", "فوائد بنك دائنة", "ايجارات دائنة", "مسموحات مشتريات"})
        Me.ComboBox1.Location = New System.Drawing.Point(280, 60)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(208, 27)
        Me.ComboBox1.TabIndex = 2
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ACCOUNTTREE.PARENTACCOUNT", True))
        Me.ComboBox2.Items.AddRange(New Object() {"الأصول", "أصول متداولة", "أصول نقدية", "حسابات الجرد", "مدفوعات مقدمة", "مقبوضات مستحقة", "أصول ثابتة", "الخصوم", "خصوم متداولة", "اجمالي موردين", "مدفوعات مستحقة", "مقبوضات مقدمة", "خصوم ثابتة طويلة الأمد", "حقوق الملكية", "مخصصات استهلاك الأصول الثابتة", "النفقات", "الإيرادات", "تكلفة المشتريات", "مصاريف الشراء", "مصاريف البيع والتوزيع", "مصاريف ادارية وعمومية", "ايرادات بيع البضائع", "حسومات المبيعات", "أرباح عرضية", "ايرادات أخرى", "اصول ثابتة", "اصول متداولة", "ارصدة مدينة اخرى", "حقوق الملكية", "خصوم متداولة", "ارصدة دائنة اخرى", "مصروفات", "ايرادات", "حساب اول الفترة"})
        Me.ComboBox2.Location = New System.Drawing.Point(280, 87)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(208, 27)
        Me.ComboBox2.TabIndex = 3
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ACCOUNTTREE.GROUPACCOUNT", True))
        Me.ComboBox3.Items.AddRange(New Object() {"الاصول", "الخصوم", "المصروفات", "الايرادات"})
        Me.ComboBox3.Location = New System.Drawing.Point(280, 114)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(208, 27)
        Me.ComboBox3.TabIndex = 4
        '
        'ComboBox4
        '
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ACCOUNTTREE.ACCOUNTTYPE", True))
        Me.ComboBox4.Items.AddRange(New Object() {"رئيسى", "فرعى"})
        Me.ComboBox4.Location = New System.Drawing.Point(280, 141)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(208, 27)
        Me.ComboBox4.TabIndex = 5
        '
        'btnNavNext
        '
        Me.btnNavNext.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnNavNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavNext.DefaultScheme = True
        Me.btnNavNext.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNavNext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNavNext.Hint = ""
        Me.btnNavNext.Location = New System.Drawing.Point(48, 336)
        Me.btnNavNext.Name = "btnNavNext"
        Me.btnNavNext.Scheme = PinkieControls.ButtonXP.Schemes.Blue
        Me.btnNavNext.Size = New System.Drawing.Size(40, 32)
        Me.btnNavNext.TabIndex = 127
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
        Me.btnNavPrev.Location = New System.Drawing.Point(304, 336)
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.Scheme = PinkieControls.ButtonXP.Schemes.Blue
        Me.btnNavPrev.Size = New System.Drawing.Size(40, 32)
        Me.btnNavPrev.TabIndex = 126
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
        Me.btnLast.Location = New System.Drawing.Point(8, 336)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Scheme = PinkieControls.ButtonXP.Schemes.Blue
        Me.btnLast.Size = New System.Drawing.Size(40, 32)
        Me.btnLast.TabIndex = 125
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
        Me.btnNavFirst.Location = New System.Drawing.Point(344, 336)
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Scheme = PinkieControls.ButtonXP.Schemes.Blue
        Me.btnNavFirst.Size = New System.Drawing.Size(40, 32)
        Me.btnNavFirst.TabIndex = 124
        Me.btnNavFirst.Text = "> |"
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUpdate.DefaultScheme = True
        Me.btnUpdate.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnUpdate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnUpdate.Hint = ""
        Me.btnUpdate.Location = New System.Drawing.Point(328, 376)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Scheme = PinkieControls.ButtonXP.Schemes.Blue
        Me.btnUpdate.Size = New System.Drawing.Size(64, 40)
        Me.btnUpdate.TabIndex = 123
        Me.btnUpdate.Text = "حفظ تعديل"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.DefaultScheme = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.Hint = ""
        Me.btnCancel.Location = New System.Drawing.Point(264, 376)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Scheme = PinkieControls.ButtonXP.Schemes.Blue
        Me.btnCancel.Size = New System.Drawing.Size(64, 40)
        Me.btnCancel.TabIndex = 122
        Me.btnCancel.Text = "الغاء"
        '
        'btnCancelAll
        '
        Me.btnCancelAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancelAll.DefaultScheme = True
        Me.btnCancelAll.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelAll.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancelAll.Hint = ""
        Me.btnCancelAll.Location = New System.Drawing.Point(200, 376)
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Scheme = PinkieControls.ButtonXP.Schemes.Blue
        Me.btnCancelAll.Size = New System.Drawing.Size(64, 40)
        Me.btnCancelAll.TabIndex = 121
        Me.btnCancelAll.Text = "الغاء الكل"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDelete.DefaultScheme = True
        Me.btnDelete.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelete.Hint = ""
        Me.btnDelete.Location = New System.Drawing.Point(136, 376)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Scheme = PinkieControls.ButtonXP.Schemes.Blue
        Me.btnDelete.Size = New System.Drawing.Size(64, 40)
        Me.btnDelete.TabIndex = 120
        Me.btnDelete.Text = "حذف"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdd.DefaultScheme = True
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnAdd.Hint = ""
        Me.btnAdd.Location = New System.Drawing.Point(392, 376)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Scheme = PinkieControls.ButtonXP.Schemes.Blue
        Me.btnAdd.Size = New System.Drawing.Size(64, 40)
        Me.btnAdd.TabIndex = 119
        Me.btnAdd.Text = "اضافة"
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lblNavLocation.ForeColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(88, 336)
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNavLocation.Size = New System.Drawing.Size(216, 32)
        Me.lblNavLocation.TabIndex = 118
        Me.lblNavLocation.Text = "عدد السجلات"
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PRINTBUTTON.DefaultScheme = True
        Me.PRINTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PRINTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PRINTBUTTON.Hint = "الخروج من البرنامج "
        Me.PRINTBUTTON.Location = New System.Drawing.Point(72, 376)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Blue
        Me.PRINTBUTTON.Size = New System.Drawing.Size(64, 40)
        Me.PRINTBUTTON.TabIndex = 128
        Me.PRINTBUTTON.Text = "طباعة"
        Me.PRINTBUTTON.TextColor = System.Drawing.SystemColors.WindowFrame
        '
        'REVIEWERBUTTON
        '
        Me.REVIEWERBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.REVIEWERBUTTON.DefaultScheme = True
        Me.REVIEWERBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.REVIEWERBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.REVIEWERBUTTON.Hint = ""
        Me.REVIEWERBUTTON.Location = New System.Drawing.Point(8, 376)
        Me.REVIEWERBUTTON.Name = "REVIEWERBUTTON"
        Me.REVIEWERBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Blue
        Me.REVIEWERBUTTON.Size = New System.Drawing.Size(64, 40)
        Me.REVIEWERBUTTON.TabIndex = 258
        Me.REVIEWERBUTTON.Text = "المراجع"
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ACCOUNTTREE.REVIEWDATE", True))
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(280, 298)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(208, 26)
        Me.TextBox9.TabIndex = 254
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ACCOUNTTREE.REVIEWERNAME", True))
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(280, 272)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(208, 26)
        Me.TextBox8.TabIndex = 253
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "ACCOUNTTREE.USERNAME", True))
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(280, 246)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(208, 26)
        Me.TextBox6.TabIndex = 252
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(488, 272)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 26)
        Me.Label8.TabIndex = 257
        Me.Label8.Text = "اسم المراجع"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(488, 298)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 26)
        Me.Label7.TabIndex = 256
        Me.Label7.Text = "تاريخ المراجعة"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(488, 246)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 26)
        Me.Label6.TabIndex = 255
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
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ACCOUNTTREE", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ACCOUNTNAME", "ACCOUNTNAME"), New System.Data.Common.DataColumnMapping("ACCOUNTNUMBER", "ACCOUNTNUMBER"), New System.Data.Common.DataColumnMapping("ACCOUNTTYPE", "ACCOUNTTYPE"), New System.Data.Common.DataColumnMapping("CODE", "CODE"), New System.Data.Common.DataColumnMapping("CURRENTCREDIT", "CURRENTCREDIT"), New System.Data.Common.DataColumnMapping("CURRENTDEBIT", "CURRENTDEBIT"), New System.Data.Common.DataColumnMapping("FIRSTCREDIT", "FIRSTCREDIT"), New System.Data.Common.DataColumnMapping("FIRSTDEBIT", "FIRSTDEBIT"), New System.Data.Common.DataColumnMapping("GROUPACCOUNT", "GROUPACCOUNT"), New System.Data.Common.DataColumnMapping("NOTES", "NOTES"), New System.Data.Common.DataColumnMapping("PARENTACCOUNT", "PARENTACCOUNT"), New System.Data.Common.DataColumnMapping("REVIEWDATE", "REVIEWDATE"), New System.Data.Common.DataColumnMapping("REVIEWERNAME", "REVIEWERNAME"), New System.Data.Common.DataColumnMapping("USERNAME", "USERNAME")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ACCOUNTNUMBER", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTNUMBER", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTTYPE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CODE1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CURRENTCREDIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CURRENTCREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CURRENTCREDIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CURRENTCREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CURRENTDEBIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CURRENTDEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CURRENTDEBIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CURRENTDEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_FIRSTCREDIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FIRSTCREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_FIRSTCREDIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FIRSTCREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_FIRSTDEBIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FIRSTDEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_FIRSTDEBIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FIRSTDEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_GROUPACCOUNT", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GROUPACCOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_GROUPACCOUNT1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GROUPACCOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PARENTACCOUNT", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PARENTACCOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PARENTACCOUNT1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PARENTACCOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = resources.GetString("OleDbInsertCommand1.CommandText")
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ACCOUNTNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "ACCOUNTNAME"), New System.Data.OleDb.OleDbParameter("ACCOUNTNUMBER", System.Data.OleDb.OleDbType.[Double], 0, "ACCOUNTNUMBER"), New System.Data.OleDb.OleDbParameter("ACCOUNTTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, "ACCOUNTTYPE"), New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.[Double], 0, "CODE"), New System.Data.OleDb.OleDbParameter("CURRENTCREDIT", System.Data.OleDb.OleDbType.[Double], 0, "CURRENTCREDIT"), New System.Data.OleDb.OleDbParameter("CURRENTDEBIT", System.Data.OleDb.OleDbType.[Double], 0, "CURRENTDEBIT"), New System.Data.OleDb.OleDbParameter("FIRSTCREDIT", System.Data.OleDb.OleDbType.[Double], 0, "FIRSTCREDIT"), New System.Data.OleDb.OleDbParameter("FIRSTDEBIT", System.Data.OleDb.OleDbType.[Double], 0, "FIRSTDEBIT"), New System.Data.OleDb.OleDbParameter("GROUPACCOUNT", System.Data.OleDb.OleDbType.VarWChar, 255, "GROUPACCOUNT"), New System.Data.OleDb.OleDbParameter("NOTES", System.Data.OleDb.OleDbType.VarWChar, 0, "NOTES"), New System.Data.OleDb.OleDbParameter("PARENTACCOUNT", System.Data.OleDb.OleDbType.VarWChar, 255, "PARENTACCOUNT"), New System.Data.OleDb.OleDbParameter("REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWDATE"), New System.Data.OleDb.OleDbParameter("REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWERNAME"), New System.Data.OleDb.OleDbParameter("USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "USERNAME")})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ACCOUNTNAME, ACCOUNTNUMBER, ACCOUNTTYPE, CODE, CURRENTCREDIT, CURRENTDEBI" & _
            "T, FIRSTCREDIT, FIRSTDEBIT, GROUPACCOUNT, NOTES, PARENTACCOUNT, REVIEWDATE, REV" & _
            "IEWERNAME, USERNAME FROM ACCOUNTTREE"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ACCOUNTNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "ACCOUNTNAME"), New System.Data.OleDb.OleDbParameter("ACCOUNTNUMBER", System.Data.OleDb.OleDbType.[Double], 0, "ACCOUNTNUMBER"), New System.Data.OleDb.OleDbParameter("ACCOUNTTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, "ACCOUNTTYPE"), New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.[Double], 0, "CODE"), New System.Data.OleDb.OleDbParameter("CURRENTCREDIT", System.Data.OleDb.OleDbType.[Double], 0, "CURRENTCREDIT"), New System.Data.OleDb.OleDbParameter("CURRENTDEBIT", System.Data.OleDb.OleDbType.[Double], 0, "CURRENTDEBIT"), New System.Data.OleDb.OleDbParameter("FIRSTCREDIT", System.Data.OleDb.OleDbType.[Double], 0, "FIRSTCREDIT"), New System.Data.OleDb.OleDbParameter("FIRSTDEBIT", System.Data.OleDb.OleDbType.[Double], 0, "FIRSTDEBIT"), New System.Data.OleDb.OleDbParameter("GROUPACCOUNT", System.Data.OleDb.OleDbType.VarWChar, 255, "GROUPACCOUNT"), New System.Data.OleDb.OleDbParameter("NOTES", System.Data.OleDb.OleDbType.VarWChar, 0, "NOTES"), New System.Data.OleDb.OleDbParameter("PARENTACCOUNT", System.Data.OleDb.OleDbType.VarWChar, 255, "PARENTACCOUNT"), New System.Data.OleDb.OleDbParameter("REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWDATE"), New System.Data.OleDb.OleDbParameter("REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWERNAME"), New System.Data.OleDb.OleDbParameter("USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "USERNAME"), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTNUMBER", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTNUMBER", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTTYPE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ACCOUNTTYPE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNTTYPE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CODE1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CURRENTCREDIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CURRENTCREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CURRENTCREDIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CURRENTCREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CURRENTDEBIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CURRENTDEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CURRENTDEBIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CURRENTDEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_FIRSTCREDIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FIRSTCREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_FIRSTCREDIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FIRSTCREDIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_FIRSTDEBIT", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FIRSTDEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_FIRSTDEBIT1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FIRSTDEBIT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_GROUPACCOUNT", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GROUPACCOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_GROUPACCOUNT1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GROUPACCOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PARENTACCOUNT", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PARENTACCOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PARENTACCOUNT1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PARENTACCOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_USERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing)})
        '
        'frmAccounts1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(610, 428)
        Me.Controls.Add(Me.REVIEWERBUTTON)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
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
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.editACCOUNTNUMBER)
        Me.Controls.Add(Me.editCODE)
        Me.Controls.Add(Me.editFIRSTCREDIT)
        Me.Controls.Add(Me.editFIRSTDEBIT)
        Me.Controls.Add(Me.editNOTES)
        Me.Controls.Add(Me.lblACCOUNTNAME)
        Me.Controls.Add(Me.lblACCOUNTNUMBER)
        Me.Controls.Add(Me.lblACCOUNTTYPE)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblFIRSTCREDIT)
        Me.Controls.Add(Me.lblFIRSTDEBIT)
        Me.Controls.Add(Me.lblGROUPACCOUNT)
        Me.Controls.Add(Me.lblNOTES)
        Me.Controls.Add(Me.lblPARENTACCOUNT)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAccounts1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "شجرة الحسابات"
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

    Friend WithEvents lblACCOUNTNAME As System.Windows.Forms.Label
    Friend WithEvents lblACCOUNTNUMBER As System.Windows.Forms.Label
    Friend WithEvents lblACCOUNTTYPE As System.Windows.Forms.Label
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblFIRSTCREDIT As System.Windows.Forms.Label
    Friend WithEvents editACCOUNTNUMBER As System.Windows.Forms.TextBox
    Friend WithEvents editCODE As System.Windows.Forms.TextBox
    Friend WithEvents editFIRSTCREDIT As System.Windows.Forms.TextBox
    Friend WithEvents lblFIRSTDEBIT As System.Windows.Forms.Label
    Friend WithEvents lblGROUPACCOUNT As System.Windows.Forms.Label
    Friend WithEvents lblNOTES As System.Windows.Forms.Label
    Friend WithEvents lblPARENTACCOUNT As System.Windows.Forms.Label
    Friend WithEvents editFIRSTDEBIT As System.Windows.Forms.TextBox
    Friend WithEvents editNOTES As System.Windows.Forms.TextBox
    Friend WithEvents List1 As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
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
    Friend WithEvents PRINTBUTTON As PinkieControls.ButtonXP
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
End Class
