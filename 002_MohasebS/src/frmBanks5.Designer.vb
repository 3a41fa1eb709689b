<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmBanks5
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

    Friend WithEvents lblACCOUNTNUMBER As System.Windows.Forms.Label
    Friend WithEvents lblBANKNAME As System.Windows.Forms.Label
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblCOLLECTDATE As System.Windows.Forms.Label
    Friend WithEvents lblCREDIT As System.Windows.Forms.Label
    Friend WithEvents lblDEBIT As System.Windows.Forms.Label
    Friend WithEvents lblNOTES As System.Windows.Forms.Label
    Friend WithEvents lblNOWBALANCE As System.Windows.Forms.Label
    Friend WithEvents lblOPERATIONDATE As System.Windows.Forms.Label
    Friend WithEvents lblOPERATIONTYPE As System.Windows.Forms.Label
    Friend WithEvents lblPAYMENT As System.Windows.Forms.Label
    Friend WithEvents lblPREVIOUSBALANCE As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents BALANCEBUTTON As System.Windows.Forms.Button
    Friend WithEvents RECORDSLABEL As System.Windows.Forms.Label
    Friend WithEvents LASTBUTTON As System.Windows.Forms.Button
    Friend WithEvents PREVIOUSBUTTON As System.Windows.Forms.Button
    Friend WithEvents NEXTBUTTON As System.Windows.Forms.Button
    Friend WithEvents FIRSTBUTTON As System.Windows.Forms.Button
    Friend WithEvents REVIEWERBUTTON As System.Windows.Forms.Button
    Friend WithEvents DELETEBUTTON As System.Windows.Forms.Button
    Friend WithEvents ADDBUTTON As System.Windows.Forms.Button
    Friend WithEvents PRINTBUTTON As System.Windows.Forms.Button
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT5 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT4 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT7 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT6 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT3 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT10 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT9 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT8 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents BUTTONCANCEL As System.Windows.Forms.Button
    Friend WithEvents EDITBUTTON As System.Windows.Forms.Button
    Friend WithEvents SAVEBUTTON As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBanks5))
        Me.lblACCOUNTNUMBER = New System.Windows.Forms.Label
        Me.lblBANKNAME = New System.Windows.Forms.Label
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblCOLLECTDATE = New System.Windows.Forms.Label
        Me.lblCREDIT = New System.Windows.Forms.Label
        Me.lblDEBIT = New System.Windows.Forms.Label
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.TEXT5 = New System.Windows.Forms.TextBox
        Me.TEXT4 = New System.Windows.Forms.TextBox
        Me.lblNOTES = New System.Windows.Forms.Label
        Me.lblNOWBALANCE = New System.Windows.Forms.Label
        Me.lblOPERATIONDATE = New System.Windows.Forms.Label
        Me.lblOPERATIONTYPE = New System.Windows.Forms.Label
        Me.lblPAYMENT = New System.Windows.Forms.Label
        Me.lblPREVIOUSBALANCE = New System.Windows.Forms.Label
        Me.TEXT7 = New System.Windows.Forms.TextBox
        Me.TEXT6 = New System.Windows.Forms.TextBox
        Me.TEXT3 = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TEXT10 = New System.Windows.Forms.TextBox
        Me.TEXT9 = New System.Windows.Forms.TextBox
        Me.TEXT8 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.BALANCEBUTTON = New System.Windows.Forms.Button
        Me.RECORDSLABEL = New System.Windows.Forms.Label
        Me.LASTBUTTON = New System.Windows.Forms.Button
        Me.PREVIOUSBUTTON = New System.Windows.Forms.Button
        Me.NEXTBUTTON = New System.Windows.Forms.Button
        Me.FIRSTBUTTON = New System.Windows.Forms.Button
        Me.REVIEWERBUTTON = New System.Windows.Forms.Button
        Me.DELETEBUTTON = New System.Windows.Forms.Button
        Me.ADDBUTTON = New System.Windows.Forms.Button
        Me.PRINTBUTTON = New System.Windows.Forms.Button
        Me.BUTTONCANCEL = New System.Windows.Forms.Button
        Me.EDITBUTTON = New System.Windows.Forms.Button
        Me.SAVEBUTTON = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblACCOUNTNUMBER
        '
        Me.lblACCOUNTNUMBER.AutoSize = True
        Me.lblACCOUNTNUMBER.BackColor = System.Drawing.Color.Transparent
        Me.lblACCOUNTNUMBER.ForeColor = System.Drawing.Color.Black
        Me.lblACCOUNTNUMBER.Location = New System.Drawing.Point(689, 90)
        Me.lblACCOUNTNUMBER.Name = "lblACCOUNTNUMBER"
        Me.lblACCOUNTNUMBER.Size = New System.Drawing.Size(69, 19)
        Me.lblACCOUNTNUMBER.TabIndex = 3
        Me.lblACCOUNTNUMBER.Text = "رقم المستند"
        '
        'lblBANKNAME
        '
        Me.lblBANKNAME.AutoSize = True
        Me.lblBANKNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblBANKNAME.ForeColor = System.Drawing.Color.Black
        Me.lblBANKNAME.Location = New System.Drawing.Point(352, 63)
        Me.lblBANKNAME.Name = "lblBANKNAME"
        Me.lblBANKNAME.Size = New System.Drawing.Size(34, 19)
        Me.lblBANKNAME.TabIndex = 4
        Me.lblBANKNAME.Text = "البنك"
        '
        'lblCODE
        '
        Me.lblCODE.AutoSize = True
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.ForeColor = System.Drawing.Color.Black
        Me.lblCODE.Location = New System.Drawing.Point(711, 11)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.Size = New System.Drawing.Size(47, 19)
        Me.lblCODE.TabIndex = 5
        Me.lblCODE.Text = "مسلسل"
        '
        'lblCOLLECTDATE
        '
        Me.lblCOLLECTDATE.AutoSize = True
        Me.lblCOLLECTDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblCOLLECTDATE.ForeColor = System.Drawing.Color.Black
        Me.lblCOLLECTDATE.Location = New System.Drawing.Point(302, 38)
        Me.lblCOLLECTDATE.Name = "lblCOLLECTDATE"
        Me.lblCOLLECTDATE.Size = New System.Drawing.Size(84, 19)
        Me.lblCOLLECTDATE.TabIndex = 6
        Me.lblCOLLECTDATE.Text = "تاريخ التحصيل"
        '
        'lblCREDIT
        '
        Me.lblCREDIT.AutoSize = True
        Me.lblCREDIT.BackColor = System.Drawing.Color.Transparent
        Me.lblCREDIT.ForeColor = System.Drawing.Color.Black
        Me.lblCREDIT.Location = New System.Drawing.Point(727, 195)
        Me.lblCREDIT.Name = "lblCREDIT"
        Me.lblCREDIT.Size = New System.Drawing.Size(31, 19)
        Me.lblCREDIT.TabIndex = 7
        Me.lblCREDIT.Text = "دائن"
        '
        'lblDEBIT
        '
        Me.lblDEBIT.AutoSize = True
        Me.lblDEBIT.BackColor = System.Drawing.Color.Transparent
        Me.lblDEBIT.ForeColor = System.Drawing.Color.Black
        Me.lblDEBIT.Location = New System.Drawing.Point(724, 169)
        Me.lblDEBIT.Name = "lblDEBIT"
        Me.lblDEBIT.Size = New System.Drawing.Size(34, 19)
        Me.lblDEBIT.TabIndex = 8
        Me.lblDEBIT.Text = "مدين"
        '
        'TEXT2
        '
        Me.TEXT2.ForeColor = System.Drawing.Color.Black
        Me.TEXT2.Location = New System.Drawing.Point(392, 87)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.Size = New System.Drawing.Size(272, 26)
        Me.TEXT2.TabIndex = 3
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT1
        '
        Me.TEXT1.Enabled = False
        Me.TEXT1.ForeColor = System.Drawing.Color.Black
        Me.TEXT1.Location = New System.Drawing.Point(392, 8)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(272, 26)
        Me.TEXT1.TabIndex = 0
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT5
        '
        Me.TEXT5.ForeColor = System.Drawing.Color.Black
        Me.TEXT5.Location = New System.Drawing.Point(392, 192)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.Size = New System.Drawing.Size(272, 26)
        Me.TEXT5.TabIndex = 7
        Me.TEXT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT4
        '
        Me.TEXT4.ForeColor = System.Drawing.Color.Black
        Me.TEXT4.Location = New System.Drawing.Point(392, 166)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.Size = New System.Drawing.Size(272, 26)
        Me.TEXT4.TabIndex = 6
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNOTES
        '
        Me.lblNOTES.AutoSize = True
        Me.lblNOTES.BackColor = System.Drawing.Color.Transparent
        Me.lblNOTES.ForeColor = System.Drawing.Color.Black
        Me.lblNOTES.Location = New System.Drawing.Point(331, 90)
        Me.lblNOTES.Name = "lblNOTES"
        Me.lblNOTES.Size = New System.Drawing.Size(55, 19)
        Me.lblNOTES.TabIndex = 15
        Me.lblNOTES.Text = "ملاحظات"
        '
        'lblNOWBALANCE
        '
        Me.lblNOWBALANCE.AutoSize = True
        Me.lblNOWBALANCE.BackColor = System.Drawing.Color.Transparent
        Me.lblNOWBALANCE.ForeColor = System.Drawing.Color.Black
        Me.lblNOWBALANCE.Location = New System.Drawing.Point(304, 11)
        Me.lblNOWBALANCE.Name = "lblNOWBALANCE"
        Me.lblNOWBALANCE.Size = New System.Drawing.Size(82, 19)
        Me.lblNOWBALANCE.TabIndex = 16
        Me.lblNOWBALANCE.Text = "الرصيد الحالى"
        '
        'lblOPERATIONDATE
        '
        Me.lblOPERATIONDATE.AutoSize = True
        Me.lblOPERATIONDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblOPERATIONDATE.ForeColor = System.Drawing.Color.Black
        Me.lblOPERATIONDATE.Location = New System.Drawing.Point(681, 38)
        Me.lblOPERATIONDATE.Name = "lblOPERATIONDATE"
        Me.lblOPERATIONDATE.Size = New System.Drawing.Size(77, 19)
        Me.lblOPERATIONDATE.TabIndex = 17
        Me.lblOPERATIONDATE.Text = "تاريخ الحركة"
        '
        'lblOPERATIONTYPE
        '
        Me.lblOPERATIONTYPE.AutoSize = True
        Me.lblOPERATIONTYPE.BackColor = System.Drawing.Color.Transparent
        Me.lblOPERATIONTYPE.ForeColor = System.Drawing.Color.Black
        Me.lblOPERATIONTYPE.Location = New System.Drawing.Point(685, 63)
        Me.lblOPERATIONTYPE.Name = "lblOPERATIONTYPE"
        Me.lblOPERATIONTYPE.Size = New System.Drawing.Size(73, 19)
        Me.lblOPERATIONTYPE.TabIndex = 18
        Me.lblOPERATIONTYPE.Text = "نوع االحركة"
        '
        'lblPAYMENT
        '
        Me.lblPAYMENT.AutoSize = True
        Me.lblPAYMENT.BackColor = System.Drawing.Color.Transparent
        Me.lblPAYMENT.ForeColor = System.Drawing.Color.Black
        Me.lblPAYMENT.Location = New System.Drawing.Point(688, 116)
        Me.lblPAYMENT.Name = "lblPAYMENT"
        Me.lblPAYMENT.Size = New System.Drawing.Size(70, 19)
        Me.lblPAYMENT.TabIndex = 19
        Me.lblPAYMENT.Text = "طريقة الدفع"
        '
        'lblPREVIOUSBALANCE
        '
        Me.lblPREVIOUSBALANCE.AutoSize = True
        Me.lblPREVIOUSBALANCE.BackColor = System.Drawing.Color.Transparent
        Me.lblPREVIOUSBALANCE.ForeColor = System.Drawing.Color.Black
        Me.lblPREVIOUSBALANCE.Location = New System.Drawing.Point(673, 142)
        Me.lblPREVIOUSBALANCE.Name = "lblPREVIOUSBALANCE"
        Me.lblPREVIOUSBALANCE.Size = New System.Drawing.Size(85, 19)
        Me.lblPREVIOUSBALANCE.TabIndex = 20
        Me.lblPREVIOUSBALANCE.Text = "الرصيد السابق"
        '
        'TEXT7
        '
        Me.TEXT7.ForeColor = System.Drawing.Color.Black
        Me.TEXT7.Location = New System.Drawing.Point(8, 87)
        Me.TEXT7.Name = "TEXT7"
        Me.TEXT7.Size = New System.Drawing.Size(272, 26)
        Me.TEXT7.TabIndex = 11
        Me.TEXT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT6
        '
        Me.TEXT6.Enabled = False
        Me.TEXT6.ForeColor = System.Drawing.Color.Black
        Me.TEXT6.Location = New System.Drawing.Point(8, 8)
        Me.TEXT6.Name = "TEXT6"
        Me.TEXT6.Size = New System.Drawing.Size(272, 26)
        Me.TEXT6.TabIndex = 8
        Me.TEXT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT3
        '
        Me.TEXT3.Enabled = False
        Me.TEXT3.ForeColor = System.Drawing.Color.Black
        Me.TEXT3.Location = New System.Drawing.Point(392, 140)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.Size = New System.Drawing.Size(272, 26)
        Me.TEXT3.TabIndex = 5
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Checked = False
        Me.DateTimePicker1.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(392, 34)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(272, 26)
        Me.DateTimePicker1.TabIndex = 1
        Me.DateTimePicker1.Value = New Date(2005, 4, 8, 0, 0, 0, 0)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Checked = False
        Me.DateTimePicker2.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(8, 34)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(272, 26)
        Me.DateTimePicker2.TabIndex = 9
        Me.DateTimePicker2.Value = New Date(2005, 4, 8, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(346, 236)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 19)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "الى"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(347, 204)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 19)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "من"
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Checked = False
        Me.DateTimePicker4.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker4.Location = New System.Drawing.Point(8, 232)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.ShowCheckBox = True
        Me.DateTimePicker4.Size = New System.Drawing.Size(328, 26)
        Me.DateTimePicker4.TabIndex = 46
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Checked = False
        Me.DateTimePicker3.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(8, 200)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.ShowCheckBox = True
        Me.DateTimePicker3.Size = New System.Drawing.Size(328, 26)
        Me.DateTimePicker3.TabIndex = 45
        '
        'ComboBox2
        '
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.Items.AddRange(New Object() {"شيك", "نقداً", "شيك ونقدية", "كمبيالة", "اخرى"})
        Me.ComboBox2.Location = New System.Drawing.Point(392, 113)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(272, 27)
        Me.ComboBox2.TabIndex = 4
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(8, 60)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(272, 27)
        Me.ComboBox3.TabIndex = 10
        '
        'ComboBox1
        '
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.Items.AddRange(New Object() {"ايداع", "صرف"})
        Me.ComboBox1.Location = New System.Drawing.Point(392, 60)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(272, 27)
        Me.ComboBox1.TabIndex = 2
        '
        'TEXT10
        '
        Me.TEXT10.Enabled = False
        Me.TEXT10.ForeColor = System.Drawing.Color.Black
        Me.TEXT10.Location = New System.Drawing.Point(8, 165)
        Me.TEXT10.Name = "TEXT10"
        Me.TEXT10.Size = New System.Drawing.Size(272, 26)
        Me.TEXT10.TabIndex = 14
        Me.TEXT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT9
        '
        Me.TEXT9.Enabled = False
        Me.TEXT9.ForeColor = System.Drawing.Color.Black
        Me.TEXT9.Location = New System.Drawing.Point(8, 139)
        Me.TEXT9.Name = "TEXT9"
        Me.TEXT9.Size = New System.Drawing.Size(272, 26)
        Me.TEXT9.TabIndex = 13
        Me.TEXT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT8
        '
        Me.TEXT8.Enabled = False
        Me.TEXT8.ForeColor = System.Drawing.Color.Black
        Me.TEXT8.Location = New System.Drawing.Point(8, 113)
        Me.TEXT8.Name = "TEXT8"
        Me.TEXT8.Size = New System.Drawing.Size(272, 26)
        Me.TEXT8.TabIndex = 12
        Me.TEXT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(311, 142)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 19)
        Me.Label8.TabIndex = 230
        Me.Label8.Text = "اسم المراجع"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(298, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 19)
        Me.Label7.TabIndex = 229
        Me.Label7.Text = "تاريخ المراجعة"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(305, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 19)
        Me.Label6.TabIndex = 228
        Me.Label6.Text = "اسم المستخدم"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar1.Location = New System.Drawing.Point(392, 224)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(362, 32)
        Me.ProgressBar1.TabIndex = 224
        Me.ProgressBar1.Visible = False
        '
        'BALANCEBUTTON
        '
        Me.BALANCEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.BALANCEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BALANCEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.BALANCEBUTTON.Location = New System.Drawing.Point(8, 304)
        Me.BALANCEBUTTON.Name = "BALANCEBUTTON"
        Me.BALANCEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.BALANCEBUTTON.TabIndex = 315
        Me.BALANCEBUTTON.Text = "الارصدة"
        Me.BALANCEBUTTON.UseVisualStyleBackColor = False
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.ForeColor = System.Drawing.Color.Black
        Me.RECORDSLABEL.Location = New System.Drawing.Point(88, 264)
        Me.RECORDSLABEL.Name = "RECORDSLABEL"
        Me.RECORDSLABEL.Size = New System.Drawing.Size(176, 32)
        Me.RECORDSLABEL.TabIndex = 314
        Me.RECORDSLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LASTBUTTON
        '
        Me.LASTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.LASTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LASTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.LASTBUTTON.Location = New System.Drawing.Point(8, 264)
        Me.LASTBUTTON.Name = "LASTBUTTON"
        Me.LASTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LASTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.LASTBUTTON.TabIndex = 313
        Me.LASTBUTTON.Text = "| <"
        Me.LASTBUTTON.UseVisualStyleBackColor = False
        '
        'PREVIOUSBUTTON
        '
        Me.PREVIOUSBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PREVIOUSBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PREVIOUSBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PREVIOUSBUTTON.Location = New System.Drawing.Point(264, 264)
        Me.PREVIOUSBUTTON.Name = "PREVIOUSBUTTON"
        Me.PREVIOUSBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PREVIOUSBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.PREVIOUSBUTTON.TabIndex = 312
        Me.PREVIOUSBUTTON.Text = "> "
        Me.PREVIOUSBUTTON.UseVisualStyleBackColor = False
        '
        'NEXTBUTTON
        '
        Me.NEXTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.NEXTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NEXTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.NEXTBUTTON.Location = New System.Drawing.Point(48, 264)
        Me.NEXTBUTTON.Name = "NEXTBUTTON"
        Me.NEXTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NEXTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.NEXTBUTTON.TabIndex = 311
        Me.NEXTBUTTON.Text = " <"
        Me.NEXTBUTTON.UseVisualStyleBackColor = False
        '
        'FIRSTBUTTON
        '
        Me.FIRSTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.FIRSTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FIRSTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.FIRSTBUTTON.Location = New System.Drawing.Point(304, 264)
        Me.FIRSTBUTTON.Name = "FIRSTBUTTON"
        Me.FIRSTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FIRSTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.FIRSTBUTTON.TabIndex = 310
        Me.FIRSTBUTTON.Text = "> |"
        Me.FIRSTBUTTON.UseVisualStyleBackColor = False
        '
        'REVIEWERBUTTON
        '
        Me.REVIEWERBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.REVIEWERBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.REVIEWERBUTTON.ForeColor = System.Drawing.Color.Black
        Me.REVIEWERBUTTON.Location = New System.Drawing.Point(80, 304)
        Me.REVIEWERBUTTON.Name = "REVIEWERBUTTON"
        Me.REVIEWERBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.REVIEWERBUTTON.TabIndex = 309
        Me.REVIEWERBUTTON.Text = "المراجع"
        Me.REVIEWERBUTTON.UseVisualStyleBackColor = False
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.DELETEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DELETEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.DELETEBUTTON.Location = New System.Drawing.Point(224, 304)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.DELETEBUTTON.TabIndex = 308
        Me.DELETEBUTTON.Text = "حذف"
        Me.DELETEBUTTON.UseVisualStyleBackColor = False
        '
        'ADDBUTTON
        '
        Me.ADDBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.ADDBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADDBUTTON.ForeColor = System.Drawing.Color.Black
        Me.ADDBUTTON.Location = New System.Drawing.Point(512, 304)
        Me.ADDBUTTON.Name = "ADDBUTTON"
        Me.ADDBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.ADDBUTTON.TabIndex = 305
        Me.ADDBUTTON.Text = "اضافة"
        Me.ADDBUTTON.UseVisualStyleBackColor = False
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PRINTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRINTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PRINTBUTTON.Location = New System.Drawing.Point(152, 304)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.PRINTBUTTON.TabIndex = 316
        Me.PRINTBUTTON.Text = "طباعة"
        Me.PRINTBUTTON.UseVisualStyleBackColor = False
        '
        'BUTTONCANCEL
        '
        Me.BUTTONCANCEL.BackColor = System.Drawing.Color.Transparent
        Me.BUTTONCANCEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUTTONCANCEL.ForeColor = System.Drawing.Color.Black
        Me.BUTTONCANCEL.Location = New System.Drawing.Point(296, 304)
        Me.BUTTONCANCEL.Name = "BUTTONCANCEL"
        Me.BUTTONCANCEL.Size = New System.Drawing.Size(72, 32)
        Me.BUTTONCANCEL.TabIndex = 317
        Me.BUTTONCANCEL.Text = "الغاء"
        Me.BUTTONCANCEL.UseVisualStyleBackColor = False
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.EDITBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EDITBUTTON.ForeColor = System.Drawing.Color.Black
        Me.EDITBUTTON.Location = New System.Drawing.Point(368, 304)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.EDITBUTTON.TabIndex = 334
        Me.EDITBUTTON.Text = "تعديل"
        Me.EDITBUTTON.UseVisualStyleBackColor = False
        '
        'SAVEBUTTON
        '
        Me.SAVEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.SAVEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SAVEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.SAVEBUTTON.Location = New System.Drawing.Point(440, 304)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.SAVEBUTTON.TabIndex = 333
        Me.SAVEBUTTON.Text = "حفظ "
        Me.SAVEBUTTON.UseVisualStyleBackColor = False
        '
        'frmBanks5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(770, 348)
        Me.Controls.Add(Me.EDITBUTTON)
        Me.Controls.Add(Me.SAVEBUTTON)
        Me.Controls.Add(Me.BUTTONCANCEL)
        Me.Controls.Add(Me.PRINTBUTTON)
        Me.Controls.Add(Me.BALANCEBUTTON)
        Me.Controls.Add(Me.RECORDSLABEL)
        Me.Controls.Add(Me.LASTBUTTON)
        Me.Controls.Add(Me.PREVIOUSBUTTON)
        Me.Controls.Add(Me.NEXTBUTTON)
        Me.Controls.Add(Me.FIRSTBUTTON)
        Me.Controls.Add(Me.REVIEWERBUTTON)
        Me.Controls.Add(Me.DELETEBUTTON)
        Me.Controls.Add(Me.ADDBUTTON)
        Me.Controls.Add(Me.TEXT10)
        Me.Controls.Add(Me.TEXT9)
        Me.Controls.Add(Me.TEXT8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker4)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.lblACCOUNTNUMBER)
        Me.Controls.Add(Me.lblBANKNAME)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblCOLLECTDATE)
        Me.Controls.Add(Me.lblCREDIT)
        Me.Controls.Add(Me.lblDEBIT)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.lblNOTES)
        Me.Controls.Add(Me.lblNOWBALANCE)
        Me.Controls.Add(Me.lblOPERATIONDATE)
        Me.Controls.Add(Me.lblOPERATIONTYPE)
        Me.Controls.Add(Me.lblPAYMENT)
        Me.Controls.Add(Me.lblPREVIOUSBALANCE)
        Me.Controls.Add(Me.TEXT7)
        Me.Controls.Add(Me.TEXT6)
        Me.Controls.Add(Me.TEXT3)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmBanks5"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "حركة الخزينة"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
