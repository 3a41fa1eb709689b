Partial Class frmAccounts3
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

    Friend WithEvents lblCREDITSBENEFIT As System.Windows.Forms.Label
    Friend WithEvents lblGENERALCHARGE As System.Windows.Forms.Label
    Friend WithEvents lblINCOMETAX As System.Windows.Forms.Label
    Friend WithEvents lblLIMITS As System.Windows.Forms.Label
    Friend WithEvents lblMONEYBENEFIT As System.Windows.Forms.Label
    Friend WithEvents lblNETSALES As System.Windows.Forms.Label
    Friend WithEvents lblNETTOTALBENEFITS As System.Windows.Forms.Label
    Friend WithEvents lblNETTOTALBENEFITSAFTERTAX As System.Windows.Forms.Label
    Friend WithEvents lblNETTOTALBENEFITSBEFORETAX As System.Windows.Forms.Label
    Friend WithEvents lblNETTOTALSALESBENEFITS As System.Windows.Forms.Label
    Friend WithEvents lblOTHERBENEFIT As System.Windows.Forms.Label
    Friend WithEvents lblOTHERLIMITS As System.Windows.Forms.Label
    Friend WithEvents lblPAYMENTCHARGE As System.Windows.Forms.Label
    Friend WithEvents lblSALESCHARGE As System.Windows.Forms.Label
    Friend WithEvents lblTOTALBENEFITS As System.Windows.Forms.Label
    Friend WithEvents lblTOTALCHARGES As System.Windows.Forms.Label
    Friend WithEvents PRINTBUTTON As System.Windows.Forms.Button
    Friend WithEvents DELETEBUTTON As System.Windows.Forms.Button
    Friend WithEvents EDITBUTTON As System.Windows.Forms.Button
    Friend WithEvents SAVEBUTTON As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TEXT10 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT5 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT16 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT7 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT9 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT13 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT17 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT15 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT4 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT11 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT14 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT6 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT3 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT12 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT8 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccounts3))
        Me.lblCREDITSBENEFIT = New System.Windows.Forms.Label
        Me.lblGENERALCHARGE = New System.Windows.Forms.Label
        Me.lblINCOMETAX = New System.Windows.Forms.Label
        Me.lblLIMITS = New System.Windows.Forms.Label
        Me.lblMONEYBENEFIT = New System.Windows.Forms.Label
        Me.lblNETSALES = New System.Windows.Forms.Label
        Me.lblNETTOTALBENEFITS = New System.Windows.Forms.Label
        Me.lblNETTOTALBENEFITSAFTERTAX = New System.Windows.Forms.Label
        Me.TEXT10 = New System.Windows.Forms.TextBox
        Me.TEXT5 = New System.Windows.Forms.TextBox
        Me.TEXT16 = New System.Windows.Forms.TextBox
        Me.TEXT7 = New System.Windows.Forms.TextBox
        Me.TEXT9 = New System.Windows.Forms.TextBox
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.TEXT13 = New System.Windows.Forms.TextBox
        Me.TEXT17 = New System.Windows.Forms.TextBox
        Me.lblNETTOTALBENEFITSBEFORETAX = New System.Windows.Forms.Label
        Me.lblNETTOTALSALESBENEFITS = New System.Windows.Forms.Label
        Me.lblOTHERBENEFIT = New System.Windows.Forms.Label
        Me.lblOTHERLIMITS = New System.Windows.Forms.Label
        Me.lblPAYMENTCHARGE = New System.Windows.Forms.Label
        Me.lblSALESCHARGE = New System.Windows.Forms.Label
        Me.lblTOTALBENEFITS = New System.Windows.Forms.Label
        Me.lblTOTALCHARGES = New System.Windows.Forms.Label
        Me.TEXT15 = New System.Windows.Forms.TextBox
        Me.TEXT4 = New System.Windows.Forms.TextBox
        Me.TEXT11 = New System.Windows.Forms.TextBox
        Me.TEXT14 = New System.Windows.Forms.TextBox
        Me.TEXT6 = New System.Windows.Forms.TextBox
        Me.TEXT3 = New System.Windows.Forms.TextBox
        Me.TEXT12 = New System.Windows.Forms.TextBox
        Me.TEXT8 = New System.Windows.Forms.TextBox
        Me.PRINTBUTTON = New System.Windows.Forms.Button
        Me.DELETEBUTTON = New System.Windows.Forms.Button
        Me.EDITBUTTON = New System.Windows.Forms.Button
        Me.SAVEBUTTON = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblCREDITSBENEFIT
        '
        Me.lblCREDITSBENEFIT.AutoSize = True
        Me.lblCREDITSBENEFIT.BackColor = System.Drawing.Color.Transparent
        Me.lblCREDITSBENEFIT.ForeColor = System.Drawing.Color.Black
        Me.lblCREDITSBENEFIT.Location = New System.Drawing.Point(336, 245)
        Me.lblCREDITSBENEFIT.Name = "lblCREDITSBENEFIT"
        Me.lblCREDITSBENEFIT.Size = New System.Drawing.Size(62, 19)
        Me.lblCREDITSBENEFIT.TabIndex = 3
        Me.lblCREDITSBENEFIT.Text = "فوائد دائنة"
        '
        'lblGENERALCHARGE
        '
        Me.lblGENERALCHARGE.AutoSize = True
        Me.lblGENERALCHARGE.BackColor = System.Drawing.Color.Transparent
        Me.lblGENERALCHARGE.ForeColor = System.Drawing.Color.Black
        Me.lblGENERALCHARGE.Location = New System.Drawing.Point(246, 115)
        Me.lblGENERALCHARGE.Name = "lblGENERALCHARGE"
        Me.lblGENERALCHARGE.Size = New System.Drawing.Size(152, 19)
        Me.lblGENERALCHARGE.TabIndex = 4
        Me.lblGENERALCHARGE.Text = "مصروفات ادارية و عمومية"
        '
        'lblINCOMETAX
        '
        Me.lblINCOMETAX.AutoSize = True
        Me.lblINCOMETAX.BackColor = System.Drawing.Color.Transparent
        Me.lblINCOMETAX.ForeColor = System.Drawing.Color.Black
        Me.lblINCOMETAX.Location = New System.Drawing.Point(323, 401)
        Me.lblINCOMETAX.Name = "lblINCOMETAX"
        Me.lblINCOMETAX.Size = New System.Drawing.Size(75, 19)
        Me.lblINCOMETAX.TabIndex = 5
        Me.lblINCOMETAX.Text = "ضريبة الدخل"
        '
        'lblLIMITS
        '
        Me.lblLIMITS.AutoSize = True
        Me.lblLIMITS.BackColor = System.Drawing.Color.Transparent
        Me.lblLIMITS.ForeColor = System.Drawing.Color.Black
        Me.lblLIMITS.Location = New System.Drawing.Point(336, 167)
        Me.lblLIMITS.Name = "lblLIMITS"
        Me.lblLIMITS.Size = New System.Drawing.Size(62, 19)
        Me.lblLIMITS.TabIndex = 6
        Me.lblLIMITS.Text = "مخصصات"
        '
        'lblMONEYBENEFIT
        '
        Me.lblMONEYBENEFIT.AutoSize = True
        Me.lblMONEYBENEFIT.BackColor = System.Drawing.Color.Transparent
        Me.lblMONEYBENEFIT.ForeColor = System.Drawing.Color.Black
        Me.lblMONEYBENEFIT.Location = New System.Drawing.Point(219, 219)
        Me.lblMONEYBENEFIT.Name = "lblMONEYBENEFIT"
        Me.lblMONEYBENEFIT.Size = New System.Drawing.Size(179, 19)
        Me.lblMONEYBENEFIT.TabIndex = 7
        Me.lblMONEYBENEFIT.Text = "ايرادات استثمارية و اوراق مالية"
        '
        'lblNETSALES
        '
        Me.lblNETSALES.AutoSize = True
        Me.lblNETSALES.BackColor = System.Drawing.Color.Transparent
        Me.lblNETSALES.ForeColor = System.Drawing.Color.Black
        Me.lblNETSALES.Location = New System.Drawing.Point(306, 37)
        Me.lblNETSALES.Name = "lblNETSALES"
        Me.lblNETSALES.Size = New System.Drawing.Size(92, 19)
        Me.lblNETSALES.TabIndex = 8
        Me.lblNETSALES.Text = "اجمالى المبيعات"
        '
        'lblNETTOTALBENEFITS
        '
        Me.lblNETTOTALBENEFITS.AutoSize = True
        Me.lblNETTOTALBENEFITS.BackColor = System.Drawing.Color.Transparent
        Me.lblNETTOTALBENEFITS.ForeColor = System.Drawing.Color.Black
        Me.lblNETTOTALBENEFITS.Location = New System.Drawing.Point(319, 323)
        Me.lblNETTOTALBENEFITS.Name = "lblNETTOTALBENEFITS"
        Me.lblNETTOTALBENEFITS.Size = New System.Drawing.Size(79, 19)
        Me.lblNETTOTALBENEFITS.TabIndex = 9
        Me.lblNETTOTALBENEFITS.Text = "صافى الارباح"
        '
        'lblNETTOTALBENEFITSAFTERTAX
        '
        Me.lblNETTOTALBENEFITSAFTERTAX.AutoSize = True
        Me.lblNETTOTALBENEFITSAFTERTAX.BackColor = System.Drawing.Color.Transparent
        Me.lblNETTOTALBENEFITSAFTERTAX.ForeColor = System.Drawing.Color.Black
        Me.lblNETTOTALBENEFITSAFTERTAX.Location = New System.Drawing.Point(254, 427)
        Me.lblNETTOTALBENEFITSAFTERTAX.Name = "lblNETTOTALBENEFITSAFTERTAX"
        Me.lblNETTOTALBENEFITSAFTERTAX.Size = New System.Drawing.Size(144, 19)
        Me.lblNETTOTALBENEFITSAFTERTAX.TabIndex = 10
        Me.lblNETTOTALBENEFITSAFTERTAX.Text = "صافى الارباح بعد الضريبة"
        '
        'TEXT10
        '
        Me.TEXT10.ForeColor = System.Drawing.Color.Black
        Me.TEXT10.Location = New System.Drawing.Point(8, 242)
        Me.TEXT10.Name = "TEXT10"
        Me.TEXT10.Size = New System.Drawing.Size(200, 26)
        Me.TEXT10.TabIndex = 9
        Me.TEXT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT5
        '
        Me.TEXT5.ForeColor = System.Drawing.Color.Black
        Me.TEXT5.Location = New System.Drawing.Point(8, 112)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.Size = New System.Drawing.Size(200, 26)
        Me.TEXT5.TabIndex = 4
        Me.TEXT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT16
        '
        Me.TEXT16.ForeColor = System.Drawing.Color.Black
        Me.TEXT16.Location = New System.Drawing.Point(8, 398)
        Me.TEXT16.Name = "TEXT16"
        Me.TEXT16.Size = New System.Drawing.Size(200, 26)
        Me.TEXT16.TabIndex = 15
        Me.TEXT16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT7
        '
        Me.TEXT7.ForeColor = System.Drawing.Color.Black
        Me.TEXT7.Location = New System.Drawing.Point(8, 164)
        Me.TEXT7.Name = "TEXT7"
        Me.TEXT7.Size = New System.Drawing.Size(200, 26)
        Me.TEXT7.TabIndex = 6
        Me.TEXT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT9
        '
        Me.TEXT9.ForeColor = System.Drawing.Color.Black
        Me.TEXT9.Location = New System.Drawing.Point(8, 216)
        Me.TEXT9.Name = "TEXT9"
        Me.TEXT9.Size = New System.Drawing.Size(200, 26)
        Me.TEXT9.TabIndex = 8
        Me.TEXT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT2
        '
        Me.TEXT2.ForeColor = System.Drawing.Color.Black
        Me.TEXT2.Location = New System.Drawing.Point(8, 34)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.Size = New System.Drawing.Size(200, 26)
        Me.TEXT2.TabIndex = 1
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT13
        '
        Me.TEXT13.Enabled = False
        Me.TEXT13.ForeColor = System.Drawing.Color.Black
        Me.TEXT13.Location = New System.Drawing.Point(8, 320)
        Me.TEXT13.Name = "TEXT13"
        Me.TEXT13.Size = New System.Drawing.Size(200, 26)
        Me.TEXT13.TabIndex = 12
        Me.TEXT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT17
        '
        Me.TEXT17.Enabled = False
        Me.TEXT17.ForeColor = System.Drawing.Color.Black
        Me.TEXT17.Location = New System.Drawing.Point(8, 424)
        Me.TEXT17.Name = "TEXT17"
        Me.TEXT17.Size = New System.Drawing.Size(200, 26)
        Me.TEXT17.TabIndex = 16
        Me.TEXT17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNETTOTALBENEFITSBEFORETAX
        '
        Me.lblNETTOTALBENEFITSBEFORETAX.AutoSize = True
        Me.lblNETTOTALBENEFITSBEFORETAX.BackColor = System.Drawing.Color.Transparent
        Me.lblNETTOTALBENEFITSBEFORETAX.ForeColor = System.Drawing.Color.Black
        Me.lblNETTOTALBENEFITSBEFORETAX.Location = New System.Drawing.Point(253, 375)
        Me.lblNETTOTALBENEFITSBEFORETAX.Name = "lblNETTOTALBENEFITSBEFORETAX"
        Me.lblNETTOTALBENEFITSBEFORETAX.Size = New System.Drawing.Size(145, 19)
        Me.lblNETTOTALBENEFITSBEFORETAX.TabIndex = 19
        Me.lblNETTOTALBENEFITSBEFORETAX.Text = "صافى الارباح قبل الضريبة"
        '
        'lblNETTOTALSALESBENEFITS
        '
        Me.lblNETTOTALSALESBENEFITS.AutoSize = True
        Me.lblNETTOTALSALESBENEFITS.BackColor = System.Drawing.Color.Transparent
        Me.lblNETTOTALSALESBENEFITS.ForeColor = System.Drawing.Color.Black
        Me.lblNETTOTALSALESBENEFITS.Location = New System.Drawing.Point(314, 89)
        Me.lblNETTOTALSALESBENEFITS.Name = "lblNETTOTALSALESBENEFITS"
        Me.lblNETTOTALSALESBENEFITS.Size = New System.Drawing.Size(84, 19)
        Me.lblNETTOTALSALESBENEFITS.TabIndex = 20
        Me.lblNETTOTALSALESBENEFITS.Text = "ارباح المبيعات"
        '
        'lblOTHERBENEFIT
        '
        Me.lblOTHERBENEFIT.AutoSize = True
        Me.lblOTHERBENEFIT.BackColor = System.Drawing.Color.Transparent
        Me.lblOTHERBENEFIT.ForeColor = System.Drawing.Color.Black
        Me.lblOTHERBENEFIT.Location = New System.Drawing.Point(285, 271)
        Me.lblOTHERBENEFIT.Name = "lblOTHERBENEFIT"
        Me.lblOTHERBENEFIT.Size = New System.Drawing.Size(113, 19)
        Me.lblOTHERBENEFIT.TabIndex = 21
        Me.lblOTHERBENEFIT.Text = "ايرادات آخرى عادية"
        '
        'lblOTHERLIMITS
        '
        Me.lblOTHERLIMITS.AutoSize = True
        Me.lblOTHERLIMITS.BackColor = System.Drawing.Color.Transparent
        Me.lblOTHERLIMITS.ForeColor = System.Drawing.Color.Black
        Me.lblOTHERLIMITS.Location = New System.Drawing.Point(238, 349)
        Me.lblOTHERLIMITS.Name = "lblOTHERLIMITS"
        Me.lblOTHERLIMITS.Size = New System.Drawing.Size(160, 19)
        Me.lblOTHERLIMITS.TabIndex = 22
        Me.lblOTHERLIMITS.Text = "مخصصات انتفى الغرض منها"
        '
        'lblPAYMENTCHARGE
        '
        Me.lblPAYMENTCHARGE.AutoSize = True
        Me.lblPAYMENTCHARGE.BackColor = System.Drawing.Color.Transparent
        Me.lblPAYMENTCHARGE.ForeColor = System.Drawing.Color.Black
        Me.lblPAYMENTCHARGE.Location = New System.Drawing.Point(296, 141)
        Me.lblPAYMENTCHARGE.Name = "lblPAYMENTCHARGE"
        Me.lblPAYMENTCHARGE.Size = New System.Drawing.Size(102, 19)
        Me.lblPAYMENTCHARGE.TabIndex = 23
        Me.lblPAYMENTCHARGE.Text = "مصروفات تمويلية"
        '
        'lblSALESCHARGE
        '
        Me.lblSALESCHARGE.AutoSize = True
        Me.lblSALESCHARGE.BackColor = System.Drawing.Color.Transparent
        Me.lblSALESCHARGE.ForeColor = System.Drawing.Color.Black
        Me.lblSALESCHARGE.Location = New System.Drawing.Point(316, 63)
        Me.lblSALESCHARGE.Name = "lblSALESCHARGE"
        Me.lblSALESCHARGE.Size = New System.Drawing.Size(82, 19)
        Me.lblSALESCHARGE.TabIndex = 24
        Me.lblSALESCHARGE.Text = "تكلفة المبيعات"
        '
        'lblTOTALBENEFITS
        '
        Me.lblTOTALBENEFITS.AutoSize = True
        Me.lblTOTALBENEFITS.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALBENEFITS.ForeColor = System.Drawing.Color.Black
        Me.lblTOTALBENEFITS.Location = New System.Drawing.Point(303, 297)
        Me.lblTOTALBENEFITS.Name = "lblTOTALBENEFITS"
        Me.lblTOTALBENEFITS.Size = New System.Drawing.Size(95, 19)
        Me.lblTOTALBENEFITS.TabIndex = 25
        Me.lblTOTALBENEFITS.Text = "اجمالى الايرادات"
        '
        'lblTOTALCHARGES
        '
        Me.lblTOTALCHARGES.AutoSize = True
        Me.lblTOTALCHARGES.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALCHARGES.ForeColor = System.Drawing.Color.Black
        Me.lblTOTALCHARGES.Location = New System.Drawing.Point(289, 193)
        Me.lblTOTALCHARGES.Name = "lblTOTALCHARGES"
        Me.lblTOTALCHARGES.Size = New System.Drawing.Size(109, 19)
        Me.lblTOTALCHARGES.TabIndex = 26
        Me.lblTOTALCHARGES.Text = "اجمالى المصروفات"
        '
        'TEXT15
        '
        Me.TEXT15.Enabled = False
        Me.TEXT15.ForeColor = System.Drawing.Color.Black
        Me.TEXT15.Location = New System.Drawing.Point(8, 372)
        Me.TEXT15.Name = "TEXT15"
        Me.TEXT15.Size = New System.Drawing.Size(200, 26)
        Me.TEXT15.TabIndex = 14
        Me.TEXT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT4
        '
        Me.TEXT4.Enabled = False
        Me.TEXT4.ForeColor = System.Drawing.Color.Black
        Me.TEXT4.Location = New System.Drawing.Point(8, 86)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.Size = New System.Drawing.Size(200, 26)
        Me.TEXT4.TabIndex = 3
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT11
        '
        Me.TEXT11.ForeColor = System.Drawing.Color.Black
        Me.TEXT11.Location = New System.Drawing.Point(8, 268)
        Me.TEXT11.Name = "TEXT11"
        Me.TEXT11.Size = New System.Drawing.Size(200, 26)
        Me.TEXT11.TabIndex = 10
        Me.TEXT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT14
        '
        Me.TEXT14.ForeColor = System.Drawing.Color.Black
        Me.TEXT14.Location = New System.Drawing.Point(8, 346)
        Me.TEXT14.Name = "TEXT14"
        Me.TEXT14.Size = New System.Drawing.Size(200, 26)
        Me.TEXT14.TabIndex = 13
        Me.TEXT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT6
        '
        Me.TEXT6.ForeColor = System.Drawing.Color.Black
        Me.TEXT6.Location = New System.Drawing.Point(8, 138)
        Me.TEXT6.Name = "TEXT6"
        Me.TEXT6.Size = New System.Drawing.Size(200, 26)
        Me.TEXT6.TabIndex = 5
        Me.TEXT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT3
        '
        Me.TEXT3.ForeColor = System.Drawing.Color.Black
        Me.TEXT3.Location = New System.Drawing.Point(8, 60)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.Size = New System.Drawing.Size(200, 26)
        Me.TEXT3.TabIndex = 2
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT12
        '
        Me.TEXT12.Enabled = False
        Me.TEXT12.ForeColor = System.Drawing.Color.Black
        Me.TEXT12.Location = New System.Drawing.Point(8, 294)
        Me.TEXT12.Name = "TEXT12"
        Me.TEXT12.Size = New System.Drawing.Size(200, 26)
        Me.TEXT12.TabIndex = 11
        Me.TEXT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT8
        '
        Me.TEXT8.Enabled = False
        Me.TEXT8.ForeColor = System.Drawing.Color.Black
        Me.TEXT8.Location = New System.Drawing.Point(8, 190)
        Me.TEXT8.Name = "TEXT8"
        Me.TEXT8.Size = New System.Drawing.Size(200, 26)
        Me.TEXT8.TabIndex = 7
        Me.TEXT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PRINTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRINTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PRINTBUTTON.Location = New System.Drawing.Point(8, 464)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Size = New System.Drawing.Size(64, 32)
        Me.PRINTBUTTON.TabIndex = 272
        Me.PRINTBUTTON.Text = "طباعة"
        Me.PRINTBUTTON.UseVisualStyleBackColor = False
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.DELETEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DELETEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.DELETEBUTTON.Location = New System.Drawing.Point(72, 464)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Size = New System.Drawing.Size(64, 32)
        Me.DELETEBUTTON.TabIndex = 271
        Me.DELETEBUTTON.Text = "حذف"
        Me.DELETEBUTTON.UseVisualStyleBackColor = False
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.EDITBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EDITBUTTON.ForeColor = System.Drawing.Color.Black
        Me.EDITBUTTON.Location = New System.Drawing.Point(136, 464)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Size = New System.Drawing.Size(64, 32)
        Me.EDITBUTTON.TabIndex = 310
        Me.EDITBUTTON.Text = "تعديل"
        Me.EDITBUTTON.UseVisualStyleBackColor = False
        '
        'SAVEBUTTON
        '
        Me.SAVEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.SAVEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SAVEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.SAVEBUTTON.Location = New System.Drawing.Point(200, 464)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Size = New System.Drawing.Size(64, 32)
        Me.SAVEBUTTON.TabIndex = 309
        Me.SAVEBUTTON.Text = "حفظ "
        Me.SAVEBUTTON.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(351, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 19)
        Me.Label1.TabIndex = 312
        Me.Label1.Text = "مسلسل"
        '
        'TEXT1
        '
        Me.TEXT1.ForeColor = System.Drawing.Color.Black
        Me.TEXT1.Location = New System.Drawing.Point(8, 8)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(200, 26)
        Me.TEXT1.TabIndex = 0
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmAccounts3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(410, 508)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.EDITBUTTON)
        Me.Controls.Add(Me.SAVEBUTTON)
        Me.Controls.Add(Me.PRINTBUTTON)
        Me.Controls.Add(Me.DELETEBUTTON)
        Me.Controls.Add(Me.lblCREDITSBENEFIT)
        Me.Controls.Add(Me.lblGENERALCHARGE)
        Me.Controls.Add(Me.lblINCOMETAX)
        Me.Controls.Add(Me.lblLIMITS)
        Me.Controls.Add(Me.lblMONEYBENEFIT)
        Me.Controls.Add(Me.lblNETSALES)
        Me.Controls.Add(Me.lblNETTOTALBENEFITS)
        Me.Controls.Add(Me.lblNETTOTALBENEFITSAFTERTAX)
        Me.Controls.Add(Me.TEXT10)
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.TEXT16)
        Me.Controls.Add(Me.TEXT7)
        Me.Controls.Add(Me.TEXT9)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.TEXT13)
        Me.Controls.Add(Me.TEXT17)
        Me.Controls.Add(Me.TEXT15)
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.TEXT11)
        Me.Controls.Add(Me.TEXT14)
        Me.Controls.Add(Me.TEXT6)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.TEXT12)
        Me.Controls.Add(Me.TEXT8)
        Me.Controls.Add(Me.lblNETTOTALBENEFITSBEFORETAX)
        Me.Controls.Add(Me.lblNETTOTALSALESBENEFITS)
        Me.Controls.Add(Me.lblOTHERBENEFIT)
        Me.Controls.Add(Me.lblOTHERLIMITS)
        Me.Controls.Add(Me.lblPAYMENTCHARGE)
        Me.Controls.Add(Me.lblSALESCHARGE)
        Me.Controls.Add(Me.lblTOTALBENEFITS)
        Me.Controls.Add(Me.lblTOTALCHARGES)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAccounts3"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "قائمة الدخل"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
