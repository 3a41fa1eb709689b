Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccounts2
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccounts2))
        Me.lblCODE = New System.Windows.Forms.Label
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.lblTRANSDATE = New System.Windows.Forms.Label
        Me.lblTRANSNUMBER = New System.Windows.Forms.Label
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.DATETIMEPICKER = New System.Windows.Forms.DateTimePicker
        Me.TEXT8 = New System.Windows.Forms.TextBox
        Me.TEXT7 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TEXT6 = New System.Windows.Forms.TextBox
        Me.TEXT5 = New System.Windows.Forms.TextBox
        Me.TEXT4 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TEXT3 = New System.Windows.Forms.TextBox
        Me.lblNOTES = New System.Windows.Forms.Label
        Me.RECORDSLABEL = New System.Windows.Forms.Label
        Me.LASTBUTTON = New System.Windows.Forms.Button
        Me.PREVIOUSBUTTON = New System.Windows.Forms.Button
        Me.NEXTBUTTON = New System.Windows.Forms.Button
        Me.FIRSTBUTTON = New System.Windows.Forms.Button
        Me.REVIEWERBUTTON = New System.Windows.Forms.Button
        Me.PRINTBUTTON = New System.Windows.Forms.Button
        Me.DELETEBUTTON = New System.Windows.Forms.Button
        Me.SAVEBUTTON = New System.Windows.Forms.Button
        Me.ADDBUTTON = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.EDITBUTTON = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.MOVD2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MOVD3 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MOVD4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MOVD5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MOVD6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MOVD7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lblCODE.AutoSize = True
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.ForeColor = System.Drawing.Color.Black
        Me.lblCODE.Location = New System.Drawing.Point(737, 11)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.Size = New System.Drawing.Size(47, 19)
        Me.lblCODE.TabIndex = 3
        Me.lblCODE.Text = "مسلسل"
        Me.TEXT1.Enabled = False
        Me.TEXT1.ForeColor = System.Drawing.Color.Black
        Me.TEXT1.Location = New System.Drawing.Point(436, 8)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(248, 26)
        Me.TEXT1.TabIndex = 0
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblTRANSDATE.AutoSize = True
        Me.lblTRANSDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblTRANSDATE.ForeColor = System.Drawing.Color.Black
        Me.lblTRANSDATE.Location = New System.Drawing.Point(739, 64)
        Me.lblTRANSDATE.Name = "lblTRANSDATE"
        Me.lblTRANSDATE.Size = New System.Drawing.Size(45, 19)
        Me.lblTRANSDATE.TabIndex = 7
        Me.lblTRANSDATE.Text = "التاريخ"
        Me.lblTRANSNUMBER.AutoSize = True
        Me.lblTRANSNUMBER.BackColor = System.Drawing.Color.Transparent
        Me.lblTRANSNUMBER.ForeColor = System.Drawing.Color.Black
        Me.lblTRANSNUMBER.Location = New System.Drawing.Point(731, 37)
        Me.lblTRANSNUMBER.Name = "lblTRANSNUMBER"
        Me.lblTRANSNUMBER.Size = New System.Drawing.Size(53, 19)
        Me.lblTRANSNUMBER.TabIndex = 8
        Me.lblTRANSNUMBER.Text = "رقم القيد"
        Me.TEXT2.ForeColor = System.Drawing.Color.Black
        Me.TEXT2.Location = New System.Drawing.Point(436, 34)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.Size = New System.Drawing.Size(248, 26)
        Me.TEXT2.TabIndex = 1
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DATETIMEPICKER.Checked = False
        Me.DATETIMEPICKER.CustomFormat = "yyyy/MM/dd"
        Me.DATETIMEPICKER.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DATETIMEPICKER.Location = New System.Drawing.Point(436, 60)
        Me.DATETIMEPICKER.Name = "DATETIMEPICKER"
        Me.DATETIMEPICKER.Size = New System.Drawing.Size(248, 26)
        Me.DATETIMEPICKER.TabIndex = 2
        Me.TEXT8.Enabled = False
        Me.TEXT8.ForeColor = System.Drawing.Color.Black
        Me.TEXT8.Location = New System.Drawing.Point(497, 346)
        Me.TEXT8.Name = "TEXT8"
        Me.TEXT8.Size = New System.Drawing.Size(200, 26)
        Me.TEXT8.TabIndex = 185
        Me.TEXT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TEXT7.Enabled = False
        Me.TEXT7.ForeColor = System.Drawing.Color.Black
        Me.TEXT7.Location = New System.Drawing.Point(497, 320)
        Me.TEXT7.Name = "TEXT7"
        Me.TEXT7.Size = New System.Drawing.Size(200, 26)
        Me.TEXT7.TabIndex = 184
        Me.TEXT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(713, 349)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 19)
        Me.Label2.TabIndex = 187
        Me.Label2.Text = "اجمالى دائن"
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(710, 323)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 19)
        Me.Label1.TabIndex = 186
        Me.Label1.Text = "اجمالى مدين"
        Me.TEXT6.Enabled = False
        Me.TEXT6.ForeColor = System.Drawing.Color.Black
        Me.TEXT6.Location = New System.Drawing.Point(12, 60)
        Me.TEXT6.Name = "TEXT6"
        Me.TEXT6.Size = New System.Drawing.Size(248, 26)
        Me.TEXT6.TabIndex = 247
        Me.TEXT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TEXT5.Enabled = False
        Me.TEXT5.ForeColor = System.Drawing.Color.Black
        Me.TEXT5.Location = New System.Drawing.Point(12, 34)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.Size = New System.Drawing.Size(248, 26)
        Me.TEXT5.TabIndex = 246
        Me.TEXT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TEXT4.Enabled = False
        Me.TEXT4.ForeColor = System.Drawing.Color.Black
        Me.TEXT4.Location = New System.Drawing.Point(12, 8)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.Size = New System.Drawing.Size(248, 26)
        Me.TEXT4.TabIndex = 245
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(288, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 19)
        Me.Label8.TabIndex = 250
        Me.Label8.Text = "اسم المراجع"
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(275, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 19)
        Me.Label7.TabIndex = 249
        Me.Label7.Text = "تاريخ المراجعة"
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(282, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 19)
        Me.Label6.TabIndex = 248
        Me.Label6.Text = "اسم المستخدم"
        Me.TEXT3.ForeColor = System.Drawing.Color.Black
        Me.TEXT3.Location = New System.Drawing.Point(436, 86)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.Size = New System.Drawing.Size(248, 26)
        Me.TEXT3.TabIndex = 3
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblNOTES.AutoSize = True
        Me.lblNOTES.BackColor = System.Drawing.Color.Transparent
        Me.lblNOTES.ForeColor = System.Drawing.Color.Black
        Me.lblNOTES.Location = New System.Drawing.Point(728, 89)
        Me.lblNOTES.Name = "lblNOTES"
        Me.lblNOTES.Size = New System.Drawing.Size(56, 19)
        Me.lblNOTES.TabIndex = 253
        Me.lblNOTES.Text = "بيان القيد"
        Me.lblNOTES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.ForeColor = System.Drawing.Color.Black
        Me.RECORDSLABEL.Location = New System.Drawing.Point(91, 322)
        Me.RECORDSLABEL.Name = "RECORDSLABEL"
        Me.RECORDSLABEL.Size = New System.Drawing.Size(176, 32)
        Me.RECORDSLABEL.TabIndex = 280
        Me.RECORDSLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LASTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.LASTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LASTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.LASTBUTTON.Location = New System.Drawing.Point(11, 322)
        Me.LASTBUTTON.Name = "LASTBUTTON"
        Me.LASTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LASTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.LASTBUTTON.TabIndex = 279
        Me.LASTBUTTON.Text = "| <"
        Me.LASTBUTTON.UseVisualStyleBackColor = False
        Me.PREVIOUSBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PREVIOUSBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PREVIOUSBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PREVIOUSBUTTON.Location = New System.Drawing.Point(267, 322)
        Me.PREVIOUSBUTTON.Name = "PREVIOUSBUTTON"
        Me.PREVIOUSBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PREVIOUSBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.PREVIOUSBUTTON.TabIndex = 278
        Me.PREVIOUSBUTTON.Text = "> "
        Me.PREVIOUSBUTTON.UseVisualStyleBackColor = False
        Me.NEXTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.NEXTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NEXTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.NEXTBUTTON.Location = New System.Drawing.Point(51, 322)
        Me.NEXTBUTTON.Name = "NEXTBUTTON"
        Me.NEXTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NEXTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.NEXTBUTTON.TabIndex = 277
        Me.NEXTBUTTON.Text = " <"
        Me.NEXTBUTTON.UseVisualStyleBackColor = False
        Me.FIRSTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.FIRSTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FIRSTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.FIRSTBUTTON.Location = New System.Drawing.Point(307, 322)
        Me.FIRSTBUTTON.Name = "FIRSTBUTTON"
        Me.FIRSTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FIRSTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.FIRSTBUTTON.TabIndex = 276
        Me.FIRSTBUTTON.Text = "> |"
        Me.FIRSTBUTTON.UseVisualStyleBackColor = False
        Me.REVIEWERBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.REVIEWERBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.REVIEWERBUTTON.ForeColor = System.Drawing.Color.Black
        Me.REVIEWERBUTTON.Location = New System.Drawing.Point(11, 362)
        Me.REVIEWERBUTTON.Name = "REVIEWERBUTTON"
        Me.REVIEWERBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.REVIEWERBUTTON.TabIndex = 275
        Me.REVIEWERBUTTON.Text = "المراجع"
        Me.REVIEWERBUTTON.UseVisualStyleBackColor = False
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PRINTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRINTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PRINTBUTTON.Location = New System.Drawing.Point(83, 362)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.PRINTBUTTON.TabIndex = 274
        Me.PRINTBUTTON.Text = "طباعة"
        Me.PRINTBUTTON.UseVisualStyleBackColor = False
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.DELETEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DELETEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.DELETEBUTTON.Location = New System.Drawing.Point(155, 362)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.DELETEBUTTON.TabIndex = 273
        Me.DELETEBUTTON.Text = "حذف"
        Me.DELETEBUTTON.UseVisualStyleBackColor = False
        Me.SAVEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.SAVEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SAVEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.SAVEBUTTON.Location = New System.Drawing.Point(299, 362)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.SAVEBUTTON.TabIndex = 271
        Me.SAVEBUTTON.Text = "حفظ "
        Me.SAVEBUTTON.UseVisualStyleBackColor = False
        Me.ADDBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.ADDBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADDBUTTON.ForeColor = System.Drawing.Color.Black
        Me.ADDBUTTON.Location = New System.Drawing.Point(371, 362)
        Me.ADDBUTTON.Name = "ADDBUTTON"
        Me.ADDBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.ADDBUTTON.TabIndex = 270
        Me.ADDBUTTON.Text = "اضافة"
        Me.ADDBUTTON.UseVisualStyleBackColor = False
        Me.GroupBox1.BackColor = System.Drawing.Color.Pink
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(11, 400)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(769, 112)
        Me.GroupBox1.TabIndex = 281
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "استعلام عن قيد"
        Me.DateTimePicker2.Checked = False
        Me.DateTimePicker2.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(16, 71)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowCheckBox = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(224, 26)
        Me.DateTimePicker2.TabIndex = 245
        Me.DateTimePicker1.Checked = False
        Me.DateTimePicker1.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(16, 32)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowCheckBox = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(224, 26)
        Me.DateTimePicker1.TabIndex = 244
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(248, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 19)
        Me.Label3.TabIndex = 247
        Me.Label3.Text = "الى"
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(248, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 19)
        Me.Label5.TabIndex = 246
        Me.Label5.Text = "من"
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(629, 74)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(132, 23)
        Me.RadioButton2.TabIndex = 243
        Me.RadioButton2.Text = "عرض الكل والتاريخ"
        Me.RadioButton2.UseVisualStyleBackColor = False
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(643, 32)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(118, 23)
        Me.RadioButton1.TabIndex = 242
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "رقم القيد والتاريخ"
        Me.RadioButton1.UseVisualStyleBackColor = False
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(505, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "رقم القيد"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ComboBox3.Location = New System.Drawing.Point(339, 31)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 27)
        Me.ComboBox3.TabIndex = 0
        Me.EDITBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.EDITBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EDITBUTTON.ForeColor = System.Drawing.Color.Black
        Me.EDITBUTTON.Location = New System.Drawing.Point(227, 362)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.EDITBUTTON.TabIndex = 315
        Me.EDITBUTTON.Text = "تعديل"
        Me.EDITBUTTON.UseVisualStyleBackColor = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MOVD2, Me.MOVD3, Me.MOVD4, Me.MOVD5, Me.MOVD6, Me.MOVD7, Me.Column1, Me.Column2})
        Me.DataGridView1.Location = New System.Drawing.Point(11, 123)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(769, 186)
        Me.DataGridView1.TabIndex = 316
        Me.MOVD2.DataPropertyName = "MOVD2"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.MOVD2.DefaultCellStyle = DataGridViewCellStyle1
        Me.MOVD2.HeaderText = "مسلسل"
        Me.MOVD2.Name = "MOVD2"
        Me.MOVD3.DataPropertyName = "MOVD3"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.MOVD3.DefaultCellStyle = DataGridViewCellStyle2
        Me.MOVD3.HeaderText = "اسم الحساب"
        Me.MOVD3.Name = "MOVD3"
        Me.MOVD3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MOVD3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.MOVD3.Width = 200
        Me.MOVD4.DataPropertyName = "MOVD4"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.MOVD4.DefaultCellStyle = DataGridViewCellStyle3
        Me.MOVD4.HeaderText = "رقم الحساب"
        Me.MOVD4.Name = "MOVD4"
        Me.MOVD5.DataPropertyName = "MOVD5"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = "0"
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.MOVD5.DefaultCellStyle = DataGridViewCellStyle4
        Me.MOVD5.HeaderText = "مدين"
        Me.MOVD5.Name = "MOVD5"
        Me.MOVD5.Width = 150
        Me.MOVD6.DataPropertyName = "MOVD6"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = "0"
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.MOVD6.DefaultCellStyle = DataGridViewCellStyle5
        Me.MOVD6.HeaderText = "دائن"
        Me.MOVD6.Name = "MOVD6"
        Me.MOVD6.Width = 150
        Me.MOVD7.DataPropertyName = "MOVD7"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.MOVD7.DefaultCellStyle = DataGridViewCellStyle6
        Me.MOVD7.HeaderText = "بيان الحركه"
        Me.MOVD7.Name = "MOVD7"
        Me.MOVD7.Width = 400
        Me.Column1.DataPropertyName = "MOVD1"
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.Visible = False
        Me.Column2.DataPropertyName = "MOV2"
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.Visible = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(792, 532)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.EDITBUTTON)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RECORDSLABEL)
        Me.Controls.Add(Me.LASTBUTTON)
        Me.Controls.Add(Me.PREVIOUSBUTTON)
        Me.Controls.Add(Me.NEXTBUTTON)
        Me.Controls.Add(Me.FIRSTBUTTON)
        Me.Controls.Add(Me.REVIEWERBUTTON)
        Me.Controls.Add(Me.PRINTBUTTON)
        Me.Controls.Add(Me.DELETEBUTTON)
        Me.Controls.Add(Me.SAVEBUTTON)
        Me.Controls.Add(Me.ADDBUTTON)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.TEXT6)
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.TEXT8)
        Me.Controls.Add(Me.TEXT7)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.DATETIMEPICKER)
        Me.Controls.Add(Me.lblNOTES)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblTRANSDATE)
        Me.Controls.Add(Me.lblTRANSNUMBER)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAccounts2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "القيود اليومية"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblTRANSDATE As System.Windows.Forms.Label
    Friend WithEvents lblTRANSNUMBER As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblNOTES As System.Windows.Forms.Label
    Friend WithEvents RECORDSLABEL As System.Windows.Forms.Label
    Friend WithEvents LASTBUTTON As System.Windows.Forms.Button
    Friend WithEvents PREVIOUSBUTTON As System.Windows.Forms.Button
    Friend WithEvents NEXTBUTTON As System.Windows.Forms.Button
    Friend WithEvents FIRSTBUTTON As System.Windows.Forms.Button
    Friend WithEvents REVIEWERBUTTON As System.Windows.Forms.Button
    Friend WithEvents PRINTBUTTON As System.Windows.Forms.Button
    Friend WithEvents DELETEBUTTON As System.Windows.Forms.Button
    Friend WithEvents SAVEBUTTON As System.Windows.Forms.Button
    Friend WithEvents ADDBUTTON As System.Windows.Forms.Button
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT6 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT5 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT4 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT3 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT8 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT7 As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPICKER As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents EDITBUTTON As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents MOVD2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MOVD3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents MOVD4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MOVD5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MOVD6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MOVD7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
