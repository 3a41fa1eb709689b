<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssets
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssets))
        Me.lblAMOUNT = New System.Windows.Forms.Label
        Me.lblASSETDATE = New System.Windows.Forms.Label
        Me.lblASSETNAME = New System.Windows.Forms.Label
        Me.lblASSETTYPE = New System.Windows.Forms.Label
        Me.TEXT3 = New System.Windows.Forms.TextBox
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblLOSSPERCENT = New System.Windows.Forms.Label
        Me.lblNETAMOUNT = New System.Windows.Forms.Label
        Me.lblNOTES = New System.Windows.Forms.Label
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.TEXT4 = New System.Windows.Forms.TextBox
        Me.TEXT5 = New System.Windows.Forms.TextBox
        Me.TEXT6 = New System.Windows.Forms.TextBox
        Me.LISTBOX = New System.Windows.Forms.ListBox
        Me.DATETIMEPICKER = New System.Windows.Forms.DateTimePicker
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TEXT9 = New System.Windows.Forms.TextBox
        Me.TEXT8 = New System.Windows.Forms.TextBox
        Me.TEXT7 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.RECORDSLABEL = New System.Windows.Forms.Label
        Me.LASTBUTTON = New System.Windows.Forms.Button
        Me.PREVIOUSBUTTON = New System.Windows.Forms.Button
        Me.NEXTBUTTON = New System.Windows.Forms.Button
        Me.FIRSTBUTTON = New System.Windows.Forms.Button
        Me.REVIEWERBUTTON = New System.Windows.Forms.Button
        Me.PRINTBUTTON = New System.Windows.Forms.Button
        Me.DELETEBUTTON = New System.Windows.Forms.Button
        Me.ADDBUTTON = New System.Windows.Forms.Button
        Me.BUTTONCANCEL = New System.Windows.Forms.Button
        Me.EDITBUTTON = New System.Windows.Forms.Button
        Me.SAVEBUTTON = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAMOUNT
        '
        Me.lblAMOUNT.AutoSize = True
        Me.lblAMOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblAMOUNT.ForeColor = System.Drawing.Color.Black
        Me.lblAMOUNT.Location = New System.Drawing.Point(523, 116)
        Me.lblAMOUNT.Name = "lblAMOUNT"
        Me.lblAMOUNT.Size = New System.Drawing.Size(83, 19)
        Me.lblAMOUNT.TabIndex = 3
        Me.lblAMOUNT.Text = "القيمة الاصلية"
        '
        'lblASSETDATE
        '
        Me.lblASSETDATE.AutoSize = True
        Me.lblASSETDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblASSETDATE.ForeColor = System.Drawing.Color.Black
        Me.lblASSETDATE.Location = New System.Drawing.Point(528, 91)
        Me.lblASSETDATE.Name = "lblASSETDATE"
        Me.lblASSETDATE.Size = New System.Drawing.Size(78, 19)
        Me.lblASSETDATE.TabIndex = 4
        Me.lblASSETDATE.Text = "تاريخ الشراء"
        '
        'lblASSETNAME
        '
        Me.lblASSETNAME.AutoSize = True
        Me.lblASSETNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblASSETNAME.ForeColor = System.Drawing.Color.Black
        Me.lblASSETNAME.Location = New System.Drawing.Point(566, 37)
        Me.lblASSETNAME.Name = "lblASSETNAME"
        Me.lblASSETNAME.Size = New System.Drawing.Size(40, 19)
        Me.lblASSETNAME.TabIndex = 5
        Me.lblASSETNAME.Text = "الاصل"
        '
        'lblASSETTYPE
        '
        Me.lblASSETTYPE.AutoSize = True
        Me.lblASSETTYPE.BackColor = System.Drawing.Color.Transparent
        Me.lblASSETTYPE.ForeColor = System.Drawing.Color.Black
        Me.lblASSETTYPE.Location = New System.Drawing.Point(542, 63)
        Me.lblASSETTYPE.Name = "lblASSETTYPE"
        Me.lblASSETTYPE.Size = New System.Drawing.Size(64, 19)
        Me.lblASSETTYPE.TabIndex = 6
        Me.lblASSETTYPE.Text = "نوع الاصل"
        '
        'TEXT3
        '
        Me.TEXT3.Location = New System.Drawing.Point(248, 113)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.Size = New System.Drawing.Size(248, 26)
        Me.TEXT3.TabIndex = 4
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT2
        '
        Me.TEXT2.Location = New System.Drawing.Point(248, 34)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.Size = New System.Drawing.Size(248, 26)
        Me.TEXT2.TabIndex = 1
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCODE
        '
        Me.lblCODE.AutoSize = True
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.ForeColor = System.Drawing.Color.Black
        Me.lblCODE.Location = New System.Drawing.Point(559, 11)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.Size = New System.Drawing.Size(47, 19)
        Me.lblCODE.TabIndex = 11
        Me.lblCODE.Text = "مسلسل"
        '
        'lblLOSSPERCENT
        '
        Me.lblLOSSPERCENT.AutoSize = True
        Me.lblLOSSPERCENT.BackColor = System.Drawing.Color.Transparent
        Me.lblLOSSPERCENT.ForeColor = System.Drawing.Color.Black
        Me.lblLOSSPERCENT.Location = New System.Drawing.Point(530, 142)
        Me.lblLOSSPERCENT.Name = "lblLOSSPERCENT"
        Me.lblLOSSPERCENT.Size = New System.Drawing.Size(76, 19)
        Me.lblLOSSPERCENT.TabIndex = 12
        Me.lblLOSSPERCENT.Text = "نسبة الاهلاك"
        '
        'lblNETAMOUNT
        '
        Me.lblNETAMOUNT.AutoSize = True
        Me.lblNETAMOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblNETAMOUNT.ForeColor = System.Drawing.Color.Black
        Me.lblNETAMOUNT.Location = New System.Drawing.Point(532, 168)
        Me.lblNETAMOUNT.Name = "lblNETAMOUNT"
        Me.lblNETAMOUNT.Size = New System.Drawing.Size(74, 19)
        Me.lblNETAMOUNT.TabIndex = 13
        Me.lblNETAMOUNT.Text = "صافى القيمة"
        '
        'lblNOTES
        '
        Me.lblNOTES.AutoSize = True
        Me.lblNOTES.BackColor = System.Drawing.Color.Transparent
        Me.lblNOTES.ForeColor = System.Drawing.Color.Black
        Me.lblNOTES.Location = New System.Drawing.Point(551, 194)
        Me.lblNOTES.Name = "lblNOTES"
        Me.lblNOTES.Size = New System.Drawing.Size(55, 19)
        Me.lblNOTES.TabIndex = 14
        Me.lblNOTES.Text = "ملاحظات"
        '
        'TEXT1
        '
        Me.TEXT1.Enabled = False
        Me.TEXT1.Location = New System.Drawing.Point(248, 8)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(248, 26)
        Me.TEXT1.TabIndex = 0
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT4
        '
        Me.TEXT4.Location = New System.Drawing.Point(248, 139)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.Size = New System.Drawing.Size(248, 26)
        Me.TEXT4.TabIndex = 5
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT5
        '
        Me.TEXT5.Enabled = False
        Me.TEXT5.Location = New System.Drawing.Point(248, 165)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.Size = New System.Drawing.Size(248, 26)
        Me.TEXT5.TabIndex = 6
        Me.TEXT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT6
        '
        Me.TEXT6.Location = New System.Drawing.Point(248, 191)
        Me.TEXT6.Name = "TEXT6"
        Me.TEXT6.Size = New System.Drawing.Size(248, 26)
        Me.TEXT6.TabIndex = 7
        Me.TEXT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LISTBOX
        '
        Me.LISTBOX.BackColor = System.Drawing.Color.Pink
        Me.LISTBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LISTBOX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LISTBOX.ForeColor = System.Drawing.Color.Black
        Me.LISTBOX.ItemHeight = 19
        Me.LISTBOX.Location = New System.Drawing.Point(8, 8)
        Me.LISTBOX.Name = "LISTBOX"
        Me.LISTBOX.Size = New System.Drawing.Size(224, 289)
        Me.LISTBOX.TabIndex = 8
        '
        'DATETIMEPICKER
        '
        Me.DATETIMEPICKER.Checked = False
        Me.DATETIMEPICKER.CustomFormat = "yyyy/MM/dd"
        Me.DATETIMEPICKER.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DATETIMEPICKER.Location = New System.Drawing.Point(248, 87)
        Me.DATETIMEPICKER.Name = "DATETIMEPICKER"
        Me.DATETIMEPICKER.Size = New System.Drawing.Size(248, 26)
        Me.DATETIMEPICKER.TabIndex = 3
        Me.DATETIMEPICKER.Value = New Date(2005, 4, 8, 0, 0, 0, 0)
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"عقارات", "اراضى", "سيارات", "اثاث", "معدات", "ماكينات", "آخرى"})
        Me.ComboBox1.Location = New System.Drawing.Point(248, 60)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(248, 27)
        Me.ComboBox1.TabIndex = 2
        '
        'TEXT9
        '
        Me.TEXT9.Enabled = False
        Me.TEXT9.Location = New System.Drawing.Point(248, 269)
        Me.TEXT9.Name = "TEXT9"
        Me.TEXT9.Size = New System.Drawing.Size(248, 26)
        Me.TEXT9.TabIndex = 10
        Me.TEXT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT8
        '
        Me.TEXT8.Enabled = False
        Me.TEXT8.Location = New System.Drawing.Point(248, 243)
        Me.TEXT8.Name = "TEXT8"
        Me.TEXT8.Size = New System.Drawing.Size(248, 26)
        Me.TEXT8.TabIndex = 9
        Me.TEXT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT7
        '
        Me.TEXT7.Enabled = False
        Me.TEXT7.Location = New System.Drawing.Point(248, 217)
        Me.TEXT7.Name = "TEXT7"
        Me.TEXT7.Size = New System.Drawing.Size(248, 26)
        Me.TEXT7.TabIndex = 8
        Me.TEXT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(531, 246)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 19)
        Me.Label8.TabIndex = 243
        Me.Label8.Text = "اسم المراجع"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(518, 272)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 19)
        Me.Label7.TabIndex = 242
        Me.Label7.Text = "تاريخ المراجعة"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(525, 220)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 19)
        Me.Label6.TabIndex = 241
        Me.Label6.Text = "اسم المستخدم"
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.ForeColor = System.Drawing.Color.Black
        Me.RECORDSLABEL.Location = New System.Drawing.Point(88, 304)
        Me.RECORDSLABEL.Name = "RECORDSLABEL"
        Me.RECORDSLABEL.Size = New System.Drawing.Size(176, 32)
        Me.RECORDSLABEL.TabIndex = 280
        Me.RECORDSLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LASTBUTTON
        '
        Me.LASTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.LASTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LASTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.LASTBUTTON.Location = New System.Drawing.Point(8, 304)
        Me.LASTBUTTON.Name = "LASTBUTTON"
        Me.LASTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LASTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.LASTBUTTON.TabIndex = 279
        Me.LASTBUTTON.Text = "| <"
        Me.LASTBUTTON.UseVisualStyleBackColor = False
        '
        'PREVIOUSBUTTON
        '
        Me.PREVIOUSBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PREVIOUSBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PREVIOUSBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PREVIOUSBUTTON.Location = New System.Drawing.Point(264, 304)
        Me.PREVIOUSBUTTON.Name = "PREVIOUSBUTTON"
        Me.PREVIOUSBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PREVIOUSBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.PREVIOUSBUTTON.TabIndex = 278
        Me.PREVIOUSBUTTON.Text = "> "
        Me.PREVIOUSBUTTON.UseVisualStyleBackColor = False
        '
        'NEXTBUTTON
        '
        Me.NEXTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.NEXTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NEXTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.NEXTBUTTON.Location = New System.Drawing.Point(48, 304)
        Me.NEXTBUTTON.Name = "NEXTBUTTON"
        Me.NEXTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NEXTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.NEXTBUTTON.TabIndex = 277
        Me.NEXTBUTTON.Text = " <"
        Me.NEXTBUTTON.UseVisualStyleBackColor = False
        '
        'FIRSTBUTTON
        '
        Me.FIRSTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.FIRSTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FIRSTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.FIRSTBUTTON.Location = New System.Drawing.Point(304, 304)
        Me.FIRSTBUTTON.Name = "FIRSTBUTTON"
        Me.FIRSTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FIRSTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.FIRSTBUTTON.TabIndex = 276
        Me.FIRSTBUTTON.Text = "> |"
        Me.FIRSTBUTTON.UseVisualStyleBackColor = False
        '
        'REVIEWERBUTTON
        '
        Me.REVIEWERBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.REVIEWERBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.REVIEWERBUTTON.ForeColor = System.Drawing.Color.Black
        Me.REVIEWERBUTTON.Location = New System.Drawing.Point(8, 344)
        Me.REVIEWERBUTTON.Name = "REVIEWERBUTTON"
        Me.REVIEWERBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.REVIEWERBUTTON.TabIndex = 275
        Me.REVIEWERBUTTON.Text = "المراجع"
        Me.REVIEWERBUTTON.UseVisualStyleBackColor = False
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PRINTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRINTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PRINTBUTTON.Location = New System.Drawing.Point(80, 344)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.PRINTBUTTON.TabIndex = 274
        Me.PRINTBUTTON.Text = "طباعة"
        Me.PRINTBUTTON.UseVisualStyleBackColor = False
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.DELETEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DELETEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.DELETEBUTTON.Location = New System.Drawing.Point(152, 344)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.DELETEBUTTON.TabIndex = 273
        Me.DELETEBUTTON.Text = "حذف"
        Me.DELETEBUTTON.UseVisualStyleBackColor = False
        '
        'ADDBUTTON
        '
        Me.ADDBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.ADDBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADDBUTTON.ForeColor = System.Drawing.Color.Black
        Me.ADDBUTTON.Location = New System.Drawing.Point(440, 344)
        Me.ADDBUTTON.Name = "ADDBUTTON"
        Me.ADDBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.ADDBUTTON.TabIndex = 270
        Me.ADDBUTTON.Text = "اضافة"
        Me.ADDBUTTON.UseVisualStyleBackColor = False
        '
        'BUTTONCANCEL
        '
        Me.BUTTONCANCEL.BackColor = System.Drawing.Color.Transparent
        Me.BUTTONCANCEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUTTONCANCEL.ForeColor = System.Drawing.Color.Black
        Me.BUTTONCANCEL.Location = New System.Drawing.Point(224, 344)
        Me.BUTTONCANCEL.Name = "BUTTONCANCEL"
        Me.BUTTONCANCEL.Size = New System.Drawing.Size(72, 32)
        Me.BUTTONCANCEL.TabIndex = 282
        Me.BUTTONCANCEL.Text = "الغاء"
        Me.BUTTONCANCEL.UseVisualStyleBackColor = False
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.EDITBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EDITBUTTON.ForeColor = System.Drawing.Color.Black
        Me.EDITBUTTON.Location = New System.Drawing.Point(296, 344)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.EDITBUTTON.TabIndex = 314
        Me.EDITBUTTON.Text = "تعديل"
        Me.EDITBUTTON.UseVisualStyleBackColor = False
        '
        'SAVEBUTTON
        '
        Me.SAVEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.SAVEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SAVEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.SAVEBUTTON.Location = New System.Drawing.Point(368, 344)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.SAVEBUTTON.TabIndex = 313
        Me.SAVEBUTTON.Text = "حفظ "
        Me.SAVEBUTTON.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Pink
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(8, 392)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(592, 112)
        Me.GroupBox1.TabIndex = 315
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "استعلام عن اصل"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Checked = False
        Me.DateTimePicker2.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(8, 67)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowCheckBox = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 26)
        Me.DateTimePicker2.TabIndex = 249
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Checked = False
        Me.DateTimePicker3.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(8, 27)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.ShowCheckBox = True
        Me.DateTimePicker3.Size = New System.Drawing.Size(200, 26)
        Me.DateTimePicker3.TabIndex = 248
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Checked = False
        Me.DateTimePicker1.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(8, 24)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowCheckBox = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 26)
        Me.DateTimePicker1.TabIndex = 248
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(216, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 19)
        Me.Label1.TabIndex = 250
        Me.Label1.Text = "من"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(216, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 19)
        Me.Label3.TabIndex = 251
        Me.Label3.Text = "الى"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(454, 67)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton2.Size = New System.Drawing.Size(132, 23)
        Me.RadioButton2.TabIndex = 243
        Me.RadioButton2.Text = "عرض الكل والتاريخ"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(457, 27)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton1.Size = New System.Drawing.Size(129, 23)
        Me.RadioButton1.TabIndex = 242
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "اسم الاصل والتاريخ"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox2.Location = New System.Drawing.Point(256, 27)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox2.Size = New System.Drawing.Size(176, 27)
        Me.ComboBox2.TabIndex = 0
        '
        'frmAssets
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(618, 516)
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
        Me.Controls.Add(Me.TEXT9)
        Me.Controls.Add(Me.TEXT8)
        Me.Controls.Add(Me.TEXT7)
        Me.Controls.Add(Me.DATETIMEPICKER)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.TEXT6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.LISTBOX)
        Me.Controls.Add(Me.lblAMOUNT)
        Me.Controls.Add(Me.lblASSETDATE)
        Me.Controls.Add(Me.lblASSETNAME)
        Me.Controls.Add(Me.lblASSETTYPE)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblLOSSPERCENT)
        Me.Controls.Add(Me.lblNETAMOUNT)
        Me.Controls.Add(Me.lblNOTES)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAssets"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الاصول"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblAMOUNT As System.Windows.Forms.Label
    Friend WithEvents lblASSETDATE As System.Windows.Forms.Label
    Friend WithEvents lblASSETNAME As System.Windows.Forms.Label
    Friend WithEvents lblASSETTYPE As System.Windows.Forms.Label
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblLOSSPERCENT As System.Windows.Forms.Label
    Friend WithEvents lblNETAMOUNT As System.Windows.Forms.Label
    Friend WithEvents lblNOTES As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RECORDSLABEL As System.Windows.Forms.Label
    Friend WithEvents LASTBUTTON As System.Windows.Forms.Button
    Friend WithEvents PREVIOUSBUTTON As System.Windows.Forms.Button
    Friend WithEvents NEXTBUTTON As System.Windows.Forms.Button
    Friend WithEvents FIRSTBUTTON As System.Windows.Forms.Button
    Friend WithEvents REVIEWERBUTTON As System.Windows.Forms.Button
    Friend WithEvents PRINTBUTTON As System.Windows.Forms.Button
    Friend WithEvents DELETEBUTTON As System.Windows.Forms.Button
    Friend WithEvents ADDBUTTON As System.Windows.Forms.Button
    Friend WithEvents TEXT3 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT4 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT5 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT6 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT9 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT8 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT7 As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPICKER As System.Windows.Forms.DateTimePicker
    Friend WithEvents BUTTONCANCEL As System.Windows.Forms.Button
    Friend WithEvents LISTBOX As System.Windows.Forms.ListBox
    Friend WithEvents EDITBUTTON As System.Windows.Forms.Button
    Friend WithEvents SAVEBUTTON As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
