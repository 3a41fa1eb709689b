<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSupplies2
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSupplies2))
        Me.lblADDITIONTAX = New System.Windows.Forms.Label()
        Me.lblCODE = New System.Windows.Forms.Label()
        Me.lblCOMINDSTAX = New System.Windows.Forms.Label()
        Me.lblEGCABBOX = New System.Windows.Forms.Label()
        Me.lblINVOICEDATE = New System.Windows.Forms.Label()
        Me.lblNETINVOICE = New System.Windows.Forms.Label()
        Me.lblORDERNUMBER = New System.Windows.Forms.Label()
        Me.lblOTHERADDITION = New System.Windows.Forms.Label()
        Me.TEXT14 = New System.Windows.Forms.TextBox()
        Me.TEXT1 = New System.Windows.Forms.TextBox()
        Me.TEXT16 = New System.Windows.Forms.TextBox()
        Me.TEXT9 = New System.Windows.Forms.TextBox()
        Me.TEXT7 = New System.Windows.Forms.TextBox()
        Me.TEXT3 = New System.Windows.Forms.TextBox()
        Me.TEXT18 = New System.Windows.Forms.TextBox()
        Me.TEXT13 = New System.Windows.Forms.TextBox()
        Me.TEXT5 = New System.Windows.Forms.TextBox()
        Me.TEXT15 = New System.Windows.Forms.TextBox()
        Me.lblPINVOICENUMBER = New System.Windows.Forms.Label()
        Me.lblSALESTAX = New System.Windows.Forms.Label()
        Me.lblSTAMP = New System.Windows.Forms.Label()
        Me.lblSUBTOTAL = New System.Windows.Forms.Label()
        Me.lblSUMTOTALS = New System.Windows.Forms.Label()
        Me.lblVENDERNAME = New System.Windows.Forms.Label()
        Me.lblVPDISCOUNT = New System.Windows.Forms.Label()
        Me.TEXT8 = New System.Windows.Forms.TextBox()
        Me.TEXT2 = New System.Windows.Forms.TextBox()
        Me.TEXT17 = New System.Windows.Forms.TextBox()
        Me.TEXT10 = New System.Windows.Forms.TextBox()
        Me.TEXT11 = New System.Windows.Forms.TextBox()
        Me.TEXT12 = New System.Windows.Forms.TextBox()
        Me.TEXT4 = New System.Windows.Forms.TextBox()
        Me.TEXT19 = New System.Windows.Forms.TextBox()
        Me.TEXT6 = New System.Windows.Forms.TextBox()
        Me.TEXT20 = New System.Windows.Forms.TextBox()
        Me.DATETIMEPICKER = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TEXT23 = New System.Windows.Forms.TextBox()
        Me.TEXT22 = New System.Windows.Forms.TextBox()
        Me.TEXT21 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RECORDSLABEL = New System.Windows.Forms.Label()
        Me.LASTBUTTON = New System.Windows.Forms.Button()
        Me.PREVIOUSBUTTON = New System.Windows.Forms.Button()
        Me.NEXTBUTTON = New System.Windows.Forms.Button()
        Me.FIRSTBUTTON = New System.Windows.Forms.Button()
        Me.REVIEWERBUTTON = New System.Windows.Forms.Button()
        Me.DELETEBUTTON = New System.Windows.Forms.Button()
        Me.SAVEBUTTON = New System.Windows.Forms.Button()
        Me.ADDBUTTON = New System.Windows.Forms.Button()
        Me.EDITBUTTON = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BITM2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BITM3 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.BITM4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BITM5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BITM6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BITM7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BITM8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblADDITIONTAX
        '
        Me.lblADDITIONTAX.AutoSize = True
        Me.lblADDITIONTAX.BackColor = System.Drawing.Color.Transparent
        Me.lblADDITIONTAX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblADDITIONTAX.ForeColor = System.Drawing.Color.Black
        Me.lblADDITIONTAX.Location = New System.Drawing.Point(340, 301)
        Me.lblADDITIONTAX.Name = "lblADDITIONTAX"
        Me.lblADDITIONTAX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblADDITIONTAX.Size = New System.Drawing.Size(56, 19)
        Me.lblADDITIONTAX.TabIndex = 3
        Me.lblADDITIONTAX.Text = "ض خصم"
        '
        'lblCODE
        '
        Me.lblCODE.AutoSize = True
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCODE.ForeColor = System.Drawing.Color.Black
        Me.lblCODE.Location = New System.Drawing.Point(738, 7)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCODE.Size = New System.Drawing.Size(47, 19)
        Me.lblCODE.TabIndex = 4
        Me.lblCODE.Text = "مسلسل"
        '
        'lblCOMINDSTAX
        '
        Me.lblCOMINDSTAX.AutoSize = True
        Me.lblCOMINDSTAX.BackColor = System.Drawing.Color.Transparent
        Me.lblCOMINDSTAX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCOMINDSTAX.ForeColor = System.Drawing.Color.Black
        Me.lblCOMINDSTAX.Location = New System.Drawing.Point(327, 327)
        Me.lblCOMINDSTAX.Name = "lblCOMINDSTAX"
        Me.lblCOMINDSTAX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCOMINDSTAX.Size = New System.Drawing.Size(69, 19)
        Me.lblCOMINDSTAX.TabIndex = 5
        Me.lblCOMINDSTAX.Text = "ض ا ت ص"
        '
        'lblEGCABBOX
        '
        Me.lblEGCABBOX.AutoSize = True
        Me.lblEGCABBOX.BackColor = System.Drawing.Color.Transparent
        Me.lblEGCABBOX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblEGCABBOX.ForeColor = System.Drawing.Color.Black
        Me.lblEGCABBOX.Location = New System.Drawing.Point(713, 353)
        Me.lblEGCABBOX.Name = "lblEGCABBOX"
        Me.lblEGCABBOX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblEGCABBOX.Size = New System.Drawing.Size(72, 19)
        Me.lblEGCABBOX.TabIndex = 6
        Me.lblEGCABBOX.Text = "ص العاملين"
        '
        'lblINVOICEDATE
        '
        Me.lblINVOICEDATE.AutoSize = True
        Me.lblINVOICEDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblINVOICEDATE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblINVOICEDATE.ForeColor = System.Drawing.Color.Black
        Me.lblINVOICEDATE.Location = New System.Drawing.Point(740, 60)
        Me.lblINVOICEDATE.Name = "lblINVOICEDATE"
        Me.lblINVOICEDATE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblINVOICEDATE.Size = New System.Drawing.Size(45, 19)
        Me.lblINVOICEDATE.TabIndex = 7
        Me.lblINVOICEDATE.Text = "التاريخ"
        '
        'lblNETINVOICE
        '
        Me.lblNETINVOICE.AutoSize = True
        Me.lblNETINVOICE.BackColor = System.Drawing.Color.Transparent
        Me.lblNETINVOICE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblNETINVOICE.ForeColor = System.Drawing.Color.Black
        Me.lblNETINVOICE.Location = New System.Drawing.Point(698, 327)
        Me.lblNETINVOICE.Name = "lblNETINVOICE"
        Me.lblNETINVOICE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNETINVOICE.Size = New System.Drawing.Size(87, 19)
        Me.lblNETINVOICE.TabIndex = 8
        Me.lblNETINVOICE.Text = "صافى الاصناف"
        '
        'lblORDERNUMBER
        '
        Me.lblORDERNUMBER.AutoSize = True
        Me.lblORDERNUMBER.BackColor = System.Drawing.Color.Transparent
        Me.lblORDERNUMBER.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblORDERNUMBER.ForeColor = System.Drawing.Color.Black
        Me.lblORDERNUMBER.Location = New System.Drawing.Point(353, 10)
        Me.lblORDERNUMBER.Name = "lblORDERNUMBER"
        Me.lblORDERNUMBER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblORDERNUMBER.Size = New System.Drawing.Size(57, 19)
        Me.lblORDERNUMBER.TabIndex = 9
        Me.lblORDERNUMBER.Text = "رقم الاذن"
        '
        'lblOTHERADDITION
        '
        Me.lblOTHERADDITION.AutoSize = True
        Me.lblOTHERADDITION.BackColor = System.Drawing.Color.Transparent
        Me.lblOTHERADDITION.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblOTHERADDITION.ForeColor = System.Drawing.Color.Black
        Me.lblOTHERADDITION.Location = New System.Drawing.Point(315, 353)
        Me.lblOTHERADDITION.Name = "lblOTHERADDITION"
        Me.lblOTHERADDITION.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblOTHERADDITION.Size = New System.Drawing.Size(81, 19)
        Me.lblOTHERADDITION.TabIndex = 10
        Me.lblOTHERADDITION.Text = "اضافات آخرى"
        '
        'TEXT14
        '
        Me.TEXT14.Enabled = False
        Me.TEXT14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT14.ForeColor = System.Drawing.Color.Black
        Me.TEXT14.Location = New System.Drawing.Point(12, 298)
        Me.TEXT14.Name = "TEXT14"
        Me.TEXT14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT14.Size = New System.Drawing.Size(216, 26)
        Me.TEXT14.TabIndex = 16
        Me.TEXT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT1
        '
        Me.TEXT1.Enabled = False
        Me.TEXT1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT1.ForeColor = System.Drawing.Color.Black
        Me.TEXT1.Location = New System.Drawing.Point(439, 4)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT1.Size = New System.Drawing.Size(240, 26)
        Me.TEXT1.TabIndex = 0
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT16
        '
        Me.TEXT16.Enabled = False
        Me.TEXT16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT16.ForeColor = System.Drawing.Color.Black
        Me.TEXT16.Location = New System.Drawing.Point(12, 324)
        Me.TEXT16.Name = "TEXT16"
        Me.TEXT16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT16.Size = New System.Drawing.Size(216, 26)
        Me.TEXT16.TabIndex = 18
        Me.TEXT16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT9
        '
        Me.TEXT9.Enabled = False
        Me.TEXT9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT9.ForeColor = System.Drawing.Color.Black
        Me.TEXT9.Location = New System.Drawing.Point(427, 350)
        Me.TEXT9.Name = "TEXT9"
        Me.TEXT9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT9.Size = New System.Drawing.Size(200, 26)
        Me.TEXT9.TabIndex = 11
        Me.TEXT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT7
        '
        Me.TEXT7.Enabled = False
        Me.TEXT7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT7.ForeColor = System.Drawing.Color.Black
        Me.TEXT7.Location = New System.Drawing.Point(427, 324)
        Me.TEXT7.Name = "TEXT7"
        Me.TEXT7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT7.Size = New System.Drawing.Size(240, 26)
        Me.TEXT7.TabIndex = 9
        Me.TEXT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT3
        '
        Me.TEXT3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT3.ForeColor = System.Drawing.Color.Black
        Me.TEXT3.Location = New System.Drawing.Point(12, 7)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT3.Size = New System.Drawing.Size(288, 26)
        Me.TEXT3.TabIndex = 3
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT18
        '
        Me.TEXT18.Enabled = False
        Me.TEXT18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT18.ForeColor = System.Drawing.Color.Black
        Me.TEXT18.Location = New System.Drawing.Point(12, 350)
        Me.TEXT18.Name = "TEXT18"
        Me.TEXT18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT18.Size = New System.Drawing.Size(216, 26)
        Me.TEXT18.TabIndex = 20
        Me.TEXT18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT13
        '
        Me.TEXT13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT13.ForeColor = System.Drawing.Color.Black
        Me.TEXT13.Location = New System.Drawing.Point(228, 298)
        Me.TEXT13.Name = "TEXT13"
        Me.TEXT13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT13.Size = New System.Drawing.Size(40, 26)
        Me.TEXT13.TabIndex = 15
        Me.TEXT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT5
        '
        Me.TEXT5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT5.ForeColor = System.Drawing.Color.Black
        Me.TEXT5.Location = New System.Drawing.Point(627, 298)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT5.Size = New System.Drawing.Size(40, 26)
        Me.TEXT5.TabIndex = 7
        Me.TEXT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT15
        '
        Me.TEXT15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT15.ForeColor = System.Drawing.Color.Black
        Me.TEXT15.Location = New System.Drawing.Point(228, 324)
        Me.TEXT15.Name = "TEXT15"
        Me.TEXT15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT15.Size = New System.Drawing.Size(40, 26)
        Me.TEXT15.TabIndex = 17
        Me.TEXT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPINVOICENUMBER
        '
        Me.lblPINVOICENUMBER.AutoSize = True
        Me.lblPINVOICENUMBER.BackColor = System.Drawing.Color.Transparent
        Me.lblPINVOICENUMBER.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblPINVOICENUMBER.ForeColor = System.Drawing.Color.Black
        Me.lblPINVOICENUMBER.Location = New System.Drawing.Point(714, 36)
        Me.lblPINVOICENUMBER.Name = "lblPINVOICENUMBER"
        Me.lblPINVOICENUMBER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblPINVOICENUMBER.Size = New System.Drawing.Size(71, 19)
        Me.lblPINVOICENUMBER.TabIndex = 26
        Me.lblPINVOICENUMBER.Text = "رقم الفاتورة"
        '
        'lblSALESTAX
        '
        Me.lblSALESTAX.AutoSize = True
        Me.lblSALESTAX.BackColor = System.Drawing.Color.Transparent
        Me.lblSALESTAX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSALESTAX.ForeColor = System.Drawing.Color.Black
        Me.lblSALESTAX.Location = New System.Drawing.Point(712, 379)
        Me.lblSALESTAX.Name = "lblSALESTAX"
        Me.lblSALESTAX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSALESTAX.Size = New System.Drawing.Size(73, 19)
        Me.lblSALESTAX.TabIndex = 29
        Me.lblSALESTAX.Text = "ض المبيعات"
        '
        'lblSTAMP
        '
        Me.lblSTAMP.AutoSize = True
        Me.lblSTAMP.BackColor = System.Drawing.Color.Transparent
        Me.lblSTAMP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSTAMP.ForeColor = System.Drawing.Color.Black
        Me.lblSTAMP.Location = New System.Drawing.Point(341, 275)
        Me.lblSTAMP.Name = "lblSTAMP"
        Me.lblSTAMP.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSTAMP.Size = New System.Drawing.Size(55, 19)
        Me.lblSTAMP.TabIndex = 30
        Me.lblSTAMP.Text = "ض دمغة"
        '
        'lblSUBTOTAL
        '
        Me.lblSUBTOTAL.AutoSize = True
        Me.lblSUBTOTAL.BackColor = System.Drawing.Color.Transparent
        Me.lblSUBTOTAL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSUBTOTAL.ForeColor = System.Drawing.Color.Black
        Me.lblSUBTOTAL.Location = New System.Drawing.Point(688, 275)
        Me.lblSUBTOTAL.Name = "lblSUBTOTAL"
        Me.lblSUBTOTAL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSUBTOTAL.Size = New System.Drawing.Size(97, 19)
        Me.lblSUBTOTAL.TabIndex = 31
        Me.lblSUBTOTAL.Text = "اجمالى الا صناف"
        '
        'lblSUMTOTALS
        '
        Me.lblSUMTOTALS.AutoSize = True
        Me.lblSUMTOTALS.BackColor = System.Drawing.Color.Transparent
        Me.lblSUMTOTALS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSUMTOTALS.ForeColor = System.Drawing.Color.Black
        Me.lblSUMTOTALS.Location = New System.Drawing.Point(307, 379)
        Me.lblSUMTOTALS.Name = "lblSUMTOTALS"
        Me.lblSUMTOTALS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSUMTOTALS.Size = New System.Drawing.Size(89, 19)
        Me.lblSUMTOTALS.TabIndex = 32
        Me.lblSUMTOTALS.Text = "اجمالى الفاتورة"
        '
        'lblVENDERNAME
        '
        Me.lblVENDERNAME.AutoSize = True
        Me.lblVENDERNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblVENDERNAME.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblVENDERNAME.ForeColor = System.Drawing.Color.Black
        Me.lblVENDERNAME.Location = New System.Drawing.Point(367, 36)
        Me.lblVENDERNAME.Name = "lblVENDERNAME"
        Me.lblVENDERNAME.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblVENDERNAME.Size = New System.Drawing.Size(43, 19)
        Me.lblVENDERNAME.TabIndex = 33
        Me.lblVENDERNAME.Text = "المورد"
        '
        'lblVPDISCOUNT
        '
        Me.lblVPDISCOUNT.AutoSize = True
        Me.lblVPDISCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblVPDISCOUNT.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblVPDISCOUNT.ForeColor = System.Drawing.Color.Black
        Me.lblVPDISCOUNT.Location = New System.Drawing.Point(742, 301)
        Me.lblVPDISCOUNT.Name = "lblVPDISCOUNT"
        Me.lblVPDISCOUNT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblVPDISCOUNT.Size = New System.Drawing.Size(43, 19)
        Me.lblVPDISCOUNT.TabIndex = 34
        Me.lblVPDISCOUNT.Text = "الخصم"
        '
        'TEXT8
        '
        Me.TEXT8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT8.ForeColor = System.Drawing.Color.Black
        Me.TEXT8.Location = New System.Drawing.Point(627, 350)
        Me.TEXT8.Name = "TEXT8"
        Me.TEXT8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT8.Size = New System.Drawing.Size(40, 26)
        Me.TEXT8.TabIndex = 10
        Me.TEXT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT2
        '
        Me.TEXT2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT2.ForeColor = System.Drawing.Color.Black
        Me.TEXT2.Location = New System.Drawing.Point(439, 30)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT2.Size = New System.Drawing.Size(240, 26)
        Me.TEXT2.TabIndex = 1
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT17
        '
        Me.TEXT17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT17.ForeColor = System.Drawing.Color.Black
        Me.TEXT17.Location = New System.Drawing.Point(228, 350)
        Me.TEXT17.Name = "TEXT17"
        Me.TEXT17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT17.Size = New System.Drawing.Size(40, 26)
        Me.TEXT17.TabIndex = 19
        Me.TEXT17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT10
        '
        Me.TEXT10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT10.ForeColor = System.Drawing.Color.Black
        Me.TEXT10.Location = New System.Drawing.Point(627, 376)
        Me.TEXT10.Name = "TEXT10"
        Me.TEXT10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT10.Size = New System.Drawing.Size(40, 26)
        Me.TEXT10.TabIndex = 12
        Me.TEXT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT11
        '
        Me.TEXT11.Enabled = False
        Me.TEXT11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT11.ForeColor = System.Drawing.Color.Black
        Me.TEXT11.Location = New System.Drawing.Point(427, 376)
        Me.TEXT11.Name = "TEXT11"
        Me.TEXT11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT11.Size = New System.Drawing.Size(200, 26)
        Me.TEXT11.TabIndex = 13
        Me.TEXT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT12
        '
        Me.TEXT12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT12.ForeColor = System.Drawing.Color.Black
        Me.TEXT12.Location = New System.Drawing.Point(12, 272)
        Me.TEXT12.Name = "TEXT12"
        Me.TEXT12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT12.Size = New System.Drawing.Size(256, 26)
        Me.TEXT12.TabIndex = 14
        Me.TEXT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT4
        '
        Me.TEXT4.Enabled = False
        Me.TEXT4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT4.ForeColor = System.Drawing.Color.Black
        Me.TEXT4.Location = New System.Drawing.Point(427, 272)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT4.Size = New System.Drawing.Size(240, 26)
        Me.TEXT4.TabIndex = 6
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT19
        '
        Me.TEXT19.Enabled = False
        Me.TEXT19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT19.ForeColor = System.Drawing.Color.Black
        Me.TEXT19.Location = New System.Drawing.Point(12, 376)
        Me.TEXT19.Name = "TEXT19"
        Me.TEXT19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT19.Size = New System.Drawing.Size(256, 26)
        Me.TEXT19.TabIndex = 21
        Me.TEXT19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT6
        '
        Me.TEXT6.Enabled = False
        Me.TEXT6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT6.ForeColor = System.Drawing.Color.Black
        Me.TEXT6.Location = New System.Drawing.Point(427, 298)
        Me.TEXT6.Name = "TEXT6"
        Me.TEXT6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT6.Size = New System.Drawing.Size(200, 26)
        Me.TEXT6.TabIndex = 8
        Me.TEXT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT20
        '
        Me.TEXT20.Enabled = False
        Me.TEXT20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT20.ForeColor = System.Drawing.Color.Black
        Me.TEXT20.Location = New System.Drawing.Point(12, 408)
        Me.TEXT20.Name = "TEXT20"
        Me.TEXT20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT20.Size = New System.Drawing.Size(770, 26)
        Me.TEXT20.TabIndex = 22
        Me.TEXT20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DATETIMEPICKER
        '
        Me.DATETIMEPICKER.Checked = False
        Me.DATETIMEPICKER.CustomFormat = "yyyy/MM/dd"
        Me.DATETIMEPICKER.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DATETIMEPICKER.Location = New System.Drawing.Point(439, 56)
        Me.DATETIMEPICKER.Name = "DATETIMEPICKER"
        Me.DATETIMEPICKER.Size = New System.Drawing.Size(240, 26)
        Me.DATETIMEPICKER.TabIndex = 2
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(12, 33)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(288, 27)
        Me.ComboBox1.TabIndex = 4
        '
        'TEXT23
        '
        Me.TEXT23.Enabled = False
        Me.TEXT23.ForeColor = System.Drawing.Color.Black
        Me.TEXT23.Location = New System.Drawing.Point(427, 496)
        Me.TEXT23.Name = "TEXT23"
        Me.TEXT23.Size = New System.Drawing.Size(248, 26)
        Me.TEXT23.TabIndex = 246
        Me.TEXT23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT22
        '
        Me.TEXT22.Enabled = False
        Me.TEXT22.ForeColor = System.Drawing.Color.Black
        Me.TEXT22.Location = New System.Drawing.Point(427, 470)
        Me.TEXT22.Name = "TEXT22"
        Me.TEXT22.Size = New System.Drawing.Size(248, 26)
        Me.TEXT22.TabIndex = 245
        Me.TEXT22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT21
        '
        Me.TEXT21.Enabled = False
        Me.TEXT21.ForeColor = System.Drawing.Color.Black
        Me.TEXT21.Location = New System.Drawing.Point(427, 444)
        Me.TEXT21.Name = "TEXT21"
        Me.TEXT21.Size = New System.Drawing.Size(248, 26)
        Me.TEXT21.TabIndex = 244
        Me.TEXT21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(710, 473)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 19)
        Me.Label8.TabIndex = 249
        Me.Label8.Text = "اسم المراجع"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(697, 499)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 19)
        Me.Label7.TabIndex = 248
        Me.Label7.Text = "تاريخ المراجعة"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(704, 447)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 19)
        Me.Label6.TabIndex = 247
        Me.Label6.Text = "اسم المستخدم"
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.ForeColor = System.Drawing.Color.Black
        Me.RECORDSLABEL.Location = New System.Drawing.Point(91, 440)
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
        Me.LASTBUTTON.Location = New System.Drawing.Point(11, 440)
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
        Me.PREVIOUSBUTTON.Location = New System.Drawing.Point(267, 440)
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
        Me.NEXTBUTTON.Location = New System.Drawing.Point(51, 440)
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
        Me.FIRSTBUTTON.Location = New System.Drawing.Point(307, 440)
        Me.FIRSTBUTTON.Name = "FIRSTBUTTON"
        Me.FIRSTBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FIRSTBUTTON.Size = New System.Drawing.Size(40, 32)
        Me.FIRSTBUTTON.TabIndex = 297
        Me.FIRSTBUTTON.Text = "> |"
        Me.FIRSTBUTTON.UseVisualStyleBackColor = False
        '
        'REVIEWERBUTTON
        '
        Me.REVIEWERBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.REVIEWERBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.REVIEWERBUTTON.ForeColor = System.Drawing.Color.Black
        Me.REVIEWERBUTTON.Location = New System.Drawing.Point(10, 478)
        Me.REVIEWERBUTTON.Name = "REVIEWERBUTTON"
        Me.REVIEWERBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.REVIEWERBUTTON.TabIndex = 296
        Me.REVIEWERBUTTON.Text = "المراجع"
        Me.REVIEWERBUTTON.UseVisualStyleBackColor = False
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.DELETEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DELETEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.DELETEBUTTON.Location = New System.Drawing.Point(82, 478)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.DELETEBUTTON.TabIndex = 295
        Me.DELETEBUTTON.Text = "حذف"
        Me.DELETEBUTTON.UseVisualStyleBackColor = False
        '
        'SAVEBUTTON
        '
        Me.SAVEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.SAVEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SAVEBUTTON.ForeColor = System.Drawing.Color.Black
        Me.SAVEBUTTON.Location = New System.Drawing.Point(226, 478)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.SAVEBUTTON.TabIndex = 293
        Me.SAVEBUTTON.Text = "حفظ "
        Me.SAVEBUTTON.UseVisualStyleBackColor = False
        '
        'ADDBUTTON
        '
        Me.ADDBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.ADDBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADDBUTTON.ForeColor = System.Drawing.Color.Black
        Me.ADDBUTTON.Location = New System.Drawing.Point(298, 478)
        Me.ADDBUTTON.Name = "ADDBUTTON"
        Me.ADDBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.ADDBUTTON.TabIndex = 292
        Me.ADDBUTTON.Text = "اضافة"
        Me.ADDBUTTON.UseVisualStyleBackColor = False
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.EDITBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EDITBUTTON.ForeColor = System.Drawing.Color.Black
        Me.EDITBUTTON.Location = New System.Drawing.Point(154, 478)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.EDITBUTTON.TabIndex = 318
        Me.EDITBUTTON.Text = "تعديل"
        Me.EDITBUTTON.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BITM2, Me.BITM3, Me.BITM4, Me.BITM5, Me.BITM6, Me.BITM7, Me.BITM8, Me.Column1, Me.Column2})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Location = New System.Drawing.Point(12, 88)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(769, 178)
        Me.DataGridView1.TabIndex = 319
        '
        'BITM2
        '
        Me.BITM2.DataPropertyName = "BITM2"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BITM2.DefaultCellStyle = DataGridViewCellStyle2
        Me.BITM2.HeaderText = "مسلسل"
        Me.BITM2.Name = "BITM2"
        '
        'BITM3
        '
        Me.BITM3.DataPropertyName = "BITM3"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BITM3.DefaultCellStyle = DataGridViewCellStyle3
        Me.BITM3.HeaderText = "الصنف"
        Me.BITM3.Name = "BITM3"
        Me.BITM3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BITM3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BITM3.Width = 250
        '
        'BITM4
        '
        Me.BITM4.DataPropertyName = "BITM4"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BITM4.DefaultCellStyle = DataGridViewCellStyle4
        Me.BITM4.HeaderText = "كود الصنف"
        Me.BITM4.Name = "BITM4"
        '
        'BITM5
        '
        Me.BITM5.DataPropertyName = "BITM5"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = "0"
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BITM5.DefaultCellStyle = DataGridViewCellStyle5
        Me.BITM5.HeaderText = "السعر"
        Me.BITM5.Name = "BITM5"
        '
        'BITM6
        '
        Me.BITM6.DataPropertyName = "BITM6"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.Format = "N3"
        DataGridViewCellStyle6.NullValue = "0"
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BITM6.DefaultCellStyle = DataGridViewCellStyle6
        Me.BITM6.HeaderText = "الكمية"
        Me.BITM6.Name = "BITM6"
        '
        'BITM7
        '
        Me.BITM7.DataPropertyName = "BITM7"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BITM7.DefaultCellStyle = DataGridViewCellStyle7
        Me.BITM7.HeaderText = "الخصم"
        Me.BITM7.Name = "BITM7"
        Me.BITM7.Width = 50
        '
        'BITM8
        '
        Me.BITM8.DataPropertyName = "BITM8"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = "0"
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BITM8.DefaultCellStyle = DataGridViewCellStyle8
        Me.BITM8.HeaderText = "القيمة"
        Me.BITM8.Name = "BITM8"
        Me.BITM8.ReadOnly = True
        Me.BITM8.Width = 150
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "BITM1"
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.Visible = False
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "BUY2"
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.Visible = False
        '
        'frmSupplies2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(794, 534)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.EDITBUTTON)
        Me.Controls.Add(Me.RECORDSLABEL)
        Me.Controls.Add(Me.LASTBUTTON)
        Me.Controls.Add(Me.PREVIOUSBUTTON)
        Me.Controls.Add(Me.NEXTBUTTON)
        Me.Controls.Add(Me.FIRSTBUTTON)
        Me.Controls.Add(Me.REVIEWERBUTTON)
        Me.Controls.Add(Me.DELETEBUTTON)
        Me.Controls.Add(Me.SAVEBUTTON)
        Me.Controls.Add(Me.ADDBUTTON)
        Me.Controls.Add(Me.TEXT23)
        Me.Controls.Add(Me.TEXT22)
        Me.Controls.Add(Me.TEXT21)
        Me.Controls.Add(Me.TEXT14)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.TEXT16)
        Me.Controls.Add(Me.TEXT9)
        Me.Controls.Add(Me.TEXT7)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.TEXT18)
        Me.Controls.Add(Me.TEXT13)
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.TEXT15)
        Me.Controls.Add(Me.TEXT8)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.TEXT17)
        Me.Controls.Add(Me.TEXT10)
        Me.Controls.Add(Me.TEXT11)
        Me.Controls.Add(Me.TEXT12)
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.TEXT19)
        Me.Controls.Add(Me.TEXT6)
        Me.Controls.Add(Me.TEXT20)
        Me.Controls.Add(Me.DATETIMEPICKER)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lblADDITIONTAX)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblCOMINDSTAX)
        Me.Controls.Add(Me.lblEGCABBOX)
        Me.Controls.Add(Me.lblINVOICEDATE)
        Me.Controls.Add(Me.lblNETINVOICE)
        Me.Controls.Add(Me.lblORDERNUMBER)
        Me.Controls.Add(Me.lblOTHERADDITION)
        Me.Controls.Add(Me.lblPINVOICENUMBER)
        Me.Controls.Add(Me.lblSALESTAX)
        Me.Controls.Add(Me.lblSTAMP)
        Me.Controls.Add(Me.lblSUBTOTAL)
        Me.Controls.Add(Me.lblSUMTOTALS)
        Me.Controls.Add(Me.lblVENDERNAME)
        Me.Controls.Add(Me.lblVPDISCOUNT)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSupplies2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "فواتير المشتريات"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblADDITIONTAX As System.Windows.Forms.Label
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblCOMINDSTAX As System.Windows.Forms.Label
    Friend WithEvents lblEGCABBOX As System.Windows.Forms.Label
    Friend WithEvents lblINVOICEDATE As System.Windows.Forms.Label
    Friend WithEvents lblNETINVOICE As System.Windows.Forms.Label
    Friend WithEvents lblORDERNUMBER As System.Windows.Forms.Label
    Friend WithEvents lblOTHERADDITION As System.Windows.Forms.Label
    Friend WithEvents lblPINVOICENUMBER As System.Windows.Forms.Label
    Friend WithEvents lblSALESTAX As System.Windows.Forms.Label
    Friend WithEvents lblSTAMP As System.Windows.Forms.Label
    Friend WithEvents lblSUBTOTAL As System.Windows.Forms.Label
    Friend WithEvents lblSUMTOTALS As System.Windows.Forms.Label
    Friend WithEvents lblVENDERNAME As System.Windows.Forms.Label
    Friend WithEvents lblVPDISCOUNT As System.Windows.Forms.Label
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
    Friend WithEvents SAVEBUTTON As System.Windows.Forms.Button
    Friend WithEvents ADDBUTTON As System.Windows.Forms.Button
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT3 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT14 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT16 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT9 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT7 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT18 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT13 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT5 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT15 As System.Windows.Forms.TextBox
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
    Friend WithEvents EDITBUTTON As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BITM2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BITM3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents BITM4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BITM5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BITM6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BITM7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BITM8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
