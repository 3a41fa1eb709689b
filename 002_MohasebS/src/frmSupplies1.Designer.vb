<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSupplies1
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

    Friend WithEvents lblADDRESS As System.Windows.Forms.Label
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblCONTACTNAME As System.Windows.Forms.Label
    Friend WithEvents lblCONTACTTITLE As System.Windows.Forms.Label
    Friend WithEvents lblEMAIL As System.Windows.Forms.Label
    Friend WithEvents lblFAX As System.Windows.Forms.Label
    Friend WithEvents lblMOBILE As System.Windows.Forms.Label
    Friend WithEvents lblNOTES As System.Windows.Forms.Label
    Friend WithEvents lblPHONE As System.Windows.Forms.Label
    Friend WithEvents lblVENDERNAME As System.Windows.Forms.Label
    Friend WithEvents RECORDSLABEL As System.Windows.Forms.Label
    Friend WithEvents LASTBUTTON As System.Windows.Forms.Button
    Friend WithEvents PREVIOUSBUTTON As System.Windows.Forms.Button
    Friend WithEvents NEXTBUTTON As System.Windows.Forms.Button
    Friend WithEvents FIRSTBUTTON As System.Windows.Forms.Button
    Friend WithEvents PRINTBUTTON As System.Windows.Forms.Button
    Friend WithEvents DELETEBUTTON As System.Windows.Forms.Button
    Friend WithEvents ADDBUTTON As System.Windows.Forms.Button
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT3 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT4 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT8 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT6 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT7 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT9 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT5 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents BUTTONCANCEL As System.Windows.Forms.Button
    Friend WithEvents LISTBOX As System.Windows.Forms.ListBox
    Friend WithEvents EDITBUTTON As System.Windows.Forms.Button
    Friend WithEvents SAVEBUTTON As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSupplies1))
        Me.lblADDRESS = New System.Windows.Forms.Label
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblCONTACTNAME = New System.Windows.Forms.Label
        Me.lblCONTACTTITLE = New System.Windows.Forms.Label
        Me.lblEMAIL = New System.Windows.Forms.Label
        Me.TEXT3 = New System.Windows.Forms.TextBox
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.TEXT4 = New System.Windows.Forms.TextBox
        Me.TEXT8 = New System.Windows.Forms.TextBox
        Me.lblFAX = New System.Windows.Forms.Label
        Me.lblMOBILE = New System.Windows.Forms.Label
        Me.lblNOTES = New System.Windows.Forms.Label
        Me.lblPHONE = New System.Windows.Forms.Label
        Me.lblVENDERNAME = New System.Windows.Forms.Label
        Me.TEXT6 = New System.Windows.Forms.TextBox
        Me.TEXT7 = New System.Windows.Forms.TextBox
        Me.TEXT9 = New System.Windows.Forms.TextBox
        Me.TEXT5 = New System.Windows.Forms.TextBox
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.LISTBOX = New System.Windows.Forms.ListBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.RECORDSLABEL = New System.Windows.Forms.Label
        Me.LASTBUTTON = New System.Windows.Forms.Button
        Me.PREVIOUSBUTTON = New System.Windows.Forms.Button
        Me.NEXTBUTTON = New System.Windows.Forms.Button
        Me.FIRSTBUTTON = New System.Windows.Forms.Button
        Me.PRINTBUTTON = New System.Windows.Forms.Button
        Me.DELETEBUTTON = New System.Windows.Forms.Button
        Me.ADDBUTTON = New System.Windows.Forms.Button
        Me.BUTTONCANCEL = New System.Windows.Forms.Button
        Me.EDITBUTTON = New System.Windows.Forms.Button
        Me.SAVEBUTTON = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblADDRESS
        '
        Me.lblADDRESS.AutoSize = True
        Me.lblADDRESS.BackColor = System.Drawing.Color.Transparent
        Me.lblADDRESS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblADDRESS.ForeColor = System.Drawing.Color.Black
        Me.lblADDRESS.Location = New System.Drawing.Point(583, 63)
        Me.lblADDRESS.Name = "lblADDRESS"
        Me.lblADDRESS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblADDRESS.Size = New System.Drawing.Size(47, 19)
        Me.lblADDRESS.TabIndex = 3
        Me.lblADDRESS.Text = "العنوان"
        '
        'lblCODE
        '
        Me.lblCODE.AutoSize = True
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCODE.ForeColor = System.Drawing.Color.Black
        Me.lblCODE.Location = New System.Drawing.Point(583, 11)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCODE.Size = New System.Drawing.Size(47, 19)
        Me.lblCODE.TabIndex = 4
        Me.lblCODE.Text = "مسلسل"
        '
        'lblCONTACTNAME
        '
        Me.lblCONTACTNAME.AutoSize = True
        Me.lblCONTACTNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblCONTACTNAME.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCONTACTNAME.ForeColor = System.Drawing.Color.Black
        Me.lblCONTACTNAME.Location = New System.Drawing.Point(578, 89)
        Me.lblCONTACTNAME.Name = "lblCONTACTNAME"
        Me.lblCONTACTNAME.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCONTACTNAME.Size = New System.Drawing.Size(52, 19)
        Me.lblCONTACTNAME.TabIndex = 5
        Me.lblCONTACTNAME.Text = "المسئول"
        '
        'lblCONTACTTITLE
        '
        Me.lblCONTACTTITLE.AutoSize = True
        Me.lblCONTACTTITLE.BackColor = System.Drawing.Color.Transparent
        Me.lblCONTACTTITLE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCONTACTTITLE.ForeColor = System.Drawing.Color.Black
        Me.lblCONTACTTITLE.Location = New System.Drawing.Point(582, 115)
        Me.lblCONTACTTITLE.Name = "lblCONTACTTITLE"
        Me.lblCONTACTTITLE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCONTACTTITLE.Size = New System.Drawing.Size(48, 19)
        Me.lblCONTACTTITLE.TabIndex = 6
        Me.lblCONTACTTITLE.Text = "الوظيفة"
        '
        'lblEMAIL
        '
        Me.lblEMAIL.AutoSize = True
        Me.lblEMAIL.BackColor = System.Drawing.Color.Transparent
        Me.lblEMAIL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblEMAIL.ForeColor = System.Drawing.Color.Black
        Me.lblEMAIL.Location = New System.Drawing.Point(536, 220)
        Me.lblEMAIL.Name = "lblEMAIL"
        Me.lblEMAIL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblEMAIL.Size = New System.Drawing.Size(94, 19)
        Me.lblEMAIL.TabIndex = 7
        Me.lblEMAIL.Text = "البريد الالكترونى"
        '
        'TEXT3
        '
        Me.TEXT3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT3.ForeColor = System.Drawing.Color.Black
        Me.TEXT3.Location = New System.Drawing.Point(248, 60)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT3.Size = New System.Drawing.Size(280, 26)
        Me.TEXT3.TabIndex = 2
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT1
        '
        Me.TEXT1.Enabled = False
        Me.TEXT1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT1.ForeColor = System.Drawing.Color.Black
        Me.TEXT1.Location = New System.Drawing.Point(248, 8)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT1.Size = New System.Drawing.Size(280, 26)
        Me.TEXT1.TabIndex = 0
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT4
        '
        Me.TEXT4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT4.ForeColor = System.Drawing.Color.Black
        Me.TEXT4.Location = New System.Drawing.Point(248, 86)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT4.Size = New System.Drawing.Size(280, 26)
        Me.TEXT4.TabIndex = 3
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT8
        '
        Me.TEXT8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT8.ForeColor = System.Drawing.Color.Black
        Me.TEXT8.Location = New System.Drawing.Point(248, 217)
        Me.TEXT8.Name = "TEXT8"
        Me.TEXT8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT8.Size = New System.Drawing.Size(280, 26)
        Me.TEXT8.TabIndex = 8
        Me.TEXT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFAX
        '
        Me.lblFAX.AutoSize = True
        Me.lblFAX.BackColor = System.Drawing.Color.Transparent
        Me.lblFAX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblFAX.ForeColor = System.Drawing.Color.Black
        Me.lblFAX.Location = New System.Drawing.Point(584, 168)
        Me.lblFAX.Name = "lblFAX"
        Me.lblFAX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFAX.Size = New System.Drawing.Size(46, 19)
        Me.lblFAX.TabIndex = 13
        Me.lblFAX.Text = "الفاكس"
        '
        'lblMOBILE
        '
        Me.lblMOBILE.AutoSize = True
        Me.lblMOBILE.BackColor = System.Drawing.Color.Transparent
        Me.lblMOBILE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMOBILE.ForeColor = System.Drawing.Color.Black
        Me.lblMOBILE.Location = New System.Drawing.Point(580, 194)
        Me.lblMOBILE.Name = "lblMOBILE"
        Me.lblMOBILE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMOBILE.Size = New System.Drawing.Size(50, 19)
        Me.lblMOBILE.TabIndex = 14
        Me.lblMOBILE.Text = "الموبايل"
        '
        'lblNOTES
        '
        Me.lblNOTES.AutoSize = True
        Me.lblNOTES.BackColor = System.Drawing.Color.Transparent
        Me.lblNOTES.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblNOTES.ForeColor = System.Drawing.Color.Black
        Me.lblNOTES.Location = New System.Drawing.Point(555, 246)
        Me.lblNOTES.Name = "lblNOTES"
        Me.lblNOTES.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNOTES.Size = New System.Drawing.Size(75, 19)
        Me.lblNOTES.TabIndex = 15
        Me.lblNOTES.Text = "رصيد المورد"
        '
        'lblPHONE
        '
        Me.lblPHONE.AutoSize = True
        Me.lblPHONE.BackColor = System.Drawing.Color.Transparent
        Me.lblPHONE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblPHONE.ForeColor = System.Drawing.Color.Black
        Me.lblPHONE.Location = New System.Drawing.Point(580, 142)
        Me.lblPHONE.Name = "lblPHONE"
        Me.lblPHONE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblPHONE.Size = New System.Drawing.Size(50, 19)
        Me.lblPHONE.TabIndex = 16
        Me.lblPHONE.Text = "التليفون"
        '
        'lblVENDERNAME
        '
        Me.lblVENDERNAME.AutoSize = True
        Me.lblVENDERNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblVENDERNAME.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblVENDERNAME.ForeColor = System.Drawing.Color.Black
        Me.lblVENDERNAME.Location = New System.Drawing.Point(587, 34)
        Me.lblVENDERNAME.Name = "lblVENDERNAME"
        Me.lblVENDERNAME.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblVENDERNAME.Size = New System.Drawing.Size(43, 19)
        Me.lblVENDERNAME.TabIndex = 17
        Me.lblVENDERNAME.Text = "المورد"
        '
        'TEXT6
        '
        Me.TEXT6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT6.ForeColor = System.Drawing.Color.Black
        Me.TEXT6.Location = New System.Drawing.Point(248, 165)
        Me.TEXT6.Name = "TEXT6"
        Me.TEXT6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT6.Size = New System.Drawing.Size(280, 26)
        Me.TEXT6.TabIndex = 6
        Me.TEXT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT7
        '
        Me.TEXT7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT7.ForeColor = System.Drawing.Color.Black
        Me.TEXT7.Location = New System.Drawing.Point(248, 191)
        Me.TEXT7.Name = "TEXT7"
        Me.TEXT7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT7.Size = New System.Drawing.Size(280, 26)
        Me.TEXT7.TabIndex = 7
        Me.TEXT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT9
        '
        Me.TEXT9.Enabled = False
        Me.TEXT9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT9.ForeColor = System.Drawing.Color.Black
        Me.TEXT9.Location = New System.Drawing.Point(248, 243)
        Me.TEXT9.Name = "TEXT9"
        Me.TEXT9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT9.Size = New System.Drawing.Size(280, 26)
        Me.TEXT9.TabIndex = 9
        Me.TEXT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT5
        '
        Me.TEXT5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT5.ForeColor = System.Drawing.Color.Black
        Me.TEXT5.Location = New System.Drawing.Point(248, 139)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT5.Size = New System.Drawing.Size(280, 26)
        Me.TEXT5.TabIndex = 5
        Me.TEXT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT2
        '
        Me.TEXT2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT2.ForeColor = System.Drawing.Color.Black
        Me.TEXT2.Location = New System.Drawing.Point(248, 34)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT2.Size = New System.Drawing.Size(280, 26)
        Me.TEXT2.TabIndex = 1
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LISTBOX
        '
        Me.LISTBOX.BackColor = System.Drawing.Color.Pink
        Me.LISTBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LISTBOX.DisplayMember = "SUPPLIERS.SPLY2"
        Me.LISTBOX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LISTBOX.ForeColor = System.Drawing.Color.Black
        Me.LISTBOX.ItemHeight = 19
        Me.LISTBOX.Location = New System.Drawing.Point(8, 8)
        Me.LISTBOX.Name = "LISTBOX"
        Me.LISTBOX.Size = New System.Drawing.Size(224, 251)
        Me.LISTBOX.TabIndex = 126
        '
        'ComboBox1
        '
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.Items.AddRange(New Object() {"رئيس مجلس ادارة", "نائب  رئيس مجلس ادارة", "عضو مجلس ادارة", "رئيس قطاع", "مدير عام", "مدير ادارة", "مهندس", "طبيب", "صيدلى", "محاسب", "محامى", "مدرس", "اخصائى كمبيوتر", "فنى", "سائق", "عامل"})
        Me.ComboBox1.Location = New System.Drawing.Point(248, 112)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(280, 27)
        Me.ComboBox1.TabIndex = 4
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.ForeColor = System.Drawing.Color.Black
        Me.RECORDSLABEL.Location = New System.Drawing.Point(88, 282)
        Me.RECORDSLABEL.Name = "RECORDSLABEL"
        Me.RECORDSLABEL.Size = New System.Drawing.Size(176, 32)
        Me.RECORDSLABEL.TabIndex = 301
        Me.RECORDSLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LASTBUTTON
        '
        Me.LASTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.LASTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LASTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.LASTBUTTON.Location = New System.Drawing.Point(8, 282)
        Me.LASTBUTTON.Name = "LASTBUTTON"
        Me.LASTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LASTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.LASTBUTTON.TabIndex = 300
        Me.LASTBUTTON.Text = "| <"
        Me.LASTBUTTON.UseVisualStyleBackColor = False
        '
        'PREVIOUSBUTTON
        '
        Me.PREVIOUSBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PREVIOUSBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PREVIOUSBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PREVIOUSBUTTON.Location = New System.Drawing.Point(264, 282)
        Me.PREVIOUSBUTTON.Name = "PREVIOUSBUTTON"
        Me.PREVIOUSBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PREVIOUSBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.PREVIOUSBUTTON.TabIndex = 299
        Me.PREVIOUSBUTTON.Text = "> "
        Me.PREVIOUSBUTTON.UseVisualStyleBackColor = False
        '
        'NEXTBUTTON
        '
        Me.NEXTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.NEXTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NEXTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.NEXTBUTTON.Location = New System.Drawing.Point(48, 282)
        Me.NEXTBUTTON.Name = "NEXTBUTTON"
        Me.NEXTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NEXTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.NEXTBUTTON.TabIndex = 298
        Me.NEXTBUTTON.Text = " <"
        Me.NEXTBUTTON.UseVisualStyleBackColor = False
        '
        'FIRSTBUTTON
        '
        Me.FIRSTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.FIRSTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FIRSTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.FIRSTBUTTON.Location = New System.Drawing.Point(304, 282)
        Me.FIRSTBUTTON.Name = "FIRSTBUTTON"
        Me.FIRSTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FIRSTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.FIRSTBUTTON.TabIndex = 297
        Me.FIRSTBUTTON.Text = "> |"
        Me.FIRSTBUTTON.UseVisualStyleBackColor = False
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PRINTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRINTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PRINTBUTTON.Location = New System.Drawing.Point(8, 320)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.PRINTBUTTON.TabIndex = 296
        Me.PRINTBUTTON.Text = "طباعة"
        Me.PRINTBUTTON.UseVisualStyleBackColor = False
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.DELETEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DELETEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.DELETEBUTTON.Location = New System.Drawing.Point(80, 320)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.DELETEBUTTON.TabIndex = 295
        Me.DELETEBUTTON.Text = "حذف"
        Me.DELETEBUTTON.UseVisualStyleBackColor = False
        '
        'ADDBUTTON
        '
        Me.ADDBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.ADDBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADDBUTTON.ForeColor = System.Drawing.Color.Black
        Me.ADDBUTTON.Location = New System.Drawing.Point(368, 320)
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
        Me.BUTTONCANCEL.Location = New System.Drawing.Point(152, 320)
        Me.BUTTONCANCEL.Name = "BUTTONCANCEL"
        Me.BUTTONCANCEL.Size = New System.Drawing.Size(72, 32)
        Me.BUTTONCANCEL.TabIndex = 323
        Me.BUTTONCANCEL.Text = "الغاء"
        Me.BUTTONCANCEL.UseVisualStyleBackColor = False
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.EDITBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EDITBUTTON.ForeColor = System.Drawing.Color.Black
        Me.EDITBUTTON.Location = New System.Drawing.Point(224, 320)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.EDITBUTTON.TabIndex = 344
        Me.EDITBUTTON.Text = "تعديل"
        Me.EDITBUTTON.UseVisualStyleBackColor = False
        '
        'SAVEBUTTON
        '
        Me.SAVEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.SAVEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SAVEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.SAVEBUTTON.Location = New System.Drawing.Point(296, 320)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.SAVEBUTTON.TabIndex = 343
        Me.SAVEBUTTON.Text = "حفظ "
        Me.SAVEBUTTON.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Pink
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(8, 368)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(622, 112)
        Me.GroupBox1.TabIndex = 345
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "استعلام عن مورد"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(527, 72)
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
        Me.RadioButton1.Location = New System.Drawing.Point(501, 25)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton1.Size = New System.Drawing.Size(115, 23)
        Me.RadioButton1.TabIndex = 242
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "بيانات مورد واحد"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.Location = New System.Drawing.Point(6, 25)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox2.Size = New System.Drawing.Size(344, 27)
        Me.ComboBox2.TabIndex = 0
        '
        'frmSupplies1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(642, 492)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.EDITBUTTON)
        Me.Controls.Add(Me.SAVEBUTTON)
        Me.Controls.Add(Me.BUTTONCANCEL)
        Me.Controls.Add(Me.RECORDSLABEL)
        Me.Controls.Add(Me.LASTBUTTON)
        Me.Controls.Add(Me.PREVIOUSBUTTON)
        Me.Controls.Add(Me.NEXTBUTTON)
        Me.Controls.Add(Me.FIRSTBUTTON)
        Me.Controls.Add(Me.PRINTBUTTON)
        Me.Controls.Add(Me.DELETEBUTTON)
        Me.Controls.Add(Me.ADDBUTTON)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.LISTBOX)
        Me.Controls.Add(Me.lblADDRESS)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblCONTACTNAME)
        Me.Controls.Add(Me.lblCONTACTTITLE)
        Me.Controls.Add(Me.lblEMAIL)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.TEXT8)
        Me.Controls.Add(Me.lblFAX)
        Me.Controls.Add(Me.lblMOBILE)
        Me.Controls.Add(Me.lblNOTES)
        Me.Controls.Add(Me.lblPHONE)
        Me.Controls.Add(Me.lblVENDERNAME)
        Me.Controls.Add(Me.TEXT6)
        Me.Controls.Add(Me.TEXT7)
        Me.Controls.Add(Me.TEXT9)
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.TEXT2)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSupplies1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بيانات الموردين"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
