<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompany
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

    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DELETEBUTTON As System.Windows.Forms.Button
    Friend WithEvents LOGOBUTTON As System.Windows.Forms.Button
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT6 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT5 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT4 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT3 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents EDITBUTTON As System.Windows.Forms.Button
    Friend WithEvents SAVEBUTTON As System.Windows.Forms.Button
    Friend WithEvents LOGOBUTTON2 As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompany))
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.Label5 = New System.Windows.Forms.Label
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.TEXT6 = New System.Windows.Forms.TextBox
        Me.TEXT5 = New System.Windows.Forms.TextBox
        Me.TEXT4 = New System.Windows.Forms.TextBox
        Me.TEXT3 = New System.Windows.Forms.TextBox
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LOGOBUTTON = New System.Windows.Forms.Button
        Me.DELETEBUTTON = New System.Windows.Forms.Button
        Me.EDITBUTTON = New System.Windows.Forms.Button
        Me.SAVEBUTTON = New System.Windows.Forms.Button
        Me.LOGOBUTTON2 = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE COMPANY SET COMPANYADDRESS = ?, COMPANYCODE = ?, COMPANYEMAIL = ?, COMPANY" & _
            "FAX = ?, COMPANYLOGO = ?, COMPANYNAME = ?, COMPANYPHONE = ? WHERE (COMPANYCODE =" & _
            " ?)"
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("COMPANYADDRESS", System.Data.OleDb.OleDbType.VarWChar, 255, "COMPANYADDRESS"), New System.Data.OleDb.OleDbParameter("COMPANYCODE", System.Data.OleDb.OleDbType.[Double], 0, "COMPANYCODE"), New System.Data.OleDb.OleDbParameter("COMPANYEMAIL", System.Data.OleDb.OleDbType.VarWChar, 255, "COMPANYEMAIL"), New System.Data.OleDb.OleDbParameter("COMPANYFAX", System.Data.OleDb.OleDbType.VarWChar, 255, "COMPANYFAX"), New System.Data.OleDb.OleDbParameter("COMPANYLOGO", System.Data.OleDb.OleDbType.VarBinary, 0, "COMPANYLOGO"), New System.Data.OleDb.OleDbParameter("COMPANYNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "COMPANYNAME"), New System.Data.OleDb.OleDbParameter("COMPANYPHONE", System.Data.OleDb.OleDbType.VarWChar, 255, "COMPANYPHONE"), New System.Data.OleDb.OleDbParameter("Original_COMPANYCODE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COMPANYCODE", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT COMPANYADDRESS, COMPANYCODE, COMPANYEMAIL, COMPANYFAX, COMPANYLOGO, COMPAN" & _
            "YNAME, COMPANYPHONE FROM COMPANY"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO COMPANY(COMPANYADDRESS, COMPANYCODE, COMPANYEMAIL, COMPANYFAX, COMPAN" & _
            "YLOGO, COMPANYNAME, COMPANYPHONE) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("COMPANYADDRESS", System.Data.OleDb.OleDbType.VarWChar, 255, "COMPANYADDRESS"), New System.Data.OleDb.OleDbParameter("COMPANYCODE", System.Data.OleDb.OleDbType.[Double], 0, "COMPANYCODE"), New System.Data.OleDb.OleDbParameter("COMPANYEMAIL", System.Data.OleDb.OleDbType.VarWChar, 255, "COMPANYEMAIL"), New System.Data.OleDb.OleDbParameter("COMPANYFAX", System.Data.OleDb.OleDbType.VarWChar, 255, "COMPANYFAX"), New System.Data.OleDb.OleDbParameter("COMPANYLOGO", System.Data.OleDb.OleDbType.VarBinary, 0, "COMPANYLOGO"), New System.Data.OleDb.OleDbParameter("COMPANYNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "COMPANYNAME"), New System.Data.OleDb.OleDbParameter("COMPANYPHONE", System.Data.OleDb.OleDbType.VarWChar, 255, "COMPANYPHONE")})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM COMPANY WHERE (COMPANYCODE = ?)"
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_COMPANYCODE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COMPANYCODE", System.Data.DataRowVersion.Original, Nothing)})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(535, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 19)
        Me.Label5.TabIndex = 175
        Me.Label5.Text = "مسلسل"
        '
        'TEXT1
        '
        Me.TEXT1.Location = New System.Drawing.Point(122, 16)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(368, 26)
        Me.TEXT1.TabIndex = 0
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT6
        '
        Me.TEXT6.Location = New System.Drawing.Point(122, 146)
        Me.TEXT6.Name = "TEXT6"
        Me.TEXT6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT6.Size = New System.Drawing.Size(368, 26)
        Me.TEXT6.TabIndex = 5
        Me.TEXT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT5
        '
        Me.TEXT5.Location = New System.Drawing.Point(122, 120)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.Size = New System.Drawing.Size(368, 26)
        Me.TEXT5.TabIndex = 4
        Me.TEXT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT4
        '
        Me.TEXT4.Location = New System.Drawing.Point(122, 94)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.Size = New System.Drawing.Size(368, 26)
        Me.TEXT4.TabIndex = 3
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT3
        '
        Me.TEXT3.Location = New System.Drawing.Point(122, 68)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.Size = New System.Drawing.Size(368, 26)
        Me.TEXT3.TabIndex = 2
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT2
        '
        Me.TEXT2.Location = New System.Drawing.Point(122, 42)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.Size = New System.Drawing.Size(368, 26)
        Me.TEXT2.TabIndex = 1
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(13, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(96, 47)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 174
        Me.PictureBox1.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(496, 149)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 19)
        Me.Label9.TabIndex = 171
        Me.Label9.Text = "البريد الكترونى"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(536, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 19)
        Me.Label4.TabIndex = 168
        Me.Label4.Text = "الفاكس"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(532, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 19)
        Me.Label3.TabIndex = 166
        Me.Label3.Text = "التليفون"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(535, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 19)
        Me.Label2.TabIndex = 164
        Me.Label2.Text = "العنوان"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(545, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 19)
        Me.Label1.TabIndex = 162
        Me.Label1.Text = "الاسم"
        '
        'LOGOBUTTON
        '
        Me.LOGOBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.LOGOBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LOGOBUTTON.ForeColor = System.Drawing.Color.Black
        Me.LOGOBUTTON.Location = New System.Drawing.Point(13, 85)
        Me.LOGOBUTTON.Name = "LOGOBUTTON"
        Me.LOGOBUTTON.Size = New System.Drawing.Size(96, 32)
        Me.LOGOBUTTON.TabIndex = 6
        Me.LOGOBUTTON.Text = "اختيار الشعار"
        Me.LOGOBUTTON.UseVisualStyleBackColor = False
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.DELETEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DELETEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.DELETEBUTTON.Location = New System.Drawing.Point(13, 192)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Size = New System.Drawing.Size(64, 32)
        Me.DELETEBUTTON.TabIndex = 279
        Me.DELETEBUTTON.Text = "حذف"
        Me.DELETEBUTTON.UseVisualStyleBackColor = False
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.EDITBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EDITBUTTON.ForeColor = System.Drawing.Color.Black
        Me.EDITBUTTON.Location = New System.Drawing.Point(77, 192)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Size = New System.Drawing.Size(64, 32)
        Me.EDITBUTTON.TabIndex = 316
        Me.EDITBUTTON.Text = "تعديل"
        Me.EDITBUTTON.UseVisualStyleBackColor = False
        '
        'SAVEBUTTON
        '
        Me.SAVEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.SAVEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SAVEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.SAVEBUTTON.Location = New System.Drawing.Point(141, 192)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Size = New System.Drawing.Size(64, 32)
        Me.SAVEBUTTON.TabIndex = 315
        Me.SAVEBUTTON.Text = "حفظ "
        Me.SAVEBUTTON.UseVisualStyleBackColor = False
        '
        'LOGOBUTTON2
        '
        Me.LOGOBUTTON2.BackColor = System.Drawing.Color.Transparent
        Me.LOGOBUTTON2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LOGOBUTTON2.ForeColor = System.Drawing.Color.Black
        Me.LOGOBUTTON2.Location = New System.Drawing.Point(12, 140)
        Me.LOGOBUTTON2.Name = "LOGOBUTTON2"
        Me.LOGOBUTTON2.Size = New System.Drawing.Size(96, 32)
        Me.LOGOBUTTON2.TabIndex = 317
        Me.LOGOBUTTON2.Text = "تعديل الشعار"
        Me.LOGOBUTTON2.UseVisualStyleBackColor = False
        '
        'frmCompany
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.ClientSize = New System.Drawing.Size(591, 241)
        Me.Controls.Add(Me.LOGOBUTTON2)
        Me.Controls.Add(Me.EDITBUTTON)
        Me.Controls.Add(Me.SAVEBUTTON)
        Me.Controls.Add(Me.LOGOBUTTON)
        Me.Controls.Add(Me.DELETEBUTTON)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.TEXT6)
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCompany"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بيانات المنشأة"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
