<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomers5
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents SITM2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SITM3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents SITM4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SITM5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SITM6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SITM7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SITM8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn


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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomers5))
        Me.lblADDITIONTAX = New System.Windows.Forms.Label
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblCOMINDSTAX = New System.Windows.Forms.Label
        Me.lblCUSTOMERNAME = New System.Windows.Forms.Label
        Me.lblEGCABBOX = New System.Windows.Forms.Label
        Me.lblINVOICEDATE = New System.Windows.Forms.Label
        Me.lblNETINVOICE = New System.Windows.Forms.Label
        Me.lblORDERNUMBER = New System.Windows.Forms.Label
        Me.lblOTHERADDITION = New System.Windows.Forms.Label
        Me.TEXT16 = New System.Windows.Forms.TextBox
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.TEXT14 = New System.Windows.Forms.TextBox
        Me.TEXT9 = New System.Windows.Forms.TextBox
        Me.TEXT7 = New System.Windows.Forms.TextBox
        Me.TEXT3 = New System.Windows.Forms.TextBox
        Me.TEXT18 = New System.Windows.Forms.TextBox
        Me.TEXT15 = New System.Windows.Forms.TextBox
        Me.TEXT5 = New System.Windows.Forms.TextBox
        Me.lblSALESTAX = New System.Windows.Forms.Label
        Me.lblSINVOICENUMBER = New System.Windows.Forms.Label
        Me.lblSTAMP = New System.Windows.Forms.Label
        Me.lblSUBTOTAL = New System.Windows.Forms.Label
        Me.lblSUMTOTALS = New System.Windows.Forms.Label
        Me.lblVPDISCOUNT = New System.Windows.Forms.Label
        Me.TEXT13 = New System.Windows.Forms.TextBox
        Me.TEXT8 = New System.Windows.Forms.TextBox
        Me.TEXT17 = New System.Windows.Forms.TextBox
        Me.TEXT10 = New System.Windows.Forms.TextBox
        Me.TEXT11 = New System.Windows.Forms.TextBox
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.TEXT12 = New System.Windows.Forms.TextBox
        Me.TEXT4 = New System.Windows.Forms.TextBox
        Me.TEXT19 = New System.Windows.Forms.TextBox
        Me.TEXT6 = New System.Windows.Forms.TextBox
        Me.TEXT20 = New System.Windows.Forms.TextBox
        Me.DATETIMEPICKER = New System.Windows.Forms.DateTimePicker
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TEXT23 = New System.Windows.Forms.TextBox
        Me.TEXT22 = New System.Windows.Forms.TextBox
        Me.TEXT21 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.RECORDSLABEL = New System.Windows.Forms.Label
        Me.LASTBUTTON = New System.Windows.Forms.Button
        Me.PREVIOUSBUTTON = New System.Windows.Forms.Button
        Me.NEXTBUTTON = New System.Windows.Forms.Button
        Me.FIRSTBUTTON = New System.Windows.Forms.Button
        Me.REVIEWERBUTTON = New System.Windows.Forms.Button
        Me.DELETEBUTTON = New System.Windows.Forms.Button
        Me.ADDBUTTON = New System.Windows.Forms.Button
        Me.EDITBUTTON = New System.Windows.Forms.Button
        Me.SAVEBUTTON = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.SITM2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SITM3 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.SITM4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SITM5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SITM6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SITM7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SITM8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblADDITIONTAX
        '
        Me.lblADDITIONTAX.AutoSize = True
        Me.lblADDITIONTAX.BackColor = System.Drawing.Color.Transparent
        Me.lblADDITIONTAX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblADDITIONTAX.ForeColor = System.Drawing.Color.Black
        Me.lblADDITIONTAX.Location = New System.Drawing.Point(314, 303)
        Me.lblADDITIONTAX.Name = "lblADDITIONTAX"
        Me.lblADDITIONTAX.Size = New System.Drawing.Size(62, 19)
        Me.lblADDITIONTAX.TabIndex = 3
        Me.lblADDITIONTAX.Text = "ض اضافة"
        Me.lblADDITIONTAX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCODE
        '
        Me.lblCODE.AutoSize = True
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCODE.ForeColor = System.Drawing.Color.Black
        Me.lblCODE.Location = New System.Drawing.Point(739, 10)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.Size = New System.Drawing.Size(47, 19)
        Me.lblCODE.TabIndex = 4
        Me.lblCODE.Text = "مسلسل"
        Me.lblCODE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCOMINDSTAX
        '
        Me.lblCOMINDSTAX.AutoSize = True
        Me.lblCOMINDSTAX.BackColor = System.Drawing.Color.Transparent
        Me.lblCOMINDSTAX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCOMINDSTAX.ForeColor = System.Drawing.Color.Black
        Me.lblCOMINDSTAX.Location = New System.Drawing.Point(307, 277)
        Me.lblCOMINDSTAX.Name = "lblCOMINDSTAX"
        Me.lblCOMINDSTAX.Size = New System.Drawing.Size(69, 19)
        Me.lblCOMINDSTAX.TabIndex = 5
        Me.lblCOMINDSTAX.Text = "ض ا ت ص"
        Me.lblCOMINDSTAX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCUSTOMERNAME
        '
        Me.lblCUSTOMERNAME.AutoSize = True
        Me.lblCUSTOMERNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblCUSTOMERNAME.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCUSTOMERNAME.ForeColor = System.Drawing.Color.Black
        Me.lblCUSTOMERNAME.Location = New System.Drawing.Point(335, 36)
        Me.lblCUSTOMERNAME.Name = "lblCUSTOMERNAME"
        Me.lblCUSTOMERNAME.Size = New System.Drawing.Size(41, 19)
        Me.lblCUSTOMERNAME.TabIndex = 6
        Me.lblCUSTOMERNAME.Text = "العميل"
        Me.lblCUSTOMERNAME.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEGCABBOX
        '
        Me.lblEGCABBOX.AutoSize = True
        Me.lblEGCABBOX.BackColor = System.Drawing.Color.Transparent
        Me.lblEGCABBOX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblEGCABBOX.ForeColor = System.Drawing.Color.Black
        Me.lblEGCABBOX.Location = New System.Drawing.Point(714, 329)
        Me.lblEGCABBOX.Name = "lblEGCABBOX"
        Me.lblEGCABBOX.Size = New System.Drawing.Size(72, 19)
        Me.lblEGCABBOX.TabIndex = 7
        Me.lblEGCABBOX.Text = "ص العاملين"
        Me.lblEGCABBOX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblINVOICEDATE
        '
        Me.lblINVOICEDATE.AutoSize = True
        Me.lblINVOICEDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblINVOICEDATE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblINVOICEDATE.ForeColor = System.Drawing.Color.Black
        Me.lblINVOICEDATE.Location = New System.Drawing.Point(737, 60)
        Me.lblINVOICEDATE.Name = "lblINVOICEDATE"
        Me.lblINVOICEDATE.Size = New System.Drawing.Size(49, 19)
        Me.lblINVOICEDATE.TabIndex = 8
        Me.lblINVOICEDATE.Text = "التاريخ "
        Me.lblINVOICEDATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNETINVOICE
        '
        Me.lblNETINVOICE.AutoSize = True
        Me.lblNETINVOICE.BackColor = System.Drawing.Color.Transparent
        Me.lblNETINVOICE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblNETINVOICE.ForeColor = System.Drawing.Color.Black
        Me.lblNETINVOICE.Location = New System.Drawing.Point(699, 303)
        Me.lblNETINVOICE.Name = "lblNETINVOICE"
        Me.lblNETINVOICE.Size = New System.Drawing.Size(87, 19)
        Me.lblNETINVOICE.TabIndex = 9
        Me.lblNETINVOICE.Text = "صافى الاصناف"
        Me.lblNETINVOICE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblORDERNUMBER
        '
        Me.lblORDERNUMBER.AutoSize = True
        Me.lblORDERNUMBER.BackColor = System.Drawing.Color.Transparent
        Me.lblORDERNUMBER.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblORDERNUMBER.ForeColor = System.Drawing.Color.Black
        Me.lblORDERNUMBER.Location = New System.Drawing.Point(319, 10)
        Me.lblORDERNUMBER.Name = "lblORDERNUMBER"
        Me.lblORDERNUMBER.Size = New System.Drawing.Size(57, 19)
        Me.lblORDERNUMBER.TabIndex = 10
        Me.lblORDERNUMBER.Text = "رقم الاذن"
        Me.lblORDERNUMBER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOTHERADDITION
        '
        Me.lblOTHERADDITION.AutoSize = True
        Me.lblOTHERADDITION.BackColor = System.Drawing.Color.Transparent
        Me.lblOTHERADDITION.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblOTHERADDITION.ForeColor = System.Drawing.Color.Black
        Me.lblOTHERADDITION.Location = New System.Drawing.Point(296, 329)
        Me.lblOTHERADDITION.Name = "lblOTHERADDITION"
        Me.lblOTHERADDITION.Size = New System.Drawing.Size(81, 19)
        Me.lblOTHERADDITION.TabIndex = 11
        Me.lblOTHERADDITION.Text = "اضافات آخرى"
        Me.lblOTHERADDITION.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TEXT16
        '
        Me.TEXT16.Enabled = False
        Me.TEXT16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT16.ForeColor = System.Drawing.Color.Black
        Me.TEXT16.Location = New System.Drawing.Point(12, 300)
        Me.TEXT16.Name = "TEXT16"
        Me.TEXT16.Size = New System.Drawing.Size(224, 26)
        Me.TEXT16.TabIndex = 18
        Me.TEXT16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT1
        '
        Me.TEXT1.Enabled = False
        Me.TEXT1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT1.ForeColor = System.Drawing.Color.Black
        Me.TEXT1.Location = New System.Drawing.Point(421, 4)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(256, 26)
        Me.TEXT1.TabIndex = 0
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT14
        '
        Me.TEXT14.Enabled = False
        Me.TEXT14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT14.ForeColor = System.Drawing.Color.Black
        Me.TEXT14.Location = New System.Drawing.Point(12, 274)
        Me.TEXT14.Name = "TEXT14"
        Me.TEXT14.Size = New System.Drawing.Size(224, 26)
        Me.TEXT14.TabIndex = 16
        Me.TEXT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT9
        '
        Me.TEXT9.Enabled = False
        Me.TEXT9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT9.ForeColor = System.Drawing.Color.Black
        Me.TEXT9.Location = New System.Drawing.Point(421, 326)
        Me.TEXT9.Name = "TEXT9"
        Me.TEXT9.Size = New System.Drawing.Size(208, 26)
        Me.TEXT9.TabIndex = 11
        Me.TEXT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT7
        '
        Me.TEXT7.Enabled = False
        Me.TEXT7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT7.ForeColor = System.Drawing.Color.Black
        Me.TEXT7.Location = New System.Drawing.Point(421, 300)
        Me.TEXT7.Name = "TEXT7"
        Me.TEXT7.Size = New System.Drawing.Size(248, 26)
        Me.TEXT7.TabIndex = 9
        Me.TEXT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT3
        '
        Me.TEXT3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT3.ForeColor = System.Drawing.Color.Black
        Me.TEXT3.Location = New System.Drawing.Point(12, 7)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.Size = New System.Drawing.Size(264, 26)
        Me.TEXT3.TabIndex = 3
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT18
        '
        Me.TEXT18.Enabled = False
        Me.TEXT18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT18.ForeColor = System.Drawing.Color.Black
        Me.TEXT18.Location = New System.Drawing.Point(12, 326)
        Me.TEXT18.Name = "TEXT18"
        Me.TEXT18.Size = New System.Drawing.Size(224, 26)
        Me.TEXT18.TabIndex = 20
        Me.TEXT18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT15
        '
        Me.TEXT15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT15.ForeColor = System.Drawing.Color.Black
        Me.TEXT15.Location = New System.Drawing.Point(236, 300)
        Me.TEXT15.Name = "TEXT15"
        Me.TEXT15.Size = New System.Drawing.Size(40, 26)
        Me.TEXT15.TabIndex = 12
        Me.TEXT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT5
        '
        Me.TEXT5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT5.ForeColor = System.Drawing.Color.Black
        Me.TEXT5.Location = New System.Drawing.Point(629, 274)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.Size = New System.Drawing.Size(40, 26)
        Me.TEXT5.TabIndex = 8
        Me.TEXT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSALESTAX
        '
        Me.lblSALESTAX.AutoSize = True
        Me.lblSALESTAX.BackColor = System.Drawing.Color.Transparent
        Me.lblSALESTAX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSALESTAX.ForeColor = System.Drawing.Color.Black
        Me.lblSALESTAX.Location = New System.Drawing.Point(721, 355)
        Me.lblSALESTAX.Name = "lblSALESTAX"
        Me.lblSALESTAX.Size = New System.Drawing.Size(65, 19)
        Me.lblSALESTAX.TabIndex = 29
        Me.lblSALESTAX.Text = "ض مبيعات"
        Me.lblSALESTAX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSINVOICENUMBER
        '
        Me.lblSINVOICENUMBER.AutoSize = True
        Me.lblSINVOICENUMBER.BackColor = System.Drawing.Color.Transparent
        Me.lblSINVOICENUMBER.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSINVOICENUMBER.ForeColor = System.Drawing.Color.Black
        Me.lblSINVOICENUMBER.Location = New System.Drawing.Point(715, 33)
        Me.lblSINVOICENUMBER.Name = "lblSINVOICENUMBER"
        Me.lblSINVOICENUMBER.Size = New System.Drawing.Size(71, 19)
        Me.lblSINVOICENUMBER.TabIndex = 30
        Me.lblSINVOICENUMBER.Text = "رقم الفاتورة"
        Me.lblSINVOICENUMBER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSTAMP
        '
        Me.lblSTAMP.AutoSize = True
        Me.lblSTAMP.BackColor = System.Drawing.Color.Transparent
        Me.lblSTAMP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSTAMP.ForeColor = System.Drawing.Color.Black
        Me.lblSTAMP.Location = New System.Drawing.Point(321, 251)
        Me.lblSTAMP.Name = "lblSTAMP"
        Me.lblSTAMP.Size = New System.Drawing.Size(55, 19)
        Me.lblSTAMP.TabIndex = 31
        Me.lblSTAMP.Text = "ض دمغة"
        Me.lblSTAMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSUBTOTAL
        '
        Me.lblSUBTOTAL.AutoSize = True
        Me.lblSUBTOTAL.BackColor = System.Drawing.Color.Transparent
        Me.lblSUBTOTAL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSUBTOTAL.ForeColor = System.Drawing.Color.Black
        Me.lblSUBTOTAL.Location = New System.Drawing.Point(693, 251)
        Me.lblSUBTOTAL.Name = "lblSUBTOTAL"
        Me.lblSUBTOTAL.Size = New System.Drawing.Size(93, 19)
        Me.lblSUBTOTAL.TabIndex = 32
        Me.lblSUBTOTAL.Text = "اجمالى الاصناف"
        Me.lblSUBTOTAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSUMTOTALS
        '
        Me.lblSUMTOTALS.AutoSize = True
        Me.lblSUMTOTALS.BackColor = System.Drawing.Color.Transparent
        Me.lblSUMTOTALS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSUMTOTALS.ForeColor = System.Drawing.Color.Black
        Me.lblSUMTOTALS.Location = New System.Drawing.Point(287, 355)
        Me.lblSUMTOTALS.Name = "lblSUMTOTALS"
        Me.lblSUMTOTALS.Size = New System.Drawing.Size(89, 19)
        Me.lblSUMTOTALS.TabIndex = 33
        Me.lblSUMTOTALS.Text = "اجمالى الفاتورة"
        Me.lblSUMTOTALS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVPDISCOUNT
        '
        Me.lblVPDISCOUNT.AutoSize = True
        Me.lblVPDISCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblVPDISCOUNT.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblVPDISCOUNT.ForeColor = System.Drawing.Color.Black
        Me.lblVPDISCOUNT.Location = New System.Drawing.Point(743, 277)
        Me.lblVPDISCOUNT.Name = "lblVPDISCOUNT"
        Me.lblVPDISCOUNT.Size = New System.Drawing.Size(43, 19)
        Me.lblVPDISCOUNT.TabIndex = 34
        Me.lblVPDISCOUNT.Text = "الخصم"
        Me.lblVPDISCOUNT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TEXT13
        '
        Me.TEXT13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT13.ForeColor = System.Drawing.Color.Black
        Me.TEXT13.Location = New System.Drawing.Point(236, 274)
        Me.TEXT13.Name = "TEXT13"
        Me.TEXT13.Size = New System.Drawing.Size(40, 26)
        Me.TEXT13.TabIndex = 11
        Me.TEXT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT8
        '
        Me.TEXT8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT8.ForeColor = System.Drawing.Color.Black
        Me.TEXT8.Location = New System.Drawing.Point(629, 326)
        Me.TEXT8.Name = "TEXT8"
        Me.TEXT8.Size = New System.Drawing.Size(40, 26)
        Me.TEXT8.TabIndex = 9
        Me.TEXT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT17
        '
        Me.TEXT17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT17.ForeColor = System.Drawing.Color.Black
        Me.TEXT17.Location = New System.Drawing.Point(236, 326)
        Me.TEXT17.Name = "TEXT17"
        Me.TEXT17.Size = New System.Drawing.Size(40, 26)
        Me.TEXT17.TabIndex = 13
        Me.TEXT17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT10
        '
        Me.TEXT10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT10.ForeColor = System.Drawing.Color.Black
        Me.TEXT10.Location = New System.Drawing.Point(629, 352)
        Me.TEXT10.Name = "TEXT10"
        Me.TEXT10.Size = New System.Drawing.Size(40, 26)
        Me.TEXT10.TabIndex = 10
        Me.TEXT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT11
        '
        Me.TEXT11.Enabled = False
        Me.TEXT11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT11.ForeColor = System.Drawing.Color.Black
        Me.TEXT11.Location = New System.Drawing.Point(421, 352)
        Me.TEXT11.Name = "TEXT11"
        Me.TEXT11.Size = New System.Drawing.Size(208, 26)
        Me.TEXT11.TabIndex = 13
        Me.TEXT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT2
        '
        Me.TEXT2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT2.ForeColor = System.Drawing.Color.Black
        Me.TEXT2.Location = New System.Drawing.Point(421, 30)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.Size = New System.Drawing.Size(256, 26)
        Me.TEXT2.TabIndex = 1
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT12
        '
        Me.TEXT12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT12.ForeColor = System.Drawing.Color.Black
        Me.TEXT12.Location = New System.Drawing.Point(12, 248)
        Me.TEXT12.Name = "TEXT12"
        Me.TEXT12.Size = New System.Drawing.Size(264, 26)
        Me.TEXT12.TabIndex = 10
        Me.TEXT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT4
        '
        Me.TEXT4.Enabled = False
        Me.TEXT4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT4.ForeColor = System.Drawing.Color.Black
        Me.TEXT4.Location = New System.Drawing.Point(421, 248)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.Size = New System.Drawing.Size(248, 26)
        Me.TEXT4.TabIndex = 7
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT19
        '
        Me.TEXT19.Enabled = False
        Me.TEXT19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT19.ForeColor = System.Drawing.Color.Black
        Me.TEXT19.Location = New System.Drawing.Point(12, 352)
        Me.TEXT19.Name = "TEXT19"
        Me.TEXT19.Size = New System.Drawing.Size(264, 26)
        Me.TEXT19.TabIndex = 21
        Me.TEXT19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT6
        '
        Me.TEXT6.Enabled = False
        Me.TEXT6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT6.ForeColor = System.Drawing.Color.Black
        Me.TEXT6.Location = New System.Drawing.Point(421, 274)
        Me.TEXT6.Name = "TEXT6"
        Me.TEXT6.Size = New System.Drawing.Size(208, 26)
        Me.TEXT6.TabIndex = 8
        Me.TEXT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT20
        '
        Me.TEXT20.Enabled = False
        Me.TEXT20.ForeColor = System.Drawing.Color.Black
        Me.TEXT20.Location = New System.Drawing.Point(12, 384)
        Me.TEXT20.Name = "TEXT20"
        Me.TEXT20.Size = New System.Drawing.Size(770, 26)
        Me.TEXT20.TabIndex = 46
        Me.TEXT20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DATETIMEPICKER
        '
        Me.DATETIMEPICKER.Checked = False
        Me.DATETIMEPICKER.CustomFormat = "yyyy/MM/dd"
        Me.DATETIMEPICKER.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DATETIMEPICKER.Location = New System.Drawing.Point(421, 56)
        Me.DATETIMEPICKER.Name = "DATETIMEPICKER"
        Me.DATETIMEPICKER.Size = New System.Drawing.Size(256, 26)
        Me.DATETIMEPICKER.TabIndex = 2
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(12, 33)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(264, 27)
        Me.ComboBox1.TabIndex = 4
        '
        'ComboBox3
        '
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.Location = New System.Drawing.Point(441, 417)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(248, 27)
        Me.ComboBox3.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(697, 420)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 19)
        Me.Label1.TabIndex = 223
        Me.Label1.Text = "مندوب المبيعات"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TEXT23
        '
        Me.TEXT23.Enabled = False
        Me.TEXT23.ForeColor = System.Drawing.Color.Black
        Me.TEXT23.Location = New System.Drawing.Point(441, 496)
        Me.TEXT23.Name = "TEXT23"
        Me.TEXT23.Size = New System.Drawing.Size(248, 26)
        Me.TEXT23.TabIndex = 260
        Me.TEXT23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT22
        '
        Me.TEXT22.Enabled = False
        Me.TEXT22.ForeColor = System.Drawing.Color.Black
        Me.TEXT22.Location = New System.Drawing.Point(441, 470)
        Me.TEXT22.Name = "TEXT22"
        Me.TEXT22.Size = New System.Drawing.Size(248, 26)
        Me.TEXT22.TabIndex = 259
        Me.TEXT22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT21
        '
        Me.TEXT21.Enabled = False
        Me.TEXT21.ForeColor = System.Drawing.Color.Black
        Me.TEXT21.Location = New System.Drawing.Point(441, 444)
        Me.TEXT21.Name = "TEXT21"
        Me.TEXT21.Size = New System.Drawing.Size(248, 26)
        Me.TEXT21.TabIndex = 258
        Me.TEXT21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(711, 473)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 19)
        Me.Label8.TabIndex = 263
        Me.Label8.Text = "اسم المراجع"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(698, 499)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 19)
        Me.Label7.TabIndex = 262
        Me.Label7.Text = "تاريخ المراجعة"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(705, 447)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 19)
        Me.Label6.TabIndex = 261
        Me.Label6.Text = "اسم المستخدم"
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.ForeColor = System.Drawing.Color.Black
        Me.RECORDSLABEL.Location = New System.Drawing.Point(93, 430)
        Me.RECORDSLABEL.Name = "RECORDSLABEL"
        Me.RECORDSLABEL.Size = New System.Drawing.Size(176, 32)
        Me.RECORDSLABEL.TabIndex = 291
        Me.RECORDSLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LASTBUTTON
        '
        Me.LASTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.LASTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LASTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.LASTBUTTON.Location = New System.Drawing.Point(13, 430)
        Me.LASTBUTTON.Name = "LASTBUTTON"
        Me.LASTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LASTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.LASTBUTTON.TabIndex = 290
        Me.LASTBUTTON.Text = "| <"
        Me.LASTBUTTON.UseVisualStyleBackColor = False
        '
        'PREVIOUSBUTTON
        '
        Me.PREVIOUSBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.PREVIOUSBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PREVIOUSBUTTON.ForeColor = System.Drawing.Color.Black
        Me.PREVIOUSBUTTON.Location = New System.Drawing.Point(269, 430)
        Me.PREVIOUSBUTTON.Name = "PREVIOUSBUTTON"
        Me.PREVIOUSBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PREVIOUSBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.PREVIOUSBUTTON.TabIndex = 289
        Me.PREVIOUSBUTTON.Text = "> "
        Me.PREVIOUSBUTTON.UseVisualStyleBackColor = False
        '
        'NEXTBUTTON
        '
        Me.NEXTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.NEXTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NEXTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.NEXTBUTTON.Location = New System.Drawing.Point(53, 430)
        Me.NEXTBUTTON.Name = "NEXTBUTTON"
        Me.NEXTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NEXTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.NEXTBUTTON.TabIndex = 288
        Me.NEXTBUTTON.Text = " <"
        Me.NEXTBUTTON.UseVisualStyleBackColor = False
        '
        'FIRSTBUTTON
        '
        Me.FIRSTBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.FIRSTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FIRSTBUTTON.ForeColor = System.Drawing.Color.Black
        Me.FIRSTBUTTON.Location = New System.Drawing.Point(309, 430)
        Me.FIRSTBUTTON.Name = "FIRSTBUTTON"
        Me.FIRSTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FIRSTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.FIRSTBUTTON.TabIndex = 287
        Me.FIRSTBUTTON.Text = "> |"
        Me.FIRSTBUTTON.UseVisualStyleBackColor = False
        '
        'REVIEWERBUTTON
        '
        Me.REVIEWERBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.REVIEWERBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.REVIEWERBUTTON.ForeColor = System.Drawing.Color.Black
        Me.REVIEWERBUTTON.Location = New System.Drawing.Point(13, 486)
        Me.REVIEWERBUTTON.Name = "REVIEWERBUTTON"
        Me.REVIEWERBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.REVIEWERBUTTON.TabIndex = 286
        Me.REVIEWERBUTTON.Text = "المراجع"
        Me.REVIEWERBUTTON.UseVisualStyleBackColor = False
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.DELETEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DELETEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.DELETEBUTTON.Location = New System.Drawing.Point(85, 486)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.DELETEBUTTON.TabIndex = 284
        Me.DELETEBUTTON.Text = "حذف"
        Me.DELETEBUTTON.UseVisualStyleBackColor = False
        '
        'ADDBUTTON
        '
        Me.ADDBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.ADDBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADDBUTTON.ForeColor = System.Drawing.Color.Black
        Me.ADDBUTTON.Location = New System.Drawing.Point(301, 486)
        Me.ADDBUTTON.Name = "ADDBUTTON"
        Me.ADDBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.ADDBUTTON.TabIndex = 281
        Me.ADDBUTTON.Text = "اضافة"
        Me.ADDBUTTON.UseVisualStyleBackColor = False
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.EDITBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EDITBUTTON.ForeColor = System.Drawing.Color.Black
        Me.EDITBUTTON.Location = New System.Drawing.Point(157, 486)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.EDITBUTTON.TabIndex = 317
        Me.EDITBUTTON.Text = "تعديل"
        Me.EDITBUTTON.UseVisualStyleBackColor = False
        '
        'SAVEBUTTON
        '
        Me.SAVEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.SAVEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SAVEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.SAVEBUTTON.Location = New System.Drawing.Point(229, 486)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.SAVEBUTTON.TabIndex = 316
        Me.SAVEBUTTON.Text = "حفظ "
        Me.SAVEBUTTON.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SITM2, Me.SITM3, Me.SITM4, Me.SITM5, Me.SITM6, Me.SITM7, Me.SITM8, Me.Column1, Me.Column2})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Location = New System.Drawing.Point(13, 91)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Size = New System.Drawing.Size(769, 148)
        Me.DataGridView1.TabIndex = 318
        '
        'SITM2
        '
        Me.SITM2.DataPropertyName = "SITM2"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SITM2.DefaultCellStyle = DataGridViewCellStyle3
        Me.SITM2.HeaderText = "مسلسل"
        Me.SITM2.Name = "SITM2"
        '
        'SITM3
        '
        Me.SITM3.DataPropertyName = "SITM3"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SITM3.DefaultCellStyle = DataGridViewCellStyle4
        Me.SITM3.HeaderText = "الصنف"
        Me.SITM3.Name = "SITM3"
        Me.SITM3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SITM3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.SITM3.Width = 250
        '
        'SITM4
        '
        Me.SITM4.DataPropertyName = "SITM4"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SITM4.DefaultCellStyle = DataGridViewCellStyle5
        Me.SITM4.HeaderText = "كود الصنف"
        Me.SITM4.Name = "SITM4"
        '
        'SITM5
        '
        Me.SITM5.DataPropertyName = "SITM5"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = "0"
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SITM5.DefaultCellStyle = DataGridViewCellStyle6
        Me.SITM5.HeaderText = "السعر"
        Me.SITM5.Name = "SITM5"
        '
        'SITM6
        '
        Me.SITM6.DataPropertyName = "SITM6"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Format = "N3"
        DataGridViewCellStyle7.NullValue = "0"
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SITM6.DefaultCellStyle = DataGridViewCellStyle7
        Me.SITM6.HeaderText = "الكمية"
        Me.SITM6.Name = "SITM6"
        '
        'SITM7
        '
        Me.SITM7.DataPropertyName = "SITM7"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SITM7.DefaultCellStyle = DataGridViewCellStyle8
        Me.SITM7.HeaderText = "الخصم"
        Me.SITM7.Name = "SITM7"
        Me.SITM7.Width = 50
        '
        'SITM8
        '
        Me.SITM8.DataPropertyName = "SITM8"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = "0"
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SITM8.DefaultCellStyle = DataGridViewCellStyle9
        Me.SITM8.HeaderText = "القيمة"
        Me.SITM8.Name = "SITM8"
        Me.SITM8.Width = 150
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "SITM1"
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.Visible = False
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "SLS2"
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.Visible = False
        '
        'frmCustomers5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(794, 534)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.EDITBUTTON)
        Me.Controls.Add(Me.SAVEBUTTON)
        Me.Controls.Add(Me.RECORDSLABEL)
        Me.Controls.Add(Me.LASTBUTTON)
        Me.Controls.Add(Me.PREVIOUSBUTTON)
        Me.Controls.Add(Me.NEXTBUTTON)
        Me.Controls.Add(Me.FIRSTBUTTON)
        Me.Controls.Add(Me.REVIEWERBUTTON)
        Me.Controls.Add(Me.DELETEBUTTON)
        Me.Controls.Add(Me.ADDBUTTON)
        Me.Controls.Add(Me.TEXT23)
        Me.Controls.Add(Me.TEXT22)
        Me.Controls.Add(Me.TEXT21)
        Me.Controls.Add(Me.TEXT16)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.TEXT14)
        Me.Controls.Add(Me.TEXT9)
        Me.Controls.Add(Me.TEXT7)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.TEXT18)
        Me.Controls.Add(Me.TEXT15)
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.TEXT13)
        Me.Controls.Add(Me.TEXT8)
        Me.Controls.Add(Me.TEXT17)
        Me.Controls.Add(Me.TEXT10)
        Me.Controls.Add(Me.TEXT11)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.TEXT12)
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.TEXT19)
        Me.Controls.Add(Me.TEXT6)
        Me.Controls.Add(Me.TEXT20)
        Me.Controls.Add(Me.DATETIMEPICKER)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lblADDITIONTAX)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblCOMINDSTAX)
        Me.Controls.Add(Me.lblCUSTOMERNAME)
        Me.Controls.Add(Me.lblEGCABBOX)
        Me.Controls.Add(Me.lblINVOICEDATE)
        Me.Controls.Add(Me.lblNETINVOICE)
        Me.Controls.Add(Me.lblORDERNUMBER)
        Me.Controls.Add(Me.lblOTHERADDITION)
        Me.Controls.Add(Me.lblSALESTAX)
        Me.Controls.Add(Me.lblSINVOICENUMBER)
        Me.Controls.Add(Me.lblSTAMP)
        Me.Controls.Add(Me.lblSUBTOTAL)
        Me.Controls.Add(Me.lblSUMTOTALS)
        Me.Controls.Add(Me.lblVPDISCOUNT)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCustomers5"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "فواتير المبيعات"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblADDITIONTAX As System.Windows.Forms.Label
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblCOMINDSTAX As System.Windows.Forms.Label
    Friend WithEvents lblCUSTOMERNAME As System.Windows.Forms.Label
    Friend WithEvents lblEGCABBOX As System.Windows.Forms.Label
    Friend WithEvents lblINVOICEDATE As System.Windows.Forms.Label
    Friend WithEvents lblNETINVOICE As System.Windows.Forms.Label
    Friend WithEvents lblORDERNUMBER As System.Windows.Forms.Label
    Friend WithEvents lblOTHERADDITION As System.Windows.Forms.Label
    Friend WithEvents lblSALESTAX As System.Windows.Forms.Label
    Friend WithEvents lblSINVOICENUMBER As System.Windows.Forms.Label
    Friend WithEvents lblSTAMP As System.Windows.Forms.Label
    Friend WithEvents lblSUBTOTAL As System.Windows.Forms.Label
    Friend WithEvents lblSUMTOTALS As System.Windows.Forms.Label
    Friend WithEvents lblVPDISCOUNT As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RECORDSLABEL As System.Windows.Forms.Label
    Friend WithEvents LASTBUTTON As System.Windows.Forms.Button
    Friend WithEvents PREVIOUSBUTTON As System.Windows.Forms.Button
    Friend WithEvents NEXTBUTTON As System.Windows.Forms.Button
    Friend WithEvents FIRSTBUTTON As System.Windows.Forms.Button
    Friend WithEvents REVIEWERBUTTON As System.Windows.Forms.Button
    Friend WithEvents DELETEBUTTON As System.Windows.Forms.Button
    Friend WithEvents ADDBUTTON As System.Windows.Forms.Button
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT3 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT16 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT14 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT9 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT7 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT18 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT15 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT5 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT13 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT8 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT17 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT10 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT11 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT12 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT4 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT19 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT6 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT20 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT23 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT22 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT21 As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPICKER As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents EDITBUTTON As System.Windows.Forms.Button
    Friend WithEvents SAVEBUTTON As System.Windows.Forms.Button

End Class
