<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccounts1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblACCOUNTNAME As System.Windows.Forms.Label
    Friend WithEvents lblACCOUNTNUMBER As System.Windows.Forms.Label
    Friend WithEvents lblACCOUNTTYPE As System.Windows.Forms.Label
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblFIRSTCREDIT As System.Windows.Forms.Label
    Friend WithEvents lblFIRSTDEBIT As System.Windows.Forms.Label
    Friend WithEvents lblGROUPACCOUNT As System.Windows.Forms.Label
    Friend WithEvents lblNOTES As System.Windows.Forms.Label
    Friend WithEvents lblPARENTACCOUNT As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents REVIEWERBUTTON As System.Windows.Forms.Button
    Friend WithEvents PRINTBUTTON As System.Windows.Forms.Button
    Friend WithEvents DELETEBUTTON As System.Windows.Forms.Button
    Friend WithEvents ADDBUTTON As System.Windows.Forms.Button
    Friend WithEvents RECORDSLABEL As System.Windows.Forms.Label
    Friend WithEvents LASTBUTTON As System.Windows.Forms.Button
    Friend WithEvents PREVIOUSBUTTON As System.Windows.Forms.Button
    Friend WithEvents NEXTBUTTON As System.Windows.Forms.Button
    Friend WithEvents FIRSTBUTTON As System.Windows.Forms.Button
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT4 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT3 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT5 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT8 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT7 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT6 As System.Windows.Forms.TextBox
    Friend WithEvents BUTTONCANCEL As System.Windows.Forms.Button
    Friend WithEvents LISTBOX As System.Windows.Forms.ListBox
    Friend WithEvents EDITBUTTON As System.Windows.Forms.Button
    Friend WithEvents SAVEBUTTON As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccounts1))
        Me.lblACCOUNTNAME = New System.Windows.Forms.Label
        Me.lblACCOUNTNUMBER = New System.Windows.Forms.Label
        Me.lblACCOUNTTYPE = New System.Windows.Forms.Label
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblFIRSTCREDIT = New System.Windows.Forms.Label
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.TEXT4 = New System.Windows.Forms.TextBox
        Me.lblFIRSTDEBIT = New System.Windows.Forms.Label
        Me.lblGROUPACCOUNT = New System.Windows.Forms.Label
        Me.lblNOTES = New System.Windows.Forms.Label
        Me.lblPARENTACCOUNT = New System.Windows.Forms.Label
        Me.TEXT3 = New System.Windows.Forms.TextBox
        Me.TEXT5 = New System.Windows.Forms.TextBox
        Me.LISTBOX = New System.Windows.Forms.ListBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.TEXT8 = New System.Windows.Forms.TextBox
        Me.TEXT7 = New System.Windows.Forms.TextBox
        Me.TEXT6 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.REVIEWERBUTTON = New System.Windows.Forms.Button
        Me.PRINTBUTTON = New System.Windows.Forms.Button
        Me.DELETEBUTTON = New System.Windows.Forms.Button
        Me.ADDBUTTON = New System.Windows.Forms.Button
        Me.RECORDSLABEL = New System.Windows.Forms.Label
        Me.LASTBUTTON = New System.Windows.Forms.Button
        Me.PREVIOUSBUTTON = New System.Windows.Forms.Button
        Me.NEXTBUTTON = New System.Windows.Forms.Button
        Me.FIRSTBUTTON = New System.Windows.Forms.Button
        Me.BUTTONCANCEL = New System.Windows.Forms.Button
        Me.EDITBUTTON = New System.Windows.Forms.Button
        Me.SAVEBUTTON = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblACCOUNTNAME
        '
        Me.lblACCOUNTNAME.AutoSize = True
        Me.lblACCOUNTNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblACCOUNTNAME.ForeColor = System.Drawing.Color.Black
        Me.lblACCOUNTNAME.Location = New System.Drawing.Point(705, 61)
        Me.lblACCOUNTNAME.Name = "lblACCOUNTNAME"
        Me.lblACCOUNTNAME.Size = New System.Drawing.Size(73, 19)
        Me.lblACCOUNTNAME.TabIndex = 3
        Me.lblACCOUNTNAME.Text = "اسم الحساب"
        '
        'lblACCOUNTNUMBER
        '
        Me.lblACCOUNTNUMBER.AutoSize = True
        Me.lblACCOUNTNUMBER.BackColor = System.Drawing.Color.Transparent
        Me.lblACCOUNTNUMBER.ForeColor = System.Drawing.Color.Black
        Me.lblACCOUNTNUMBER.Location = New System.Drawing.Point(707, 35)
        Me.lblACCOUNTNUMBER.Name = "lblACCOUNTNUMBER"
        Me.lblACCOUNTNUMBER.Size = New System.Drawing.Size(71, 19)
        Me.lblACCOUNTNUMBER.TabIndex = 4
        Me.lblACCOUNTNUMBER.Text = "رقم الحساب"
        '
        'lblACCOUNTTYPE
        '
        Me.lblACCOUNTTYPE.AutoSize = True
        Me.lblACCOUNTTYPE.BackColor = System.Drawing.Color.Transparent
        Me.lblACCOUNTTYPE.ForeColor = System.Drawing.Color.Black
        Me.lblACCOUNTTYPE.Location = New System.Drawing.Point(705, 142)
        Me.lblACCOUNTTYPE.Name = "lblACCOUNTTYPE"
        Me.lblACCOUNTTYPE.Size = New System.Drawing.Size(73, 19)
        Me.lblACCOUNTTYPE.TabIndex = 5
        Me.lblACCOUNTTYPE.Text = "نوع الحساب"
        '
        'lblCODE
        '
        Me.lblCODE.AutoSize = True
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.ForeColor = System.Drawing.Color.Black
        Me.lblCODE.Location = New System.Drawing.Point(731, 9)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.Size = New System.Drawing.Size(47, 19)
        Me.lblCODE.TabIndex = 6
        Me.lblCODE.Text = "مسلسل"
        '
        'lblFIRSTCREDIT
        '
        Me.lblFIRSTCREDIT.AutoSize = True
        Me.lblFIRSTCREDIT.BackColor = System.Drawing.Color.Transparent
        Me.lblFIRSTCREDIT.ForeColor = System.Drawing.Color.Black
        Me.lblFIRSTCREDIT.Location = New System.Drawing.Point(673, 195)
        Me.lblFIRSTCREDIT.Name = "lblFIRSTCREDIT"
        Me.lblFIRSTCREDIT.Size = New System.Drawing.Size(105, 19)
        Me.lblFIRSTCREDIT.TabIndex = 7
        Me.lblFIRSTCREDIT.Text = "رصيد دائن افتتاحى"
        '
        'TEXT2
        '
        Me.TEXT2.ForeColor = System.Drawing.Color.Black
        Me.TEXT2.Location = New System.Drawing.Point(460, 32)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.Size = New System.Drawing.Size(208, 26)
        Me.TEXT2.TabIndex = 1
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT1
        '
        Me.TEXT1.Enabled = False
        Me.TEXT1.ForeColor = System.Drawing.Color.Black
        Me.TEXT1.Location = New System.Drawing.Point(460, 6)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(208, 26)
        Me.TEXT1.TabIndex = 0
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT4
        '
        Me.TEXT4.ForeColor = System.Drawing.Color.Black
        Me.TEXT4.Location = New System.Drawing.Point(460, 192)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.Size = New System.Drawing.Size(208, 26)
        Me.TEXT4.TabIndex = 7
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFIRSTDEBIT
        '
        Me.lblFIRSTDEBIT.AutoSize = True
        Me.lblFIRSTDEBIT.BackColor = System.Drawing.Color.Transparent
        Me.lblFIRSTDEBIT.ForeColor = System.Drawing.Color.Black
        Me.lblFIRSTDEBIT.Location = New System.Drawing.Point(670, 169)
        Me.lblFIRSTDEBIT.Name = "lblFIRSTDEBIT"
        Me.lblFIRSTDEBIT.Size = New System.Drawing.Size(108, 19)
        Me.lblFIRSTDEBIT.TabIndex = 13
        Me.lblFIRSTDEBIT.Text = "رصيد مدين افتتاحى"
        '
        'lblGROUPACCOUNT
        '
        Me.lblGROUPACCOUNT.AutoSize = True
        Me.lblGROUPACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblGROUPACCOUNT.ForeColor = System.Drawing.Color.Black
        Me.lblGROUPACCOUNT.Location = New System.Drawing.Point(680, 115)
        Me.lblGROUPACCOUNT.Name = "lblGROUPACCOUNT"
        Me.lblGROUPACCOUNT.Size = New System.Drawing.Size(98, 19)
        Me.lblGROUPACCOUNT.TabIndex = 14
        Me.lblGROUPACCOUNT.Text = "مجموعة الحساب"
        '
        'lblNOTES
        '
        Me.lblNOTES.AutoSize = True
        Me.lblNOTES.BackColor = System.Drawing.Color.Transparent
        Me.lblNOTES.ForeColor = System.Drawing.Color.Black
        Me.lblNOTES.Location = New System.Drawing.Point(723, 221)
        Me.lblNOTES.Name = "lblNOTES"
        Me.lblNOTES.Size = New System.Drawing.Size(55, 19)
        Me.lblNOTES.TabIndex = 15
        Me.lblNOTES.Text = "ملاحظات"
        '
        'lblPARENTACCOUNT
        '
        Me.lblPARENTACCOUNT.AutoSize = True
        Me.lblPARENTACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblPARENTACCOUNT.ForeColor = System.Drawing.Color.Black
        Me.lblPARENTACCOUNT.Location = New System.Drawing.Point(703, 88)
        Me.lblPARENTACCOUNT.Name = "lblPARENTACCOUNT"
        Me.lblPARENTACCOUNT.Size = New System.Drawing.Size(75, 19)
        Me.lblPARENTACCOUNT.TabIndex = 16
        Me.lblPARENTACCOUNT.Text = "الحساب الاب"
        '
        'TEXT3
        '
        Me.TEXT3.ForeColor = System.Drawing.Color.Black
        Me.TEXT3.Location = New System.Drawing.Point(460, 166)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.Size = New System.Drawing.Size(208, 26)
        Me.TEXT3.TabIndex = 6
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT5
        '
        Me.TEXT5.ForeColor = System.Drawing.Color.Black
        Me.TEXT5.Location = New System.Drawing.Point(460, 218)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.Size = New System.Drawing.Size(208, 26)
        Me.TEXT5.TabIndex = 8
        Me.TEXT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LISTBOX
        '
        Me.LISTBOX.BackColor = System.Drawing.Color.Pink
        Me.LISTBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LISTBOX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LISTBOX.ForeColor = System.Drawing.Color.Black
        Me.LISTBOX.ItemHeight = 19
        Me.LISTBOX.Location = New System.Drawing.Point(188, 6)
        Me.LISTBOX.Name = "LISTBOX"
        Me.LISTBOX.Size = New System.Drawing.Size(256, 308)
        Me.LISTBOX.TabIndex = 9
        '
        'ComboBox1
        '
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.Items.AddRange(New Object() {"الأصول", " أصول متداولة ", " أصول نقدية", "صندوق", " بنك - حساب جاري", " أوراق القبض", " حسابات الجرد", " مدفوعات مقدمة", " مقبوضات مستحقة", " أصول ثابتة", " بضائع جاهزة في المخزن", " قطع تبديل", " إيجار مدين مدفوع مقدماً", " مصاريف تأمين مدفوع مقدماً", "رواتب وأجور مدفوعة مقدماً", "فوائد دائنة مستحقة", "إيرادات دائنة مستحقة", "أراضي", "مباني", "أثاث", "آلات", "سيارات", "تجهيزات مكتبية", "الخصوم", "خصوم متداولة", "اجمالي موردين", "أوراق الدفع", "مدفوعات مستحقة", "مقبوضات مقدمة", "خصوم ثابتة طويلة الأمد", "حقوق الملكية", "مخصصات استهلاك الأصول الثابتة", "ايجار مدين مستحق", "مصاريف تأمين مستحق", "رواتب وأجور مستحقة", "ايرادات دائمة مقدمة", "ايجارات دائنة مقدمة", "قرض مصرف صناعي طويل", "رأس المال", " احتياطي رأسمالي", "ربح العام الحالي", "أرباح الأعوام السابقة", "محصص استهلاك المباني", "محصص استهلاك الأثاث", "محصص استهلاك  الآلات", "محصص استهلاك السيارات", "محصص استهلاك تجهيزات مكتبية", "النفقات", "تكلفة المشتريات", "مصاريف البيع والتوزيع", "مصاريف ادارية وعمومية", "الإيرادات", "ايرادات بيع البضائع", "أرباح عرضية", "ايرادات أخرى", "المتاجرة", "الأرباح والخسائر", "المشتريات", "مردودات المشتريات", "مصاريف الشراء", "مصاريف نقل المشتريات", "رسوم جمركية على المشتريات", "عمولة وكلاء الشراء", "مسموحات المشتريات", "الحسم النقدي المكتسب", "مصاريف دعاية واعلان", "مصاريف نقل المبيعات", "رواتب وأجور", "مصاريف اتصالات", "ايجار", "مصاريف ماء وكهرباء", "مصاريف ادارية وعمومية نثرية", "عبء استهلاك الأثاث", "عبء استهلاك التجهيزات المكتبية", "ايرادات البضائع", "مردودات المبيعات", "مسموحات المبيعات", "حسومات المبيعات", "الحسم النقدي الممنوح", "الحسم الكمي الممنوح", "أرباح بيع الأصول الثابتة", "فوائد بنك دائنة", "ايجارات دائنة", "مسموحات مشتريات"})
        Me.ComboBox1.Location = New System.Drawing.Point(460, 58)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(208, 27)
        Me.ComboBox1.TabIndex = 2
        '
        'ComboBox2
        '
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.Items.AddRange(New Object() {"الأصول", "أصول متداولة", "أصول نقدية", "حسابات الجرد", "مدفوعات مقدمة", "مقبوضات مستحقة", "أصول ثابتة", "الخصوم", "خصوم متداولة", "اجمالي موردين", "مدفوعات مستحقة", "مقبوضات مقدمة", "خصوم ثابتة طويلة الأمد", "حقوق الملكية", "مخصصات استهلاك الأصول الثابتة", "النفقات", "الإيرادات", "تكلفة المشتريات", "مصاريف الشراء", "مصاريف البيع والتوزيع", "مصاريف ادارية وعمومية", "ايرادات بيع البضائع", "حسومات المبيعات", "أرباح عرضية", "ايرادات أخرى", "اصول ثابتة", "اصول متداولة", "ارصدة مدينة اخرى", "حقوق الملكية", "خصوم متداولة", "ارصدة دائنة اخرى", "مصروفات", "ايرادات", "حساب اول الفترة"})
        Me.ComboBox2.Location = New System.Drawing.Point(460, 85)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(208, 27)
        Me.ComboBox2.TabIndex = 3
        '
        'ComboBox3
        '
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.Items.AddRange(New Object() {"الاصول", "الخصوم", "المصروفات", "الايرادات"})
        Me.ComboBox3.Location = New System.Drawing.Point(460, 112)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(208, 27)
        Me.ComboBox3.TabIndex = 4
        '
        'ComboBox4
        '
        Me.ComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox4.Items.AddRange(New Object() {"رئيسى", "فرعى"})
        Me.ComboBox4.Location = New System.Drawing.Point(460, 139)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(208, 27)
        Me.ComboBox4.TabIndex = 5
        '
        'TEXT8
        '
        Me.TEXT8.Enabled = False
        Me.TEXT8.ForeColor = System.Drawing.Color.Black
        Me.TEXT8.Location = New System.Drawing.Point(460, 296)
        Me.TEXT8.Name = "TEXT8"
        Me.TEXT8.Size = New System.Drawing.Size(208, 26)
        Me.TEXT8.TabIndex = 254
        Me.TEXT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT7
        '
        Me.TEXT7.Enabled = False
        Me.TEXT7.ForeColor = System.Drawing.Color.Black
        Me.TEXT7.Location = New System.Drawing.Point(460, 270)
        Me.TEXT7.Name = "TEXT7"
        Me.TEXT7.Size = New System.Drawing.Size(208, 26)
        Me.TEXT7.TabIndex = 253
        Me.TEXT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT6
        '
        Me.TEXT6.Enabled = False
        Me.TEXT6.ForeColor = System.Drawing.Color.Black
        Me.TEXT6.Location = New System.Drawing.Point(460, 244)
        Me.TEXT6.Name = "TEXT6"
        Me.TEXT6.Size = New System.Drawing.Size(208, 26)
        Me.TEXT6.TabIndex = 252
        Me.TEXT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(703, 273)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 19)
        Me.Label8.TabIndex = 257
        Me.Label8.Text = "اسم المراجع"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(690, 299)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 19)
        Me.Label7.TabIndex = 256
        Me.Label7.Text = "تاريخ المراجعة"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(697, 247)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 19)
        Me.Label6.TabIndex = 255
        Me.Label6.Text = "اسم المستخدم"
        '
        'REVIEWERBUTTON
        '
        Me.REVIEWERBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.REVIEWERBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.REVIEWERBUTTON.ForeColor = System.Drawing.Color.Black
        Me.REVIEWERBUTTON.Location = New System.Drawing.Point(188, 374)
        Me.REVIEWERBUTTON.Name = "REVIEWERBUTTON"
        Me.REVIEWERBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.REVIEWERBUTTON.TabIndex = 263
        Me.REVIEWERBUTTON.Text = "المراجع"
        Me.REVIEWERBUTTON.UseVisualStyleBackColor = False
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PRINTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRINTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PRINTBUTTON.Location = New System.Drawing.Point(260, 374)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.PRINTBUTTON.TabIndex = 262
        Me.PRINTBUTTON.Text = "طباعة"
        Me.PRINTBUTTON.UseVisualStyleBackColor = False
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.DELETEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DELETEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.DELETEBUTTON.Location = New System.Drawing.Point(332, 374)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.DELETEBUTTON.TabIndex = 261
        Me.DELETEBUTTON.Text = "حذف"
        Me.DELETEBUTTON.UseVisualStyleBackColor = False
        '
        'ADDBUTTON
        '
        Me.ADDBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.ADDBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADDBUTTON.ForeColor = System.Drawing.Color.Black
        Me.ADDBUTTON.Location = New System.Drawing.Point(620, 374)
        Me.ADDBUTTON.Name = "ADDBUTTON"
        Me.ADDBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.ADDBUTTON.TabIndex = 258
        Me.ADDBUTTON.Text = "اضافة"
        Me.ADDBUTTON.UseVisualStyleBackColor = False
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.ForeColor = System.Drawing.Color.Black
        Me.RECORDSLABEL.Location = New System.Drawing.Point(268, 334)
        Me.RECORDSLABEL.Name = "RECORDSLABEL"
        Me.RECORDSLABEL.Size = New System.Drawing.Size(176, 32)
        Me.RECORDSLABEL.TabIndex = 269
        Me.RECORDSLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LASTBUTTON
        '
        Me.LASTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.LASTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LASTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.LASTBUTTON.Location = New System.Drawing.Point(188, 334)
        Me.LASTBUTTON.Name = "LASTBUTTON"
        Me.LASTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LASTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.LASTBUTTON.TabIndex = 268
        Me.LASTBUTTON.Text = "| <"
        Me.LASTBUTTON.UseVisualStyleBackColor = False
        '
        'PREVIOUSBUTTON
        '
        Me.PREVIOUSBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PREVIOUSBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PREVIOUSBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PREVIOUSBUTTON.Location = New System.Drawing.Point(444, 334)
        Me.PREVIOUSBUTTON.Name = "PREVIOUSBUTTON"
        Me.PREVIOUSBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PREVIOUSBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.PREVIOUSBUTTON.TabIndex = 267
        Me.PREVIOUSBUTTON.Text = "> "
        Me.PREVIOUSBUTTON.UseVisualStyleBackColor = False
        '
        'NEXTBUTTON
        '
        Me.NEXTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.NEXTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NEXTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.NEXTBUTTON.Location = New System.Drawing.Point(228, 334)
        Me.NEXTBUTTON.Name = "NEXTBUTTON"
        Me.NEXTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NEXTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.NEXTBUTTON.TabIndex = 266
        Me.NEXTBUTTON.Text = " <"
        Me.NEXTBUTTON.UseVisualStyleBackColor = False
        '
        'FIRSTBUTTON
        '
        Me.FIRSTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.FIRSTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FIRSTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.FIRSTBUTTON.Location = New System.Drawing.Point(484, 334)
        Me.FIRSTBUTTON.Name = "FIRSTBUTTON"
        Me.FIRSTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FIRSTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.FIRSTBUTTON.TabIndex = 265
        Me.FIRSTBUTTON.Text = "> |"
        Me.FIRSTBUTTON.UseVisualStyleBackColor = False
        '
        'BUTTONCANCEL
        '
        Me.BUTTONCANCEL.BackColor = System.Drawing.Color.Transparent
        Me.BUTTONCANCEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUTTONCANCEL.ForeColor = System.Drawing.Color.Black
        Me.BUTTONCANCEL.Location = New System.Drawing.Point(404, 374)
        Me.BUTTONCANCEL.Name = "BUTTONCANCEL"
        Me.BUTTONCANCEL.Size = New System.Drawing.Size(72, 32)
        Me.BUTTONCANCEL.TabIndex = 271
        Me.BUTTONCANCEL.Text = "الغاء"
        Me.BUTTONCANCEL.UseVisualStyleBackColor = False
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.EDITBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EDITBUTTON.ForeColor = System.Drawing.Color.Black
        Me.EDITBUTTON.Location = New System.Drawing.Point(476, 374)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.EDITBUTTON.TabIndex = 306
        Me.EDITBUTTON.Text = "تعديل"
        Me.EDITBUTTON.UseVisualStyleBackColor = False
        '
        'SAVEBUTTON
        '
        Me.SAVEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.SAVEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SAVEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.SAVEBUTTON.Location = New System.Drawing.Point(548, 374)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.SAVEBUTTON.TabIndex = 305
        Me.SAVEBUTTON.Text = "حفظ "
        Me.SAVEBUTTON.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Pink
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.ComboBox5)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(188, 414)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(592, 104)
        Me.GroupBox1.TabIndex = 320
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "استعلام عن حساب"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(497, 65)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton2.Size = New System.Drawing.Size(89, 23)
        Me.RadioButton2.TabIndex = 243
        Me.RadioButton2.Text = "عرض الكل "
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(465, 25)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton1.Size = New System.Drawing.Size(121, 23)
        Me.RadioButton1.TabIndex = 242
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "بيانات حساب واحد"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox5.Location = New System.Drawing.Point(6, 25)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox5.Size = New System.Drawing.Size(344, 27)
        Me.ComboBox5.TabIndex = 0
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.Pink
        Me.TreeView1.ForeColor = System.Drawing.Color.Black
        Me.TreeView1.Location = New System.Drawing.Point(12, 6)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(170, 512)
        Me.TreeView1.TabIndex = 321
        '
        'frmAccounts1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(790, 530)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.EDITBUTTON)
        Me.Controls.Add(Me.SAVEBUTTON)
        Me.Controls.Add(Me.BUTTONCANCEL)
        Me.Controls.Add(Me.RECORDSLABEL)
        Me.Controls.Add(Me.LASTBUTTON)
        Me.Controls.Add(Me.PREVIOUSBUTTON)
        Me.Controls.Add(Me.NEXTBUTTON)
        Me.Controls.Add(Me.FIRSTBUTTON)
        Me.Controls.Add(Me.REVIEWERBUTTON)
        Me.Controls.Add(Me.PRINTBUTTON)
        Me.Controls.Add(Me.DELETEBUTTON)
        Me.Controls.Add(Me.ADDBUTTON)
        Me.Controls.Add(Me.TEXT8)
        Me.Controls.Add(Me.TEXT7)
        Me.Controls.Add(Me.TEXT6)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.LISTBOX)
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
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAccounts1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "شجرة الحسابات"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
