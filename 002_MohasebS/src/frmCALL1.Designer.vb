<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCall1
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCall1))
        Me.lblADDRESS = New System.Windows.Forms.Label
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblNAME = New System.Windows.Forms.Label
        Me.TEXT3 = New System.Windows.Forms.TextBox
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.lblNOTES = New System.Windows.Forms.Label
        Me.lblTELEPHONENO = New System.Windows.Forms.Label
        Me.lblTYPE = New System.Windows.Forms.Label
        Me.TEXT5 = New System.Windows.Forms.TextBox
        Me.TEXT4 = New System.Windows.Forms.TextBox
        Me.LISTBOX = New System.Windows.Forms.ListBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.RECORDSLABEL = New System.Windows.Forms.Label
        Me.LASTBUTTON = New System.Windows.Forms.Button
        Me.PREVIOUSBUTTON = New System.Windows.Forms.Button
        Me.NEXTBUTTON = New System.Windows.Forms.Button
        Me.FIRSTBUTTON = New System.Windows.Forms.Button
        Me.DELETEBUTTON = New System.Windows.Forms.Button
        Me.ADDBUTTON = New System.Windows.Forms.Button
        Me.BUTTONCANCEL = New System.Windows.Forms.Button
        Me.EDITBUTTON = New System.Windows.Forms.Button
        Me.SAVEBUTTON = New System.Windows.Forms.Button
        Me.EMAILBUTTON = New System.Windows.Forms.Button
        Me.INTERNETBUTTON = New System.Windows.Forms.Button
        Me.CALLBUTTON = New System.Windows.Forms.Button
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.PRINTBUTTON = New System.Windows.Forms.Button
        Me.NEWFILEBUTTON = New System.Windows.Forms.Button
        Me.BACKUPBUTTON = New System.Windows.Forms.Button
        Me.USERSBUTTON = New System.Windows.Forms.Button
        Me.COMPANYBUTTON = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblADDRESS
        '
        Me.lblADDRESS.AutoSize = True
        Me.lblADDRESS.BackColor = System.Drawing.Color.Transparent
        Me.lblADDRESS.ForeColor = System.Drawing.Color.Black
        Me.lblADDRESS.Location = New System.Drawing.Point(735, 62)
        Me.lblADDRESS.Name = "lblADDRESS"
        Me.lblADDRESS.Size = New System.Drawing.Size(47, 19)
        Me.lblADDRESS.TabIndex = 3
        Me.lblADDRESS.Text = "العنوان"
        '
        'lblCODE
        '
        Me.lblCODE.AutoSize = True
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.ForeColor = System.Drawing.Color.Black
        Me.lblCODE.Location = New System.Drawing.Point(735, 10)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.Size = New System.Drawing.Size(47, 19)
        Me.lblCODE.TabIndex = 4
        Me.lblCODE.Text = "مسلسل"
        '
        'lblNAME
        '
        Me.lblNAME.AutoSize = True
        Me.lblNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblNAME.ForeColor = System.Drawing.Color.Black
        Me.lblNAME.Location = New System.Drawing.Point(745, 36)
        Me.lblNAME.Name = "lblNAME"
        Me.lblNAME.Size = New System.Drawing.Size(37, 19)
        Me.lblNAME.TabIndex = 5
        Me.lblNAME.Text = "الاسم"
        '
        'TEXT3
        '
        Me.TEXT3.ForeColor = System.Drawing.Color.Black
        Me.TEXT3.Location = New System.Drawing.Point(362, 59)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.Size = New System.Drawing.Size(343, 26)
        Me.TEXT3.TabIndex = 2
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT1
        '
        Me.TEXT1.Enabled = False
        Me.TEXT1.ForeColor = System.Drawing.Color.Black
        Me.TEXT1.Location = New System.Drawing.Point(362, 7)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(343, 26)
        Me.TEXT1.TabIndex = 0
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT2
        '
        Me.TEXT2.ForeColor = System.Drawing.Color.Black
        Me.TEXT2.Location = New System.Drawing.Point(362, 33)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.Size = New System.Drawing.Size(343, 26)
        Me.TEXT2.TabIndex = 1
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNOTES
        '
        Me.lblNOTES.AutoSize = True
        Me.lblNOTES.BackColor = System.Drawing.Color.Transparent
        Me.lblNOTES.ForeColor = System.Drawing.Color.Black
        Me.lblNOTES.Location = New System.Drawing.Point(727, 141)
        Me.lblNOTES.Name = "lblNOTES"
        Me.lblNOTES.Size = New System.Drawing.Size(55, 19)
        Me.lblNOTES.TabIndex = 9
        Me.lblNOTES.Text = "ملاحظات"
        '
        'lblTELEPHONENO
        '
        Me.lblTELEPHONENO.AutoSize = True
        Me.lblTELEPHONENO.BackColor = System.Drawing.Color.Transparent
        Me.lblTELEPHONENO.ForeColor = System.Drawing.Color.Black
        Me.lblTELEPHONENO.Location = New System.Drawing.Point(732, 88)
        Me.lblTELEPHONENO.Name = "lblTELEPHONENO"
        Me.lblTELEPHONENO.Size = New System.Drawing.Size(50, 19)
        Me.lblTELEPHONENO.TabIndex = 10
        Me.lblTELEPHONENO.Text = "التليفون"
        '
        'lblTYPE
        '
        Me.lblTYPE.AutoSize = True
        Me.lblTYPE.BackColor = System.Drawing.Color.Transparent
        Me.lblTYPE.ForeColor = System.Drawing.Color.Black
        Me.lblTYPE.Location = New System.Drawing.Point(734, 114)
        Me.lblTYPE.Name = "lblTYPE"
        Me.lblTYPE.Size = New System.Drawing.Size(48, 19)
        Me.lblTYPE.TabIndex = 11
        Me.lblTYPE.Text = "الوظيفة"
        '
        'TEXT5
        '
        Me.TEXT5.ForeColor = System.Drawing.Color.Black
        Me.TEXT5.Location = New System.Drawing.Point(362, 138)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.Size = New System.Drawing.Size(343, 26)
        Me.TEXT5.TabIndex = 5
        Me.TEXT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT4
        '
        Me.TEXT4.ForeColor = System.Drawing.Color.Black
        Me.TEXT4.Location = New System.Drawing.Point(362, 85)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.Size = New System.Drawing.Size(343, 26)
        Me.TEXT4.TabIndex = 3
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LISTBOX
        '
        Me.LISTBOX.BackColor = System.Drawing.Color.Pink
        Me.LISTBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LISTBOX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LISTBOX.ForeColor = System.Drawing.Color.Black
        Me.LISTBOX.ItemHeight = 19
        Me.LISTBOX.Location = New System.Drawing.Point(12, 8)
        Me.LISTBOX.Name = "LISTBOX"
        Me.LISTBOX.Size = New System.Drawing.Size(332, 156)
        Me.LISTBOX.TabIndex = 6
        '
        'ComboBox1
        '
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.Items.AddRange(New Object() {"رئيس مجلس ادارة", "نائب  رئيس مجلس ادارة", "عضو مجلس ادارة", "رئيس قطاع", "مدير عام", "مدير ادارة", "مهندس", "طبيب", "صيدلى", "محاسب", "محامى", "مدرس", "اخصائى كمبيوتر", "فنى", "سائق", "عامل", "مقاول"})
        Me.ComboBox1.Location = New System.Drawing.Point(362, 111)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(343, 27)
        Me.ComboBox1.TabIndex = 4
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.ForeColor = System.Drawing.Color.Black
        Me.RECORDSLABEL.Location = New System.Drawing.Point(92, 176)
        Me.RECORDSLABEL.Name = "RECORDSLABEL"
        Me.RECORDSLABEL.Size = New System.Drawing.Size(176, 32)
        Me.RECORDSLABEL.TabIndex = 300
        Me.RECORDSLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LASTBUTTON
        '
        Me.LASTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.LASTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LASTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.LASTBUTTON.Location = New System.Drawing.Point(12, 176)
        Me.LASTBUTTON.Name = "LASTBUTTON"
        Me.LASTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LASTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.LASTBUTTON.TabIndex = 299
        Me.LASTBUTTON.Text = "| <"
        Me.LASTBUTTON.UseVisualStyleBackColor = False
        '
        'PREVIOUSBUTTON
        '
        Me.PREVIOUSBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PREVIOUSBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PREVIOUSBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PREVIOUSBUTTON.Location = New System.Drawing.Point(268, 176)
        Me.PREVIOUSBUTTON.Name = "PREVIOUSBUTTON"
        Me.PREVIOUSBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PREVIOUSBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.PREVIOUSBUTTON.TabIndex = 298
        Me.PREVIOUSBUTTON.Text = "> "
        Me.PREVIOUSBUTTON.UseVisualStyleBackColor = False
        '
        'NEXTBUTTON
        '
        Me.NEXTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.NEXTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NEXTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.NEXTBUTTON.Location = New System.Drawing.Point(52, 176)
        Me.NEXTBUTTON.Name = "NEXTBUTTON"
        Me.NEXTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NEXTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.NEXTBUTTON.TabIndex = 297
        Me.NEXTBUTTON.Text = " <"
        Me.NEXTBUTTON.UseVisualStyleBackColor = False
        '
        'FIRSTBUTTON
        '
        Me.FIRSTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.FIRSTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FIRSTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.FIRSTBUTTON.Location = New System.Drawing.Point(308, 176)
        Me.FIRSTBUTTON.Name = "FIRSTBUTTON"
        Me.FIRSTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FIRSTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.FIRSTBUTTON.TabIndex = 296
        Me.FIRSTBUTTON.Text = "> |"
        Me.FIRSTBUTTON.UseVisualStyleBackColor = False
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.DELETEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DELETEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.DELETEBUTTON.Location = New System.Drawing.Point(12, 218)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.DELETEBUTTON.TabIndex = 296
        Me.DELETEBUTTON.Text = "حذف"
        Me.DELETEBUTTON.UseVisualStyleBackColor = False
        '
        'ADDBUTTON
        '
        Me.ADDBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.ADDBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADDBUTTON.ForeColor = System.Drawing.Color.Black
        Me.ADDBUTTON.Location = New System.Drawing.Point(300, 218)
        Me.ADDBUTTON.Name = "ADDBUTTON"
        Me.ADDBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.ADDBUTTON.TabIndex = 292
        Me.ADDBUTTON.Text = "اضافة"
        Me.ADDBUTTON.UseVisualStyleBackColor = False
        '
        'BUTTONCANCEL
        '
        Me.BUTTONCANCEL.BackColor = System.Drawing.Color.Transparent
        Me.BUTTONCANCEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUTTONCANCEL.ForeColor = System.Drawing.Color.Black
        Me.BUTTONCANCEL.Location = New System.Drawing.Point(84, 218)
        Me.BUTTONCANCEL.Name = "BUTTONCANCEL"
        Me.BUTTONCANCEL.Size = New System.Drawing.Size(72, 32)
        Me.BUTTONCANCEL.TabIndex = 295
        Me.BUTTONCANCEL.Text = "الغاء"
        Me.BUTTONCANCEL.UseVisualStyleBackColor = False
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.EDITBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EDITBUTTON.ForeColor = System.Drawing.Color.Black
        Me.EDITBUTTON.Location = New System.Drawing.Point(156, 218)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.EDITBUTTON.TabIndex = 294
        Me.EDITBUTTON.Text = "تعديل"
        Me.EDITBUTTON.UseVisualStyleBackColor = False
        '
        'SAVEBUTTON
        '
        Me.SAVEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.SAVEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SAVEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.SAVEBUTTON.Location = New System.Drawing.Point(228, 218)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.SAVEBUTTON.TabIndex = 293
        Me.SAVEBUTTON.Text = "حفظ "
        Me.SAVEBUTTON.UseVisualStyleBackColor = False
        '
        'EMAILBUTTON
        '
        Me.EMAILBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.EMAILBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EMAILBUTTON.ForeColor = System.Drawing.Color.Black
        Me.EMAILBUTTON.Location = New System.Drawing.Point(565, 176)
        Me.EMAILBUTTON.Name = "EMAILBUTTON"
        Me.EMAILBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.EMAILBUTTON.TabIndex = 301
        Me.EMAILBUTTON.Text = "الايميل"
        Me.EMAILBUTTON.UseVisualStyleBackColor = False
        '
        'INTERNETBUTTON
        '
        Me.INTERNETBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.INTERNETBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.INTERNETBUTTON.ForeColor = System.Drawing.Color.Black
        Me.INTERNETBUTTON.Location = New System.Drawing.Point(637, 176)
        Me.INTERNETBUTTON.Name = "INTERNETBUTTON"
        Me.INTERNETBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.INTERNETBUTTON.TabIndex = 302
        Me.INTERNETBUTTON.Text = "الانترنت"
        Me.INTERNETBUTTON.UseVisualStyleBackColor = False
        '
        'CALLBUTTON
        '
        Me.CALLBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.CALLBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CALLBUTTON.ForeColor = System.Drawing.Color.Black
        Me.CALLBUTTON.Location = New System.Drawing.Point(709, 176)
        Me.CALLBUTTON.Name = "CALLBUTTON"
        Me.CALLBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.CALLBUTTON.TabIndex = 303
        Me.CALLBUTTON.Text = "اتصال"
        Me.CALLBUTTON.UseVisualStyleBackColor = False
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.Pink
        Me.TreeView1.ForeColor = System.Drawing.Color.Black
        Me.TreeView1.Location = New System.Drawing.Point(12, 256)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(766, 112)
        Me.TreeView1.TabIndex = 305
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.Pink
        Me.ListView1.ForeColor = System.Drawing.Color.Black
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.LabelEdit = True
        Me.ListView1.Location = New System.Drawing.Point(12, 376)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(766, 142)
        Me.ListView1.TabIndex = 306
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PRINTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRINTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PRINTBUTTON.Location = New System.Drawing.Point(708, 218)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.PRINTBUTTON.TabIndex = 309
        Me.PRINTBUTTON.Text = "طباعة"
        Me.PRINTBUTTON.UseVisualStyleBackColor = False
        '
        'NEWFILEBUTTON
        '
        Me.NEWFILEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.NEWFILEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NEWFILEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.NEWFILEBUTTON.Location = New System.Drawing.Point(636, 218)
        Me.NEWFILEBUTTON.Name = "NEWFILEBUTTON"
        Me.NEWFILEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.NEWFILEBUTTON.TabIndex = 308
        Me.NEWFILEBUTTON.Text = "ملف جديد"
        Me.NEWFILEBUTTON.UseVisualStyleBackColor = False
        '
        'BACKUPBUTTON
        '
        Me.BACKUPBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.BACKUPBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BACKUPBUTTON.ForeColor = System.Drawing.Color.Black
        Me.BACKUPBUTTON.Location = New System.Drawing.Point(532, 218)
        Me.BACKUPBUTTON.Name = "BACKUPBUTTON"
        Me.BACKUPBUTTON.Size = New System.Drawing.Size(104, 32)
        Me.BACKUPBUTTON.TabIndex = 307
        Me.BACKUPBUTTON.Text = "نسخة احتياطية"
        Me.BACKUPBUTTON.UseVisualStyleBackColor = False
        '
        'USERSBUTTON
        '
        Me.USERSBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.USERSBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.USERSBUTTON.ForeColor = System.Drawing.Color.Black
        Me.USERSBUTTON.Location = New System.Drawing.Point(392, 218)
        Me.USERSBUTTON.Name = "USERSBUTTON"
        Me.USERSBUTTON.Size = New System.Drawing.Size(140, 32)
        Me.USERSBUTTON.TabIndex = 310
        Me.USERSBUTTON.Text = "صلاحيات المستخدمين"
        Me.USERSBUTTON.UseVisualStyleBackColor = False
        '
        'COMPANYBUTTON
        '
        Me.COMPANYBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.COMPANYBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMPANYBUTTON.ForeColor = System.Drawing.Color.Black
        Me.COMPANYBUTTON.Location = New System.Drawing.Point(425, 176)
        Me.COMPANYBUTTON.Name = "COMPANYBUTTON"
        Me.COMPANYBUTTON.Size = New System.Drawing.Size(140, 32)
        Me.COMPANYBUTTON.TabIndex = 311
        Me.COMPANYBUTTON.Text = "بيانات المنشأة"
        Me.COMPANYBUTTON.UseVisualStyleBackColor = False
        '
        'frmCall1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(790, 530)
        Me.Controls.Add(Me.COMPANYBUTTON)
        Me.Controls.Add(Me.USERSBUTTON)
        Me.Controls.Add(Me.PRINTBUTTON)
        Me.Controls.Add(Me.NEWFILEBUTTON)
        Me.Controls.Add(Me.BACKUPBUTTON)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.CALLBUTTON)
        Me.Controls.Add(Me.INTERNETBUTTON)
        Me.Controls.Add(Me.EMAILBUTTON)
        Me.Controls.Add(Me.EDITBUTTON)
        Me.Controls.Add(Me.SAVEBUTTON)
        Me.Controls.Add(Me.BUTTONCANCEL)
        Me.Controls.Add(Me.RECORDSLABEL)
        Me.Controls.Add(Me.LASTBUTTON)
        Me.Controls.Add(Me.PREVIOUSBUTTON)
        Me.Controls.Add(Me.NEXTBUTTON)
        Me.Controls.Add(Me.FIRSTBUTTON)
        Me.Controls.Add(Me.DELETEBUTTON)
        Me.Controls.Add(Me.ADDBUTTON)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.LISTBOX)
        Me.Controls.Add(Me.lblADDRESS)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblNAME)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.lblNOTES)
        Me.Controls.Add(Me.lblTELEPHONENO)
        Me.Controls.Add(Me.lblTYPE)
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.TEXT4)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCall1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الهاتف"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblADDRESS As System.Windows.Forms.Label
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblNAME As System.Windows.Forms.Label
    Friend WithEvents lblNOTES As System.Windows.Forms.Label
    Friend WithEvents lblTELEPHONENO As System.Windows.Forms.Label
    Friend WithEvents lblTYPE As System.Windows.Forms.Label
    Friend WithEvents RECORDSLABEL As System.Windows.Forms.Label
    Friend WithEvents LASTBUTTON As System.Windows.Forms.Button
    Friend WithEvents PREVIOUSBUTTON As System.Windows.Forms.Button
    Friend WithEvents NEXTBUTTON As System.Windows.Forms.Button
    Friend WithEvents FIRSTBUTTON As System.Windows.Forms.Button
    Friend WithEvents DELETEBUTTON As System.Windows.Forms.Button
    Friend WithEvents ADDBUTTON As System.Windows.Forms.Button
    Friend WithEvents TEXT3 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT5 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT4 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents BUTTONCANCEL As System.Windows.Forms.Button
    Friend WithEvents LISTBOX As System.Windows.Forms.ListBox
    Friend WithEvents EDITBUTTON As System.Windows.Forms.Button
    Friend WithEvents SAVEBUTTON As System.Windows.Forms.Button
    Friend WithEvents EMAILBUTTON As System.Windows.Forms.Button
    Friend WithEvents INTERNETBUTTON As System.Windows.Forms.Button
    Friend WithEvents CALLBUTTON As System.Windows.Forms.Button
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents PRINTBUTTON As System.Windows.Forms.Button
    Friend WithEvents NEWFILEBUTTON As System.Windows.Forms.Button
    Friend WithEvents BACKUPBUTTON As System.Windows.Forms.Button
    Friend WithEvents USERSBUTTON As System.Windows.Forms.Button
    Friend WithEvents COMPANYBUTTON As System.Windows.Forms.Button
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
End Class
