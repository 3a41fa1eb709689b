<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccounts4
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

    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblOTHERCREDITBALANCE As System.Windows.Forms.Label
    Friend WithEvents lblOTHERDEBITBALANCE As System.Windows.Forms.Label
    Friend WithEvents lblTOTALASSESTS As System.Windows.Forms.Label
    Friend WithEvents lblTOTALBANKS As System.Windows.Forms.Label
    Friend WithEvents lblTOTALLOSSES As System.Windows.Forms.Label
    Friend WithEvents lblTOTALMONEY As System.Windows.Forms.Label
    Friend WithEvents lblTOTALPURCHASES As System.Windows.Forms.Label
    Friend WithEvents lblTOTALSALES As System.Windows.Forms.Label
    Friend WithEvents lblTOTALSTOCKS As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PRINTBUTTON As System.Windows.Forms.Button
    Friend WithEvents DELETEBUTTON As System.Windows.Forms.Button
    Friend WithEvents EDITBUTTON As System.Windows.Forms.Button
    Friend WithEvents SAVEBUTTON As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TEXT10 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT7 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT5 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT3 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT8 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT9 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT4 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT6 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT11 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT12 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccounts4))
        Me.lblOTHERCREDITBALANCE = New System.Windows.Forms.Label
        Me.lblOTHERDEBITBALANCE = New System.Windows.Forms.Label
        Me.lblTOTALASSESTS = New System.Windows.Forms.Label
        Me.lblTOTALBANKS = New System.Windows.Forms.Label
        Me.lblTOTALLOSSES = New System.Windows.Forms.Label
        Me.TEXT10 = New System.Windows.Forms.TextBox
        Me.TEXT7 = New System.Windows.Forms.TextBox
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.TEXT5 = New System.Windows.Forms.TextBox
        Me.TEXT3 = New System.Windows.Forms.TextBox
        Me.lblTOTALMONEY = New System.Windows.Forms.Label
        Me.lblTOTALPURCHASES = New System.Windows.Forms.Label
        Me.lblTOTALSALES = New System.Windows.Forms.Label
        Me.lblTOTALSTOCKS = New System.Windows.Forms.Label
        Me.TEXT8 = New System.Windows.Forms.TextBox
        Me.TEXT9 = New System.Windows.Forms.TextBox
        Me.TEXT4 = New System.Windows.Forms.TextBox
        Me.TEXT6 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TEXT11 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TEXT12 = New System.Windows.Forms.TextBox
        Me.PRINTBUTTON = New System.Windows.Forms.Button
        Me.DELETEBUTTON = New System.Windows.Forms.Button
        Me.EDITBUTTON = New System.Windows.Forms.Button
        Me.SAVEBUTTON = New System.Windows.Forms.Button
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblOTHERCREDITBALANCE
        '
        Me.lblOTHERCREDITBALANCE.AutoSize = True
        Me.lblOTHERCREDITBALANCE.BackColor = System.Drawing.Color.Transparent
        Me.lblOTHERCREDITBALANCE.ForeColor = System.Drawing.Color.Black
        Me.lblOTHERCREDITBALANCE.Location = New System.Drawing.Point(197, 245)
        Me.lblOTHERCREDITBALANCE.Name = "lblOTHERCREDITBALANCE"
        Me.lblOTHERCREDITBALANCE.Size = New System.Drawing.Size(103, 19)
        Me.lblOTHERCREDITBALANCE.TabIndex = 3
        Me.lblOTHERCREDITBALANCE.Text = "ارصدة دائنة آخرى"
        '
        'lblOTHERDEBITBALANCE
        '
        Me.lblOTHERDEBITBALANCE.AutoSize = True
        Me.lblOTHERDEBITBALANCE.BackColor = System.Drawing.Color.Transparent
        Me.lblOTHERDEBITBALANCE.ForeColor = System.Drawing.Color.Black
        Me.lblOTHERDEBITBALANCE.Location = New System.Drawing.Point(194, 167)
        Me.lblOTHERDEBITBALANCE.Name = "lblOTHERDEBITBALANCE"
        Me.lblOTHERDEBITBALANCE.Size = New System.Drawing.Size(106, 19)
        Me.lblOTHERDEBITBALANCE.TabIndex = 4
        Me.lblOTHERDEBITBALANCE.Text = "ارصدة مدينة آخرى"
        '
        'lblTOTALASSESTS
        '
        Me.lblTOTALASSESTS.AutoSize = True
        Me.lblTOTALASSESTS.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALASSESTS.ForeColor = System.Drawing.Color.Black
        Me.lblTOTALASSESTS.Location = New System.Drawing.Point(191, 37)
        Me.lblTOTALASSESTS.Name = "lblTOTALASSESTS"
        Me.lblTOTALASSESTS.Size = New System.Drawing.Size(109, 19)
        Me.lblTOTALASSESTS.TabIndex = 5
        Me.lblTOTALASSESTS.Text = "قيمة الاصول الثابتة"
        '
        'lblTOTALBANKS
        '
        Me.lblTOTALBANKS.AutoSize = True
        Me.lblTOTALBANKS.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALBANKS.ForeColor = System.Drawing.Color.Black
        Me.lblTOTALBANKS.Location = New System.Drawing.Point(222, 115)
        Me.lblTOTALBANKS.Name = "lblTOTALBANKS"
        Me.lblTOTALBANKS.Size = New System.Drawing.Size(78, 19)
        Me.lblTOTALBANKS.TabIndex = 6
        Me.lblTOTALBANKS.Text = "ارصدة البنوك"
        '
        'lblTOTALLOSSES
        '
        Me.lblTOTALLOSSES.AutoSize = True
        Me.lblTOTALLOSSES.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALLOSSES.ForeColor = System.Drawing.Color.Black
        Me.lblTOTALLOSSES.Location = New System.Drawing.Point(226, 63)
        Me.lblTOTALLOSSES.Name = "lblTOTALLOSSES"
        Me.lblTOTALLOSSES.Size = New System.Drawing.Size(74, 19)
        Me.lblTOTALLOSSES.TabIndex = 7
        Me.lblTOTALLOSSES.Text = "قيمة الاهلاك"
        '
        'TEXT10
        '
        Me.TEXT10.ForeColor = System.Drawing.Color.Black
        Me.TEXT10.Location = New System.Drawing.Point(8, 242)
        Me.TEXT10.Name = "TEXT10"
        Me.TEXT10.Size = New System.Drawing.Size(184, 26)
        Me.TEXT10.TabIndex = 9
        Me.TEXT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT7
        '
        Me.TEXT7.ForeColor = System.Drawing.Color.Black
        Me.TEXT7.Location = New System.Drawing.Point(8, 164)
        Me.TEXT7.Name = "TEXT7"
        Me.TEXT7.Size = New System.Drawing.Size(184, 26)
        Me.TEXT7.TabIndex = 6
        Me.TEXT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT2
        '
        Me.TEXT2.ForeColor = System.Drawing.Color.Black
        Me.TEXT2.Location = New System.Drawing.Point(8, 34)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.Size = New System.Drawing.Size(184, 26)
        Me.TEXT2.TabIndex = 1
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT5
        '
        Me.TEXT5.ForeColor = System.Drawing.Color.Black
        Me.TEXT5.Location = New System.Drawing.Point(8, 112)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.Size = New System.Drawing.Size(184, 26)
        Me.TEXT5.TabIndex = 4
        Me.TEXT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT3
        '
        Me.TEXT3.ForeColor = System.Drawing.Color.Black
        Me.TEXT3.Location = New System.Drawing.Point(8, 60)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.Size = New System.Drawing.Size(184, 26)
        Me.TEXT3.TabIndex = 2
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTOTALMONEY
        '
        Me.lblTOTALMONEY.AutoSize = True
        Me.lblTOTALMONEY.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALMONEY.ForeColor = System.Drawing.Color.Black
        Me.lblTOTALMONEY.Location = New System.Drawing.Point(236, 193)
        Me.lblTOTALMONEY.Name = "lblTOTALMONEY"
        Me.lblTOTALMONEY.Size = New System.Drawing.Size(64, 19)
        Me.lblTOTALMONEY.TabIndex = 13
        Me.lblTOTALMONEY.Text = "رأس المال"
        '
        'lblTOTALPURCHASES
        '
        Me.lblTOTALPURCHASES.AutoSize = True
        Me.lblTOTALPURCHASES.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALPURCHASES.ForeColor = System.Drawing.Color.Black
        Me.lblTOTALPURCHASES.Location = New System.Drawing.Point(207, 219)
        Me.lblTOTALPURCHASES.Name = "lblTOTALPURCHASES"
        Me.lblTOTALPURCHASES.Size = New System.Drawing.Size(93, 19)
        Me.lblTOTALPURCHASES.TabIndex = 14
        Me.lblTOTALPURCHASES.Text = "ارصدة الموردين"
        '
        'lblTOTALSALES
        '
        Me.lblTOTALSALES.AutoSize = True
        Me.lblTOTALSALES.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALSALES.ForeColor = System.Drawing.Color.Black
        Me.lblTOTALSALES.Location = New System.Drawing.Point(216, 89)
        Me.lblTOTALSALES.Name = "lblTOTALSALES"
        Me.lblTOTALSALES.Size = New System.Drawing.Size(84, 19)
        Me.lblTOTALSALES.TabIndex = 15
        Me.lblTOTALSALES.Text = "ارصدة العملاء"
        '
        'lblTOTALSTOCKS
        '
        Me.lblTOTALSTOCKS.AutoSize = True
        Me.lblTOTALSTOCKS.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALSTOCKS.ForeColor = System.Drawing.Color.Black
        Me.lblTOTALSTOCKS.Location = New System.Drawing.Point(211, 141)
        Me.lblTOTALSTOCKS.Name = "lblTOTALSTOCKS"
        Me.lblTOTALSTOCKS.Size = New System.Drawing.Size(89, 19)
        Me.lblTOTALSTOCKS.TabIndex = 16
        Me.lblTOTALSTOCKS.Text = "ارصدة المخازن"
        '
        'TEXT8
        '
        Me.TEXT8.ForeColor = System.Drawing.Color.Black
        Me.TEXT8.Location = New System.Drawing.Point(8, 190)
        Me.TEXT8.Name = "TEXT8"
        Me.TEXT8.Size = New System.Drawing.Size(184, 26)
        Me.TEXT8.TabIndex = 7
        Me.TEXT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT9
        '
        Me.TEXT9.ForeColor = System.Drawing.Color.Black
        Me.TEXT9.Location = New System.Drawing.Point(8, 216)
        Me.TEXT9.Name = "TEXT9"
        Me.TEXT9.Size = New System.Drawing.Size(184, 26)
        Me.TEXT9.TabIndex = 8
        Me.TEXT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT4
        '
        Me.TEXT4.ForeColor = System.Drawing.Color.Black
        Me.TEXT4.Location = New System.Drawing.Point(8, 86)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.Size = New System.Drawing.Size(184, 26)
        Me.TEXT4.TabIndex = 3
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT6
        '
        Me.TEXT6.ForeColor = System.Drawing.Color.Black
        Me.TEXT6.Location = New System.Drawing.Point(8, 138)
        Me.TEXT6.Name = "TEXT6"
        Me.TEXT6.Size = New System.Drawing.Size(184, 26)
        Me.TEXT6.TabIndex = 5
        Me.TEXT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(375, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 19)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "اجمالى الاصول"
        '
        'TEXT11
        '
        Me.TEXT11.Enabled = False
        Me.TEXT11.ForeColor = System.Drawing.Color.Black
        Me.TEXT11.Location = New System.Drawing.Point(320, 34)
        Me.TEXT11.Name = "TEXT11"
        Me.TEXT11.Size = New System.Drawing.Size(144, 26)
        Me.TEXT11.TabIndex = 10
        Me.TEXT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(372, 193)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 19)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "اجمالى الخصوم"
        '
        'TEXT12
        '
        Me.TEXT12.Enabled = False
        Me.TEXT12.ForeColor = System.Drawing.Color.Black
        Me.TEXT12.Location = New System.Drawing.Point(320, 218)
        Me.TEXT12.Name = "TEXT12"
        Me.TEXT12.Size = New System.Drawing.Size(144, 26)
        Me.TEXT12.TabIndex = 11
        Me.TEXT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PRINTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRINTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PRINTBUTTON.Location = New System.Drawing.Point(8, 280)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.PRINTBUTTON.TabIndex = 267
        Me.PRINTBUTTON.Text = "طباعة"
        Me.PRINTBUTTON.UseVisualStyleBackColor = False
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.DELETEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DELETEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.DELETEBUTTON.Location = New System.Drawing.Point(80, 280)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.DELETEBUTTON.TabIndex = 266
        Me.DELETEBUTTON.Text = "حذف"
        Me.DELETEBUTTON.UseVisualStyleBackColor = False
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.EDITBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EDITBUTTON.ForeColor = System.Drawing.Color.Black
        Me.EDITBUTTON.Location = New System.Drawing.Point(152, 280)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.EDITBUTTON.TabIndex = 308
        Me.EDITBUTTON.Text = "تعديل"
        Me.EDITBUTTON.UseVisualStyleBackColor = False
        '
        'SAVEBUTTON
        '
        Me.SAVEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.SAVEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SAVEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.SAVEBUTTON.Location = New System.Drawing.Point(224, 280)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.SAVEBUTTON.TabIndex = 307
        Me.SAVEBUTTON.Text = "حفظ "
        Me.SAVEBUTTON.UseVisualStyleBackColor = False
        '
        'TEXT1
        '
        Me.TEXT1.ForeColor = System.Drawing.Color.Black
        Me.TEXT1.Location = New System.Drawing.Point(8, 8)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(184, 26)
        Me.TEXT1.TabIndex = 0
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(253, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 19)
        Me.Label3.TabIndex = 310
        Me.Label3.Text = "مسلسل"
        '
        'frmAccounts4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(474, 324)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.TEXT12)
        Me.Controls.Add(Me.TEXT11)
        Me.Controls.Add(Me.TEXT10)
        Me.Controls.Add(Me.TEXT7)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.TEXT8)
        Me.Controls.Add(Me.TEXT9)
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.TEXT6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.EDITBUTTON)
        Me.Controls.Add(Me.SAVEBUTTON)
        Me.Controls.Add(Me.PRINTBUTTON)
        Me.Controls.Add(Me.DELETEBUTTON)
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
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAccounts4"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الميزانية العامة"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
