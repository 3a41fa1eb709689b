<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployees4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmployees4))
        Me.lblABSENCEAMOUNT = New System.Windows.Forms.Label
        Me.lblADVANCEDPAYMENT = New System.Windows.Forms.Label
        Me.lblBASICSALARY = New System.Windows.Forms.Label
        Me.lblBONUSAMOUNT = New System.Windows.Forms.Label
        Me.lblCHANGEDSALARY = New System.Windows.Forms.Label
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblDELAYAMOUNT = New System.Windows.Forms.Label
        Me.lblEXTRAAMOUNT = New System.Windows.Forms.Label
        Me.lblHOUSEBENEFIT = New System.Windows.Forms.Label
        Me.lblINDUCEMENTAMOUNT = New System.Windows.Forms.Label
        Me.editABSENCEAMOUNT = New System.Windows.Forms.TextBox
        Me.EgyDataset1 = New EgyDataset1
        Me.editADVANCEDPAYMENT = New System.Windows.Forms.TextBox
        Me.editBASICSALARY = New System.Windows.Forms.TextBox
        Me.editBONUSAMOUNT = New System.Windows.Forms.TextBox
        Me.editBONUSPECENT = New System.Windows.Forms.TextBox
        Me.editCHANGEDSALARY = New System.Windows.Forms.TextBox
        Me.editCODE = New System.Windows.Forms.TextBox
        Me.editDELAYAMOUNT = New System.Windows.Forms.TextBox
        Me.editEXTRAAMOUNT = New System.Windows.Forms.TextBox
        Me.editEXTRAHOURS = New System.Windows.Forms.TextBox
        Me.editHOUSEBENEFIT = New System.Windows.Forms.TextBox
        Me.editINDUCEMENTAMOUNT = New System.Windows.Forms.TextBox
        Me.lblINSURANCEAMOUNT = New System.Windows.Forms.Label
        Me.lblMONTH = New System.Windows.Forms.Label
        Me.lblNETSALARY = New System.Windows.Forms.Label
        Me.lblOFFICERNAME = New System.Windows.Forms.Label
        Me.lblOTHERBENEFIT = New System.Windows.Forms.Label
        Me.lblOTHERDISCOUNT = New System.Windows.Forms.Label
        Me.lblPUNISHMENTAMOUNT = New System.Windows.Forms.Label
        Me.lblRECOMPENSE = New System.Windows.Forms.Label
        Me.lblTRANSPORTBENEFIT = New System.Windows.Forms.Label
        Me.lblWORKBENEFIT = New System.Windows.Forms.Label
        Me.lblWORKTAX = New System.Windows.Forms.Label
        Me.editINDUCEMENTPERCENT = New System.Windows.Forms.TextBox
        Me.editINSURANCEAMOUNT = New System.Windows.Forms.TextBox
        Me.editNETSALARY = New System.Windows.Forms.TextBox
        Me.editOTHERBENEFIT = New System.Windows.Forms.TextBox
        Me.editOTHERDISCOUNT = New System.Windows.Forms.TextBox
        Me.editPUNISHMENTAMOUNT = New System.Windows.Forms.TextBox
        Me.editRECOMPENSE = New System.Windows.Forms.TextBox
        Me.editTRANSPORTBENEFIT = New System.Windows.Forms.TextBox
        Me.editWORKBENEFIT = New System.Windows.Forms.TextBox
        Me.editWORKTAX = New System.Windows.Forms.TextBox
        Me.COMBOBOX1 = New System.Windows.Forms.ComboBox
        Me.btnNavNext = New PinkieControls.ButtonXP
        Me.btnNavPrev = New PinkieControls.ButtonXP
        Me.btnLast = New PinkieControls.ButtonXP
        Me.btnNavFirst = New PinkieControls.ButtonXP
        Me.btnUpdate = New PinkieControls.ButtonXP
        Me.btnCancel = New PinkieControls.ButtonXP
        Me.btnCancelAll = New PinkieControls.ButtonXP
        Me.btnDelete = New PinkieControls.ButtonXP
        Me.btnAdd = New PinkieControls.ButtonXP
        Me.lblNavLocation = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.REVIEWERBUTTON = New PinkieControls.ButtonXP
        Me.COMBOMONTH = New System.Windows.Forms.ComboBox
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblABSENCEAMOUNT
        '
        Me.lblABSENCEAMOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblABSENCEAMOUNT.ForeColor = System.Drawing.Color.White
        Me.lblABSENCEAMOUNT.Location = New System.Drawing.Point(208, 138)
        Me.lblABSENCEAMOUNT.Name = "lblABSENCEAMOUNT"
        Me.lblABSENCEAMOUNT.Size = New System.Drawing.Size(120, 26)
        Me.lblABSENCEAMOUNT.TabIndex = 3
        Me.lblABSENCEAMOUNT.Text = "خصومات الغياب"
        '
        'lblADVANCEDPAYMENT
        '
        Me.lblADVANCEDPAYMENT.BackColor = System.Drawing.Color.Transparent
        Me.lblADVANCEDPAYMENT.ForeColor = System.Drawing.Color.White
        Me.lblADVANCEDPAYMENT.Location = New System.Drawing.Point(208, 86)
        Me.lblADVANCEDPAYMENT.Name = "lblADVANCEDPAYMENT"
        Me.lblADVANCEDPAYMENT.Size = New System.Drawing.Size(120, 26)
        Me.lblADVANCEDPAYMENT.TabIndex = 4
        Me.lblADVANCEDPAYMENT.Text = "سلفة"
        '
        'lblBASICSALARY
        '
        Me.lblBASICSALARY.BackColor = System.Drawing.Color.Transparent
        Me.lblBASICSALARY.ForeColor = System.Drawing.Color.White
        Me.lblBASICSALARY.Location = New System.Drawing.Point(536, 88)
        Me.lblBASICSALARY.Name = "lblBASICSALARY"
        Me.lblBASICSALARY.Size = New System.Drawing.Size(120, 26)
        Me.lblBASICSALARY.TabIndex = 5
        Me.lblBASICSALARY.Text = "المرتب الاساسى"
        '
        'lblBONUSAMOUNT
        '
        Me.lblBONUSAMOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblBONUSAMOUNT.ForeColor = System.Drawing.Color.White
        Me.lblBONUSAMOUNT.Location = New System.Drawing.Point(536, 140)
        Me.lblBONUSAMOUNT.Name = "lblBONUSAMOUNT"
        Me.lblBONUSAMOUNT.Size = New System.Drawing.Size(120, 26)
        Me.lblBONUSAMOUNT.TabIndex = 6
        Me.lblBONUSAMOUNT.Text = "قيمة العلاوة"
        '
        'lblCHANGEDSALARY
        '
        Me.lblCHANGEDSALARY.BackColor = System.Drawing.Color.Transparent
        Me.lblCHANGEDSALARY.ForeColor = System.Drawing.Color.White
        Me.lblCHANGEDSALARY.Location = New System.Drawing.Point(208, 8)
        Me.lblCHANGEDSALARY.Name = "lblCHANGEDSALARY"
        Me.lblCHANGEDSALARY.Size = New System.Drawing.Size(120, 26)
        Me.lblCHANGEDSALARY.TabIndex = 8
        Me.lblCHANGEDSALARY.Text = "الاجر المتغير"
        '
        'lblCODE
        '
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.ForeColor = System.Drawing.Color.White
        Me.lblCODE.Location = New System.Drawing.Point(536, 8)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.Size = New System.Drawing.Size(120, 26)
        Me.lblCODE.TabIndex = 9
        Me.lblCODE.Text = "مسلسل"
        '
        'lblDELAYAMOUNT
        '
        Me.lblDELAYAMOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblDELAYAMOUNT.ForeColor = System.Drawing.Color.White
        Me.lblDELAYAMOUNT.Location = New System.Drawing.Point(208, 112)
        Me.lblDELAYAMOUNT.Name = "lblDELAYAMOUNT"
        Me.lblDELAYAMOUNT.Size = New System.Drawing.Size(120, 26)
        Me.lblDELAYAMOUNT.TabIndex = 10
        Me.lblDELAYAMOUNT.Text = "خصومات التاخير"
        '
        'lblEXTRAAMOUNT
        '
        Me.lblEXTRAAMOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblEXTRAAMOUNT.ForeColor = System.Drawing.Color.White
        Me.lblEXTRAAMOUNT.Location = New System.Drawing.Point(536, 114)
        Me.lblEXTRAAMOUNT.Name = "lblEXTRAAMOUNT"
        Me.lblEXTRAAMOUNT.Size = New System.Drawing.Size(120, 26)
        Me.lblEXTRAAMOUNT.TabIndex = 11
        Me.lblEXTRAAMOUNT.Text = "قيمة الاضافى"
        '
        'lblHOUSEBENEFIT
        '
        Me.lblHOUSEBENEFIT.BackColor = System.Drawing.Color.Transparent
        Me.lblHOUSEBENEFIT.ForeColor = System.Drawing.Color.White
        Me.lblHOUSEBENEFIT.Location = New System.Drawing.Point(536, 270)
        Me.lblHOUSEBENEFIT.Name = "lblHOUSEBENEFIT"
        Me.lblHOUSEBENEFIT.Size = New System.Drawing.Size(120, 26)
        Me.lblHOUSEBENEFIT.TabIndex = 13
        Me.lblHOUSEBENEFIT.Text = "بدل سكن"
        '
        'lblINDUCEMENTAMOUNT
        '
        Me.lblINDUCEMENTAMOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblINDUCEMENTAMOUNT.ForeColor = System.Drawing.Color.White
        Me.lblINDUCEMENTAMOUNT.Location = New System.Drawing.Point(536, 166)
        Me.lblINDUCEMENTAMOUNT.Name = "lblINDUCEMENTAMOUNT"
        Me.lblINDUCEMENTAMOUNT.Size = New System.Drawing.Size(120, 26)
        Me.lblINDUCEMENTAMOUNT.TabIndex = 14
        Me.lblINDUCEMENTAMOUNT.Text = "قيمة الحافز"
        '
        'editABSENCEAMOUNT
        '
        Me.editABSENCEAMOUNT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.ABSENCEAMOUNT", True))
        Me.editABSENCEAMOUNT.Location = New System.Drawing.Point(8, 138)
        Me.editABSENCEAMOUNT.Name = "editABSENCEAMOUNT"
        Me.editABSENCEAMOUNT.Size = New System.Drawing.Size(200, 26)
        Me.editABSENCEAMOUNT.TabIndex = 20
        Me.editABSENCEAMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EgyDataset1
        '
        Me.EgyDataset1.DataSetName = "EgyDataset1"
        Me.EgyDataset1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.EgyDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'editADVANCEDPAYMENT
        '
        Me.editADVANCEDPAYMENT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.ADVANCEDPAYMENT", True))
        Me.editADVANCEDPAYMENT.Location = New System.Drawing.Point(8, 86)
        Me.editADVANCEDPAYMENT.Name = "editADVANCEDPAYMENT"
        Me.editADVANCEDPAYMENT.Size = New System.Drawing.Size(200, 26)
        Me.editADVANCEDPAYMENT.TabIndex = 18
        Me.editADVANCEDPAYMENT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editBASICSALARY
        '
        Me.editBASICSALARY.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.BASICSALARY", True))
        Me.editBASICSALARY.Location = New System.Drawing.Point(336, 88)
        Me.editBASICSALARY.Name = "editBASICSALARY"
        Me.editBASICSALARY.Size = New System.Drawing.Size(200, 26)
        Me.editBASICSALARY.TabIndex = 3
        Me.editBASICSALARY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editBONUSAMOUNT
        '
        Me.editBONUSAMOUNT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.BONUSAMOUNT", True))
        Me.editBONUSAMOUNT.Enabled = False
        Me.editBONUSAMOUNT.Location = New System.Drawing.Point(336, 140)
        Me.editBONUSAMOUNT.Name = "editBONUSAMOUNT"
        Me.editBONUSAMOUNT.Size = New System.Drawing.Size(152, 26)
        Me.editBONUSAMOUNT.TabIndex = 7
        Me.editBONUSAMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editBONUSPECENT
        '
        Me.editBONUSPECENT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.BONUSPECENT", True))
        Me.editBONUSPECENT.Location = New System.Drawing.Point(488, 140)
        Me.editBONUSPECENT.Name = "editBONUSPECENT"
        Me.editBONUSPECENT.Size = New System.Drawing.Size(48, 26)
        Me.editBONUSPECENT.TabIndex = 6
        Me.editBONUSPECENT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editCHANGEDSALARY
        '
        Me.editCHANGEDSALARY.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.CHANGEDSALARY", True))
        Me.editCHANGEDSALARY.Enabled = False
        Me.editCHANGEDSALARY.Location = New System.Drawing.Point(8, 8)
        Me.editCHANGEDSALARY.Name = "editCHANGEDSALARY"
        Me.editCHANGEDSALARY.Size = New System.Drawing.Size(200, 26)
        Me.editCHANGEDSALARY.TabIndex = 15
        Me.editCHANGEDSALARY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editCODE
        '
        Me.editCODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.CODE", True))
        Me.editCODE.Location = New System.Drawing.Point(336, 8)
        Me.editCODE.Name = "editCODE"
        Me.editCODE.Size = New System.Drawing.Size(200, 26)
        Me.editCODE.TabIndex = 0
        Me.editCODE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editDELAYAMOUNT
        '
        Me.editDELAYAMOUNT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.SALARYDELAYAMOUNT", True))
        Me.editDELAYAMOUNT.Location = New System.Drawing.Point(8, 112)
        Me.editDELAYAMOUNT.Name = "editDELAYAMOUNT"
        Me.editDELAYAMOUNT.Size = New System.Drawing.Size(200, 26)
        Me.editDELAYAMOUNT.TabIndex = 19
        Me.editDELAYAMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editEXTRAAMOUNT
        '
        Me.editEXTRAAMOUNT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.EXTRAAMOUNT", True))
        Me.editEXTRAAMOUNT.Enabled = False
        Me.editEXTRAAMOUNT.Location = New System.Drawing.Point(336, 114)
        Me.editEXTRAAMOUNT.Name = "editEXTRAAMOUNT"
        Me.editEXTRAAMOUNT.Size = New System.Drawing.Size(152, 26)
        Me.editEXTRAAMOUNT.TabIndex = 5
        Me.editEXTRAAMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editEXTRAHOURS
        '
        Me.editEXTRAHOURS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.EXTRAHOURS", True))
        Me.editEXTRAHOURS.Location = New System.Drawing.Point(488, 114)
        Me.editEXTRAHOURS.Name = "editEXTRAHOURS"
        Me.editEXTRAHOURS.Size = New System.Drawing.Size(48, 26)
        Me.editEXTRAHOURS.TabIndex = 4
        Me.editEXTRAHOURS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editHOUSEBENEFIT
        '
        Me.editHOUSEBENEFIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.HOUSEBENEFIT", True))
        Me.editHOUSEBENEFIT.Location = New System.Drawing.Point(336, 270)
        Me.editHOUSEBENEFIT.Name = "editHOUSEBENEFIT"
        Me.editHOUSEBENEFIT.Size = New System.Drawing.Size(200, 26)
        Me.editHOUSEBENEFIT.TabIndex = 13
        Me.editHOUSEBENEFIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editINDUCEMENTAMOUNT
        '
        Me.editINDUCEMENTAMOUNT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.INDUCEMENTAMOUNT", True))
        Me.editINDUCEMENTAMOUNT.Enabled = False
        Me.editINDUCEMENTAMOUNT.Location = New System.Drawing.Point(336, 166)
        Me.editINDUCEMENTAMOUNT.Name = "editINDUCEMENTAMOUNT"
        Me.editINDUCEMENTAMOUNT.Size = New System.Drawing.Size(152, 26)
        Me.editINDUCEMENTAMOUNT.TabIndex = 9
        Me.editINDUCEMENTAMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblINSURANCEAMOUNT
        '
        Me.lblINSURANCEAMOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblINSURANCEAMOUNT.ForeColor = System.Drawing.Color.White
        Me.lblINSURANCEAMOUNT.Location = New System.Drawing.Point(208, 34)
        Me.lblINSURANCEAMOUNT.Name = "lblINSURANCEAMOUNT"
        Me.lblINSURANCEAMOUNT.Size = New System.Drawing.Size(120, 26)
        Me.lblINSURANCEAMOUNT.TabIndex = 28
        Me.lblINSURANCEAMOUNT.Text = "التأمينات"
        '
        'lblMONTH
        '
        Me.lblMONTH.BackColor = System.Drawing.Color.Transparent
        Me.lblMONTH.ForeColor = System.Drawing.Color.White
        Me.lblMONTH.Location = New System.Drawing.Point(536, 62)
        Me.lblMONTH.Name = "lblMONTH"
        Me.lblMONTH.Size = New System.Drawing.Size(120, 26)
        Me.lblMONTH.TabIndex = 29
        Me.lblMONTH.Text = "الشهر"
        '
        'lblNETSALARY
        '
        Me.lblNETSALARY.BackColor = System.Drawing.Color.Transparent
        Me.lblNETSALARY.ForeColor = System.Drawing.Color.White
        Me.lblNETSALARY.Location = New System.Drawing.Point(208, 216)
        Me.lblNETSALARY.Name = "lblNETSALARY"
        Me.lblNETSALARY.Size = New System.Drawing.Size(120, 26)
        Me.lblNETSALARY.TabIndex = 30
        Me.lblNETSALARY.Text = "صافى المرتب"
        '
        'lblOFFICERNAME
        '
        Me.lblOFFICERNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblOFFICERNAME.ForeColor = System.Drawing.Color.White
        Me.lblOFFICERNAME.Location = New System.Drawing.Point(536, 34)
        Me.lblOFFICERNAME.Name = "lblOFFICERNAME"
        Me.lblOFFICERNAME.Size = New System.Drawing.Size(120, 26)
        Me.lblOFFICERNAME.TabIndex = 31
        Me.lblOFFICERNAME.Text = "الموظف"
        '
        'lblOTHERBENEFIT
        '
        Me.lblOTHERBENEFIT.BackColor = System.Drawing.Color.Transparent
        Me.lblOTHERBENEFIT.ForeColor = System.Drawing.Color.White
        Me.lblOTHERBENEFIT.Location = New System.Drawing.Point(536, 296)
        Me.lblOTHERBENEFIT.Name = "lblOTHERBENEFIT"
        Me.lblOTHERBENEFIT.Size = New System.Drawing.Size(120, 26)
        Me.lblOTHERBENEFIT.TabIndex = 32
        Me.lblOTHERBENEFIT.Text = "اضافات آخرى"
        '
        'lblOTHERDISCOUNT
        '
        Me.lblOTHERDISCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblOTHERDISCOUNT.ForeColor = System.Drawing.Color.White
        Me.lblOTHERDISCOUNT.Location = New System.Drawing.Point(208, 190)
        Me.lblOTHERDISCOUNT.Name = "lblOTHERDISCOUNT"
        Me.lblOTHERDISCOUNT.Size = New System.Drawing.Size(120, 26)
        Me.lblOTHERDISCOUNT.TabIndex = 33
        Me.lblOTHERDISCOUNT.Text = "خصومات آخرى"
        '
        'lblPUNISHMENTAMOUNT
        '
        Me.lblPUNISHMENTAMOUNT.BackColor = System.Drawing.Color.Transparent
        Me.lblPUNISHMENTAMOUNT.ForeColor = System.Drawing.Color.White
        Me.lblPUNISHMENTAMOUNT.Location = New System.Drawing.Point(208, 164)
        Me.lblPUNISHMENTAMOUNT.Name = "lblPUNISHMENTAMOUNT"
        Me.lblPUNISHMENTAMOUNT.Size = New System.Drawing.Size(120, 26)
        Me.lblPUNISHMENTAMOUNT.TabIndex = 34
        Me.lblPUNISHMENTAMOUNT.Text = "خصومات الجزاءات"
        '
        'lblRECOMPENSE
        '
        Me.lblRECOMPENSE.BackColor = System.Drawing.Color.Transparent
        Me.lblRECOMPENSE.ForeColor = System.Drawing.Color.White
        Me.lblRECOMPENSE.Location = New System.Drawing.Point(536, 192)
        Me.lblRECOMPENSE.Name = "lblRECOMPENSE"
        Me.lblRECOMPENSE.Size = New System.Drawing.Size(120, 26)
        Me.lblRECOMPENSE.TabIndex = 35
        Me.lblRECOMPENSE.Text = "مكافأة"
        '
        'lblTRANSPORTBENEFIT
        '
        Me.lblTRANSPORTBENEFIT.BackColor = System.Drawing.Color.Transparent
        Me.lblTRANSPORTBENEFIT.ForeColor = System.Drawing.Color.White
        Me.lblTRANSPORTBENEFIT.Location = New System.Drawing.Point(536, 244)
        Me.lblTRANSPORTBENEFIT.Name = "lblTRANSPORTBENEFIT"
        Me.lblTRANSPORTBENEFIT.Size = New System.Drawing.Size(120, 26)
        Me.lblTRANSPORTBENEFIT.TabIndex = 36
        Me.lblTRANSPORTBENEFIT.Text = "بدل نقل"
        '
        'lblWORKBENEFIT
        '
        Me.lblWORKBENEFIT.BackColor = System.Drawing.Color.Transparent
        Me.lblWORKBENEFIT.ForeColor = System.Drawing.Color.White
        Me.lblWORKBENEFIT.Location = New System.Drawing.Point(536, 218)
        Me.lblWORKBENEFIT.Name = "lblWORKBENEFIT"
        Me.lblWORKBENEFIT.Size = New System.Drawing.Size(120, 26)
        Me.lblWORKBENEFIT.TabIndex = 37
        Me.lblWORKBENEFIT.Text = "بدل طبيعة عمل"
        '
        'lblWORKTAX
        '
        Me.lblWORKTAX.BackColor = System.Drawing.Color.Transparent
        Me.lblWORKTAX.ForeColor = System.Drawing.Color.White
        Me.lblWORKTAX.Location = New System.Drawing.Point(208, 60)
        Me.lblWORKTAX.Name = "lblWORKTAX"
        Me.lblWORKTAX.Size = New System.Drawing.Size(120, 26)
        Me.lblWORKTAX.TabIndex = 38
        Me.lblWORKTAX.Text = "ضريبة كسب عمل"
        '
        'editINDUCEMENTPERCENT
        '
        Me.editINDUCEMENTPERCENT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.INDUCEMENTPERCENT", True))
        Me.editINDUCEMENTPERCENT.Location = New System.Drawing.Point(488, 166)
        Me.editINDUCEMENTPERCENT.Name = "editINDUCEMENTPERCENT"
        Me.editINDUCEMENTPERCENT.Size = New System.Drawing.Size(48, 26)
        Me.editINDUCEMENTPERCENT.TabIndex = 8
        Me.editINDUCEMENTPERCENT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editINSURANCEAMOUNT
        '
        Me.editINSURANCEAMOUNT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.INSURANCEAMOUNT", True))
        Me.editINSURANCEAMOUNT.Enabled = False
        Me.editINSURANCEAMOUNT.Location = New System.Drawing.Point(8, 34)
        Me.editINSURANCEAMOUNT.Name = "editINSURANCEAMOUNT"
        Me.editINSURANCEAMOUNT.Size = New System.Drawing.Size(200, 26)
        Me.editINSURANCEAMOUNT.TabIndex = 16
        Me.editINSURANCEAMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editNETSALARY
        '
        Me.editNETSALARY.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.NETSALARY", True))
        Me.editNETSALARY.Enabled = False
        Me.editNETSALARY.Location = New System.Drawing.Point(8, 216)
        Me.editNETSALARY.Name = "editNETSALARY"
        Me.editNETSALARY.Size = New System.Drawing.Size(200, 26)
        Me.editNETSALARY.TabIndex = 23
        Me.editNETSALARY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editOTHERBENEFIT
        '
        Me.editOTHERBENEFIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.OTHERBENEFIT", True))
        Me.editOTHERBENEFIT.Location = New System.Drawing.Point(336, 296)
        Me.editOTHERBENEFIT.Name = "editOTHERBENEFIT"
        Me.editOTHERBENEFIT.Size = New System.Drawing.Size(200, 26)
        Me.editOTHERBENEFIT.TabIndex = 14
        Me.editOTHERBENEFIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editOTHERDISCOUNT
        '
        Me.editOTHERDISCOUNT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.OTHERDISCOUNT", True))
        Me.editOTHERDISCOUNT.Location = New System.Drawing.Point(8, 190)
        Me.editOTHERDISCOUNT.Name = "editOTHERDISCOUNT"
        Me.editOTHERDISCOUNT.Size = New System.Drawing.Size(200, 26)
        Me.editOTHERDISCOUNT.TabIndex = 22
        Me.editOTHERDISCOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editPUNISHMENTAMOUNT
        '
        Me.editPUNISHMENTAMOUNT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.PUNISHMENTAMOUNT", True))
        Me.editPUNISHMENTAMOUNT.Location = New System.Drawing.Point(8, 164)
        Me.editPUNISHMENTAMOUNT.Name = "editPUNISHMENTAMOUNT"
        Me.editPUNISHMENTAMOUNT.Size = New System.Drawing.Size(200, 26)
        Me.editPUNISHMENTAMOUNT.TabIndex = 21
        Me.editPUNISHMENTAMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editRECOMPENSE
        '
        Me.editRECOMPENSE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.RECOMPENSE", True))
        Me.editRECOMPENSE.Location = New System.Drawing.Point(336, 192)
        Me.editRECOMPENSE.Name = "editRECOMPENSE"
        Me.editRECOMPENSE.Size = New System.Drawing.Size(200, 26)
        Me.editRECOMPENSE.TabIndex = 10
        Me.editRECOMPENSE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editTRANSPORTBENEFIT
        '
        Me.editTRANSPORTBENEFIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.TRANSPORTBENEFIT", True))
        Me.editTRANSPORTBENEFIT.Location = New System.Drawing.Point(336, 244)
        Me.editTRANSPORTBENEFIT.Name = "editTRANSPORTBENEFIT"
        Me.editTRANSPORTBENEFIT.Size = New System.Drawing.Size(200, 26)
        Me.editTRANSPORTBENEFIT.TabIndex = 12
        Me.editTRANSPORTBENEFIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editWORKBENEFIT
        '
        Me.editWORKBENEFIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.WORKBENEFIT", True))
        Me.editWORKBENEFIT.Location = New System.Drawing.Point(336, 218)
        Me.editWORKBENEFIT.Name = "editWORKBENEFIT"
        Me.editWORKBENEFIT.Size = New System.Drawing.Size(200, 26)
        Me.editWORKBENEFIT.TabIndex = 11
        Me.editWORKBENEFIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editWORKTAX
        '
        Me.editWORKTAX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.WORKTAX", True))
        Me.editWORKTAX.Location = New System.Drawing.Point(8, 60)
        Me.editWORKTAX.Name = "editWORKTAX"
        Me.editWORKTAX.Size = New System.Drawing.Size(200, 26)
        Me.editWORKTAX.TabIndex = 17
        Me.editWORKTAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'COMBOBOX1
        '
        Me.COMBOBOX1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.OFFICERNAME", True))
        Me.COMBOBOX1.Location = New System.Drawing.Point(336, 34)
        Me.COMBOBOX1.Name = "COMBOBOX1"
        Me.COMBOBOX1.Size = New System.Drawing.Size(200, 27)
        Me.COMBOBOX1.TabIndex = 1
        '
        'btnNavNext
        '
        Me.btnNavNext.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnNavNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavNext.DefaultScheme = True
        Me.btnNavNext.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNavNext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNavNext.Hint = ""
        Me.btnNavNext.Location = New System.Drawing.Point(48, 336)
        Me.btnNavNext.Name = "btnNavNext"
        Me.btnNavNext.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavNext.Size = New System.Drawing.Size(40, 32)
        Me.btnNavNext.TabIndex = 169
        Me.btnNavNext.Text = " <"
        '
        'btnNavPrev
        '
        Me.btnNavPrev.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnNavPrev.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavPrev.DefaultScheme = True
        Me.btnNavPrev.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNavPrev.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNavPrev.Hint = ""
        Me.btnNavPrev.Location = New System.Drawing.Point(304, 336)
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavPrev.Size = New System.Drawing.Size(40, 32)
        Me.btnNavPrev.TabIndex = 168
        Me.btnNavPrev.Text = "> "
        '
        'btnLast
        '
        Me.btnLast.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLast.DefaultScheme = True
        Me.btnLast.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLast.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnLast.Hint = ""
        Me.btnLast.Location = New System.Drawing.Point(8, 336)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnLast.Size = New System.Drawing.Size(40, 32)
        Me.btnLast.TabIndex = 167
        Me.btnLast.Text = "| <"
        '
        'btnNavFirst
        '
        Me.btnNavFirst.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnNavFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavFirst.DefaultScheme = True
        Me.btnNavFirst.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNavFirst.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNavFirst.Hint = ""
        Me.btnNavFirst.Location = New System.Drawing.Point(344, 336)
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavFirst.Size = New System.Drawing.Size(40, 32)
        Me.btnNavFirst.TabIndex = 166
        Me.btnNavFirst.Text = "> |"
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnUpdate.DefaultScheme = True
        Me.btnUpdate.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnUpdate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnUpdate.Hint = ""
        Me.btnUpdate.Location = New System.Drawing.Point(264, 376)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnUpdate.Size = New System.Drawing.Size(64, 40)
        Me.btnUpdate.TabIndex = 165
        Me.btnUpdate.Text = "حفظ تعديل"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnCancel.DefaultScheme = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.Hint = ""
        Me.btnCancel.Location = New System.Drawing.Point(200, 376)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnCancel.Size = New System.Drawing.Size(64, 40)
        Me.btnCancel.TabIndex = 164
        Me.btnCancel.Text = "الغاء"
        '
        'btnCancelAll
        '
        Me.btnCancelAll.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnCancelAll.DefaultScheme = True
        Me.btnCancelAll.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelAll.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancelAll.Hint = ""
        Me.btnCancelAll.Location = New System.Drawing.Point(136, 376)
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnCancelAll.Size = New System.Drawing.Size(64, 40)
        Me.btnCancelAll.TabIndex = 163
        Me.btnCancelAll.Text = "الغاء الكل"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnDelete.DefaultScheme = True
        Me.btnDelete.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelete.Hint = ""
        Me.btnDelete.Location = New System.Drawing.Point(72, 376)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnDelete.Size = New System.Drawing.Size(64, 40)
        Me.btnDelete.TabIndex = 162
        Me.btnDelete.Text = "حذف"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.btnAdd.DefaultScheme = True
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnAdd.Hint = ""
        Me.btnAdd.Location = New System.Drawing.Point(328, 376)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnAdd.Size = New System.Drawing.Size(64, 40)
        Me.btnAdd.TabIndex = 161
        Me.btnAdd.Text = "اضافة"
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.FromArgb(0, 236, 233, 216)
        Me.lblNavLocation.ForeColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(88, 336)
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNavLocation.Size = New System.Drawing.Size(216, 32)
        Me.lblNavLocation.TabIndex = 160
        Me.lblNavLocation.Text = "عدد السجلات"
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.REVIEWDATE", True))
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(8, 294)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(200, 26)
        Me.TextBox9.TabIndex = 233
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.REVIEWERNAME", True))
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(8, 268)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(200, 26)
        Me.TextBox8.TabIndex = 232
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.USERNAME", True))
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(8, 242)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(200, 26)
        Me.TextBox6.TabIndex = 231
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(208, 268)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 26)
        Me.Label8.TabIndex = 236
        Me.Label8.Text = "اسم المراجع"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(208, 294)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 26)
        Me.Label7.TabIndex = 235
        Me.Label7.Text = "تاريخ المراجعة"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(208, 242)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 26)
        Me.Label6.TabIndex = 234
        Me.Label6.Text = "اسم المستخدم"
        '
        'REVIEWERBUTTON
        '
        Me.REVIEWERBUTTON.BackColor = System.Drawing.Color.FromArgb(0, 192, 0, 0)
        Me.REVIEWERBUTTON.DefaultScheme = True
        Me.REVIEWERBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.REVIEWERBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.REVIEWERBUTTON.Hint = ""
        Me.REVIEWERBUTTON.Location = New System.Drawing.Point(8, 376)
        Me.REVIEWERBUTTON.Name = "REVIEWERBUTTON"
        Me.REVIEWERBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.REVIEWERBUTTON.Size = New System.Drawing.Size(64, 40)
        Me.REVIEWERBUTTON.TabIndex = 237
        Me.REVIEWERBUTTON.Text = "المراجع"
        '
        'COMBOMONTH
        '
        Me.COMBOMONTH.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "SALARIES.SALARYMONTH", True))
        Me.COMBOMONTH.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.COMBOMONTH.ForeColor = System.Drawing.Color.Black
        Me.COMBOMONTH.Items.AddRange(New Object() {"يناير", "فبراير", "مارس", "ابريل", "مايو", "يونية", "يوليو", "اغسطس", "سبتمبر", "اكتوبر", "نوفمبر", "ديسمبر"})
        Me.COMBOMONTH.Location = New System.Drawing.Point(336, 61)
        Me.COMBOMONTH.Name = "COMBOMONTH"
        Me.COMBOMONTH.Size = New System.Drawing.Size(200, 27)
        Me.COMBOMONTH.TabIndex = 238
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = resources.GetString("OleDbConnection1.ConnectionString")
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SALARIES", New System.Data.Common.DataColumnMapping() {
            New System.Data.Common.DataColumnMapping("ABSENCEAMOUNT", "ABSENCEAMOUNT"),
            New System.Data.Common.DataColumnMapping("ADVANCEDPAYMENT", "ADVANCEDPAYMENT"),
            New System.Data.Common.DataColumnMapping("BASICSALARY", "BASICSALARY"),
            New System.Data.Common.DataColumnMapping("BONUSAMOUNT", "BONUSAMOUNT"),
            New System.Data.Common.DataColumnMapping("BONUSPECENT", "BONUSPECENT"),
            New System.Data.Common.DataColumnMapping("CHANGEDSALARY", "CHANGEDSALARY"),
            New System.Data.Common.DataColumnMapping("CODE", "CODE"),
            New System.Data.Common.DataColumnMapping("EXTRAAMOUNT", "EXTRAAMOUNT"),
            New System.Data.Common.DataColumnMapping("EXTRAHOURS", "EXTRAHOURS"),
            New System.Data.Common.DataColumnMapping("HOUSEBENEFIT", "HOUSEBENEFIT"),
            New System.Data.Common.DataColumnMapping("INDUCEMENTAMOUNT", "INDUCEMENTAMOUNT"),
            New System.Data.Common.DataColumnMapping("INDUCEMENTPERCENT", "INDUCEMENTPERCENT"),
            New System.Data.Common.DataColumnMapping("INSURANCEAMOUNT", "INSURANCEAMOUNT"),
            New System.Data.Common.DataColumnMapping("NETSALARY", "NETSALARY"),
            New System.Data.Common.DataColumnMapping("OFFICERNAME", "OFFICERNAME"),
            New System.Data.Common.DataColumnMapping("OTHERBENEFIT", "OTHERBENEFIT"),
            New System.Data.Common.DataColumnMapping("OTHERDISCOUNT", "OTHERDISCOUNT"),
            New System.Data.Common.DataColumnMapping("PUNISHMENTAMOUNT", "PUNISHMENTAMOUNT"),
            New System.Data.Common.DataColumnMapping("RECOMPENSE", "RECOMPENSE"),
            New System.Data.Common.DataColumnMapping("REVIEWDATE", "REVIEWDATE"),
            New System.Data.Common.DataColumnMapping("REVIEWERNAME", "REVIEWERNAME"),
            New System.Data.Common.DataColumnMapping("SALARYDELAYAMOUNT", "SALARYDELAYAMOUNT"),
            New System.Data.Common.DataColumnMapping("SALARYMONTH", "SALARYMONTH"),
            New System.Data.Common.DataColumnMapping("TRANSPORTBENEFIT", "TRANSPORTBENEFIT"),
            New System.Data.Common.DataColumnMapping("USERNAME", "USERNAME"),
            New System.Data.Common.DataColumnMapping("WORKBENEFIT", "WORKBENEFIT"),
            New System.Data.Common.DataColumnMapping("WORKTAX", "WORKTAX")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_ABSENCEAMOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ABSENCEAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_ABSENCEAMOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ABSENCEAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_ADVANCEDPAYMENT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADVANCEDPAYMENT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_ADVANCEDPAYMENT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADVANCEDPAYMENT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_BASICSALARY", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BASICSALARY", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_BASICSALARY1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BASICSALARY", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_BONUSAMOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BONUSAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_BONUSAMOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BONUSAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_BONUSPECENT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BONUSPECENT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_BONUSPECENT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BONUSPECENT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_CHANGEDSALARY", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CHANGEDSALARY", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_CHANGEDSALARY1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CHANGEDSALARY", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_EXTRAAMOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EXTRAAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_EXTRAAMOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EXTRAAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_EXTRAHOURS", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EXTRAHOURS", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_EXTRAHOURS1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EXTRAHOURS", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_HOUSEBENEFIT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HOUSEBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_HOUSEBENEFIT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HOUSEBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_INDUCEMENTAMOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "INDUCEMENTAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_INDUCEMENTAMOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "INDUCEMENTAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_INDUCEMENTPERCENT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "INDUCEMENTPERCENT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_INDUCEMENTPERCENT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "INDUCEMENTPERCENT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_INSURANCEAMOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "INSURANCEAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_INSURANCEAMOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "INSURANCEAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_NETSALARY", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NETSALARY", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_NETSALARY1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NETSALARY", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_OFFICERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OFFICERNAME", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_OFFICERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OFFICERNAME", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_OTHERBENEFIT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OTHERBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_OTHERBENEFIT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OTHERBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_OTHERDISCOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OTHERDISCOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_OTHERDISCOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OTHERDISCOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_PUNISHMENTAMOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PUNISHMENTAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_PUNISHMENTAMOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PUNISHMENTAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_RECOMPENSE", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RECOMPENSE", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_RECOMPENSE1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RECOMPENSE", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_SALARYDELAYAMOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SALARYDELAYAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_SALARYDELAYAMOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SALARYDELAYAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_SALARYMONTH", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SALARYMONTH", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_SALARYMONTH1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SALARYMONTH", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_TRANSPORTBENEFIT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TRANSPORTBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_TRANSPORTBENEFIT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TRANSPORTBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_USERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_WORKBENEFIT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WORKBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_WORKBENEFIT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WORKBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_WORKTAX", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WORKTAX", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_WORKTAX1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WORKTAX", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = resources.GetString("OleDbInsertCommand1.CommandText")
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("ABSENCEAMOUNT", System.Data.OleDb.OleDbType.Double, 0, "ABSENCEAMOUNT"),
            New System.Data.OleDb.OleDbParameter("ADVANCEDPAYMENT", System.Data.OleDb.OleDbType.Double, 0, "ADVANCEDPAYMENT"),
            New System.Data.OleDb.OleDbParameter("BASICSALARY", System.Data.OleDb.OleDbType.Double, 0, "BASICSALARY"),
            New System.Data.OleDb.OleDbParameter("BONUSAMOUNT", System.Data.OleDb.OleDbType.Double, 0, "BONUSAMOUNT"),
            New System.Data.OleDb.OleDbParameter("BONUSPECENT", System.Data.OleDb.OleDbType.Double, 0, "BONUSPECENT"),
            New System.Data.OleDb.OleDbParameter("CHANGEDSALARY", System.Data.OleDb.OleDbType.Double, 0, "CHANGEDSALARY"),
            New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.VarWChar, 255, "CODE"),
            New System.Data.OleDb.OleDbParameter("EXTRAAMOUNT", System.Data.OleDb.OleDbType.Double, 0, "EXTRAAMOUNT"),
            New System.Data.OleDb.OleDbParameter("EXTRAHOURS", System.Data.OleDb.OleDbType.Double, 0, "EXTRAHOURS"),
            New System.Data.OleDb.OleDbParameter("HOUSEBENEFIT", System.Data.OleDb.OleDbType.Double, 0, "HOUSEBENEFIT"),
            New System.Data.OleDb.OleDbParameter("INDUCEMENTAMOUNT", System.Data.OleDb.OleDbType.Double, 0, "INDUCEMENTAMOUNT"),
            New System.Data.OleDb.OleDbParameter("INDUCEMENTPERCENT", System.Data.OleDb.OleDbType.Double, 0, "INDUCEMENTPERCENT"),
            New System.Data.OleDb.OleDbParameter("INSURANCEAMOUNT", System.Data.OleDb.OleDbType.Double, 0, "INSURANCEAMOUNT"),
            New System.Data.OleDb.OleDbParameter("NETSALARY", System.Data.OleDb.OleDbType.Double, 0, "NETSALARY"),
            New System.Data.OleDb.OleDbParameter("OFFICERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "OFFICERNAME"),
            New System.Data.OleDb.OleDbParameter("OTHERBENEFIT", System.Data.OleDb.OleDbType.Double, 0, "OTHERBENEFIT"),
            New System.Data.OleDb.OleDbParameter("OTHERDISCOUNT", System.Data.OleDb.OleDbType.Double, 0, "OTHERDISCOUNT"),
            New System.Data.OleDb.OleDbParameter("PUNISHMENTAMOUNT", System.Data.OleDb.OleDbType.Double, 0, "PUNISHMENTAMOUNT"),
            New System.Data.OleDb.OleDbParameter("RECOMPENSE", System.Data.OleDb.OleDbType.Double, 0, "RECOMPENSE"),
            New System.Data.OleDb.OleDbParameter("REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWDATE"),
            New System.Data.OleDb.OleDbParameter("REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWERNAME"),
            New System.Data.OleDb.OleDbParameter("SALARYDELAYAMOUNT", System.Data.OleDb.OleDbType.Double, 0, "SALARYDELAYAMOUNT"),
            New System.Data.OleDb.OleDbParameter("SALARYMONTH", System.Data.OleDb.OleDbType.VarWChar, 255, "SALARYMONTH"),
            New System.Data.OleDb.OleDbParameter("TRANSPORTBENEFIT", System.Data.OleDb.OleDbType.Double, 0, "TRANSPORTBENEFIT"),
            New System.Data.OleDb.OleDbParameter("USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "USERNAME"),
            New System.Data.OleDb.OleDbParameter("WORKBENEFIT", System.Data.OleDb.OleDbType.Double, 0, "WORKBENEFIT"),
            New System.Data.OleDb.OleDbParameter("WORKTAX", System.Data.OleDb.OleDbType.Double, 0, "WORKTAX")})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = resources.GetString("OleDbSelectCommand1.CommandText")
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("ABSENCEAMOUNT", System.Data.OleDb.OleDbType.Double, 0, "ABSENCEAMOUNT"),
            New System.Data.OleDb.OleDbParameter("ADVANCEDPAYMENT", System.Data.OleDb.OleDbType.Double, 0, "ADVANCEDPAYMENT"),
            New System.Data.OleDb.OleDbParameter("BASICSALARY", System.Data.OleDb.OleDbType.Double, 0, "BASICSALARY"),
            New System.Data.OleDb.OleDbParameter("BONUSAMOUNT", System.Data.OleDb.OleDbType.Double, 0, "BONUSAMOUNT"),
            New System.Data.OleDb.OleDbParameter("BONUSPECENT", System.Data.OleDb.OleDbType.Double, 0, "BONUSPECENT"),
            New System.Data.OleDb.OleDbParameter("CHANGEDSALARY", System.Data.OleDb.OleDbType.Double, 0, "CHANGEDSALARY"),
            New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.VarWChar, 255, "CODE"),
            New System.Data.OleDb.OleDbParameter("EXTRAAMOUNT", System.Data.OleDb.OleDbType.Double, 0, "EXTRAAMOUNT"),
            New System.Data.OleDb.OleDbParameter("EXTRAHOURS", System.Data.OleDb.OleDbType.Double, 0, "EXTRAHOURS"),
            New System.Data.OleDb.OleDbParameter("HOUSEBENEFIT", System.Data.OleDb.OleDbType.Double, 0, "HOUSEBENEFIT"),
            New System.Data.OleDb.OleDbParameter("INDUCEMENTAMOUNT", System.Data.OleDb.OleDbType.Double, 0, "INDUCEMENTAMOUNT"),
            New System.Data.OleDb.OleDbParameter("INDUCEMENTPERCENT", System.Data.OleDb.OleDbType.Double, 0, "INDUCEMENTPERCENT"),
            New System.Data.OleDb.OleDbParameter("INSURANCEAMOUNT", System.Data.OleDb.OleDbType.Double, 0, "INSURANCEAMOUNT"),
            New System.Data.OleDb.OleDbParameter("NETSALARY", System.Data.OleDb.OleDbType.Double, 0, "NETSALARY"),
            New System.Data.OleDb.OleDbParameter("OFFICERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "OFFICERNAME"),
            New System.Data.OleDb.OleDbParameter("OTHERBENEFIT", System.Data.OleDb.OleDbType.Double, 0, "OTHERBENEFIT"),
            New System.Data.OleDb.OleDbParameter("OTHERDISCOUNT", System.Data.OleDb.OleDbType.Double, 0, "OTHERDISCOUNT"),
            New System.Data.OleDb.OleDbParameter("PUNISHMENTAMOUNT", System.Data.OleDb.OleDbType.Double, 0, "PUNISHMENTAMOUNT"),
            New System.Data.OleDb.OleDbParameter("RECOMPENSE", System.Data.OleDb.OleDbType.Double, 0, "RECOMPENSE"),
            New System.Data.OleDb.OleDbParameter("REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWDATE"),
            New System.Data.OleDb.OleDbParameter("REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWERNAME"),
            New System.Data.OleDb.OleDbParameter("SALARYDELAYAMOUNT", System.Data.OleDb.OleDbType.Double, 0, "SALARYDELAYAMOUNT"),
            New System.Data.OleDb.OleDbParameter("SALARYMONTH", System.Data.OleDb.OleDbType.VarWChar, 255, "SALARYMONTH"),
            New System.Data.OleDb.OleDbParameter("TRANSPORTBENEFIT", System.Data.OleDb.OleDbType.Double, 0, "TRANSPORTBENEFIT"),
            New System.Data.OleDb.OleDbParameter("USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "USERNAME"),
            New System.Data.OleDb.OleDbParameter("WORKBENEFIT", System.Data.OleDb.OleDbType.Double, 0, "WORKBENEFIT"),
            New System.Data.OleDb.OleDbParameter("WORKTAX", System.Data.OleDb.OleDbType.Double, 0, "WORKTAX"),
            New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_ABSENCEAMOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ABSENCEAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_ABSENCEAMOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ABSENCEAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_ADVANCEDPAYMENT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADVANCEDPAYMENT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_ADVANCEDPAYMENT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADVANCEDPAYMENT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_BASICSALARY", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BASICSALARY", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_BASICSALARY1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BASICSALARY", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_BONUSAMOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BONUSAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_BONUSAMOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BONUSAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_BONUSPECENT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BONUSPECENT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_BONUSPECENT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BONUSPECENT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_CHANGEDSALARY", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CHANGEDSALARY", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_CHANGEDSALARY1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CHANGEDSALARY", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_EXTRAAMOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EXTRAAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_EXTRAAMOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EXTRAAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_EXTRAHOURS", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EXTRAHOURS", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_EXTRAHOURS1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EXTRAHOURS", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_HOUSEBENEFIT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HOUSEBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_HOUSEBENEFIT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HOUSEBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_INDUCEMENTAMOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "INDUCEMENTAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_INDUCEMENTAMOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "INDUCEMENTAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_INDUCEMENTPERCENT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "INDUCEMENTPERCENT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_INDUCEMENTPERCENT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "INDUCEMENTPERCENT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_INSURANCEAMOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "INSURANCEAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_INSURANCEAMOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "INSURANCEAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_NETSALARY", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NETSALARY", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_NETSALARY1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NETSALARY", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_OFFICERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OFFICERNAME", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_OFFICERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OFFICERNAME", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_OTHERBENEFIT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OTHERBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_OTHERBENEFIT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OTHERBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_OTHERDISCOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OTHERDISCOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_OTHERDISCOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OTHERDISCOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_PUNISHMENTAMOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PUNISHMENTAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_PUNISHMENTAMOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PUNISHMENTAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_RECOMPENSE", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RECOMPENSE", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_RECOMPENSE1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RECOMPENSE", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_REVIEWDATE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWDATE", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_REVIEWERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVIEWERNAME", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_SALARYDELAYAMOUNT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SALARYDELAYAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_SALARYDELAYAMOUNT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SALARYDELAYAMOUNT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_SALARYMONTH", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SALARYMONTH", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_SALARYMONTH1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SALARYMONTH", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_TRANSPORTBENEFIT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TRANSPORTBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_TRANSPORTBENEFIT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TRANSPORTBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_USERNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "USERNAME", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_WORKBENEFIT", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WORKBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_WORKBENEFIT1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WORKBENEFIT", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_WORKTAX", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WORKTAX", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_WORKTAX1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WORKTAX", System.Data.DataRowVersion.Original, Nothing)})
        '
        'frmEmployees4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.ClientSize = New System.Drawing.Size(666, 428)
        Me.Controls.Add(Me.COMBOMONTH)
        Me.Controls.Add(Me.REVIEWERBUTTON)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnNavNext)
        Me.Controls.Add(Me.btnNavPrev)
        Me.Controls.Add(Me.btnLast)
        Me.Controls.Add(Me.btnNavFirst)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCancelAll)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lblNavLocation)
        Me.Controls.Add(Me.COMBOBOX1)
        Me.Controls.Add(Me.lblABSENCEAMOUNT)
        Me.Controls.Add(Me.lblADVANCEDPAYMENT)
        Me.Controls.Add(Me.lblBASICSALARY)
        Me.Controls.Add(Me.lblBONUSAMOUNT)
        Me.Controls.Add(Me.lblCHANGEDSALARY)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblDELAYAMOUNT)
        Me.Controls.Add(Me.lblEXTRAAMOUNT)
        Me.Controls.Add(Me.lblHOUSEBENEFIT)
        Me.Controls.Add(Me.lblINDUCEMENTAMOUNT)
        Me.Controls.Add(Me.editABSENCEAMOUNT)
        Me.Controls.Add(Me.editADVANCEDPAYMENT)
        Me.Controls.Add(Me.editBASICSALARY)
        Me.Controls.Add(Me.editBONUSAMOUNT)
        Me.Controls.Add(Me.editBONUSPECENT)
        Me.Controls.Add(Me.editCHANGEDSALARY)
        Me.Controls.Add(Me.editCODE)
        Me.Controls.Add(Me.editDELAYAMOUNT)
        Me.Controls.Add(Me.editEXTRAAMOUNT)
        Me.Controls.Add(Me.editEXTRAHOURS)
        Me.Controls.Add(Me.editHOUSEBENEFIT)
        Me.Controls.Add(Me.editINDUCEMENTAMOUNT)
        Me.Controls.Add(Me.lblINSURANCEAMOUNT)
        Me.Controls.Add(Me.lblMONTH)
        Me.Controls.Add(Me.lblNETSALARY)
        Me.Controls.Add(Me.lblOFFICERNAME)
        Me.Controls.Add(Me.lblOTHERBENEFIT)
        Me.Controls.Add(Me.lblOTHERDISCOUNT)
        Me.Controls.Add(Me.lblPUNISHMENTAMOUNT)
        Me.Controls.Add(Me.lblRECOMPENSE)
        Me.Controls.Add(Me.lblTRANSPORTBENEFIT)
        Me.Controls.Add(Me.lblWORKBENEFIT)
        Me.Controls.Add(Me.lblWORKTAX)
        Me.Controls.Add(Me.editINDUCEMENTPERCENT)
        Me.Controls.Add(Me.editINSURANCEAMOUNT)
        Me.Controls.Add(Me.editNETSALARY)
        Me.Controls.Add(Me.editOTHERBENEFIT)
        Me.Controls.Add(Me.editOTHERDISCOUNT)
        Me.Controls.Add(Me.editPUNISHMENTAMOUNT)
        Me.Controls.Add(Me.editRECOMPENSE)
        Me.Controls.Add(Me.editTRANSPORTBENEFIT)
        Me.Controls.Add(Me.editWORKBENEFIT)
        Me.Controls.Add(Me.editWORKTAX)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmEmployees4"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "المرتبات"
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblABSENCEAMOUNT As System.Windows.Forms.Label
    Friend WithEvents lblADVANCEDPAYMENT As System.Windows.Forms.Label
    Friend WithEvents lblBASICSALARY As System.Windows.Forms.Label
    Friend WithEvents lblBONUSAMOUNT As System.Windows.Forms.Label
    Friend WithEvents lblCHANGEDSALARY As System.Windows.Forms.Label
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblDELAYAMOUNT As System.Windows.Forms.Label
    Friend WithEvents lblEXTRAAMOUNT As System.Windows.Forms.Label
    Friend WithEvents lblHOUSEBENEFIT As System.Windows.Forms.Label
    Friend WithEvents lblINDUCEMENTAMOUNT As System.Windows.Forms.Label
    Friend WithEvents editABSENCEAMOUNT As System.Windows.Forms.TextBox
    Friend WithEvents editADVANCEDPAYMENT As System.Windows.Forms.TextBox
    Friend WithEvents editBASICSALARY As System.Windows.Forms.TextBox
    Friend WithEvents editBONUSAMOUNT As System.Windows.Forms.TextBox
    Friend WithEvents editBONUSPECENT As System.Windows.Forms.TextBox
    Friend WithEvents editCHANGEDSALARY As System.Windows.Forms.TextBox
    Friend WithEvents editCODE As System.Windows.Forms.TextBox
    Friend WithEvents editDELAYAMOUNT As System.Windows.Forms.TextBox
    Friend WithEvents editEXTRAAMOUNT As System.Windows.Forms.TextBox
    Friend WithEvents editEXTRAHOURS As System.Windows.Forms.TextBox
    Friend WithEvents editHOUSEBENEFIT As System.Windows.Forms.TextBox
    Friend WithEvents editINDUCEMENTAMOUNT As System.Windows.Forms.TextBox
    Friend WithEvents lblINSURANCEAMOUNT As System.Windows.Forms.Label
    Friend WithEvents lblMONTH As System.Windows.Forms.Label
    Friend WithEvents lblNETSALARY As System.Windows.Forms.Label
    Friend WithEvents lblOFFICERNAME As System.Windows.Forms.Label
    Friend WithEvents lblOTHERBENEFIT As System.Windows.Forms.Label
    Friend WithEvents lblOTHERDISCOUNT As System.Windows.Forms.Label
    Friend WithEvents lblPUNISHMENTAMOUNT As System.Windows.Forms.Label
    Friend WithEvents lblRECOMPENSE As System.Windows.Forms.Label
    Friend WithEvents lblTRANSPORTBENEFIT As System.Windows.Forms.Label
    Friend WithEvents lblWORKBENEFIT As System.Windows.Forms.Label
    Friend WithEvents lblWORKTAX As System.Windows.Forms.Label
    Friend WithEvents editINDUCEMENTPERCENT As System.Windows.Forms.TextBox
    Friend WithEvents editINSURANCEAMOUNT As System.Windows.Forms.TextBox
    Friend WithEvents editNETSALARY As System.Windows.Forms.TextBox
    Friend WithEvents editOTHERBENEFIT As System.Windows.Forms.TextBox
    Friend WithEvents editOTHERDISCOUNT As System.Windows.Forms.TextBox
    Friend WithEvents editPUNISHMENTAMOUNT As System.Windows.Forms.TextBox
    Friend WithEvents editRECOMPENSE As System.Windows.Forms.TextBox
    Friend WithEvents editTRANSPORTBENEFIT As System.Windows.Forms.TextBox
    Friend WithEvents editWORKBENEFIT As System.Windows.Forms.TextBox
    Friend WithEvents editWORKTAX As System.Windows.Forms.TextBox
    Friend WithEvents COMBOBOX1 As System.Windows.Forms.ComboBox
    Friend WithEvents btnNavNext As PinkieControls.ButtonXP
    Friend WithEvents btnNavPrev As PinkieControls.ButtonXP
    Friend WithEvents btnLast As PinkieControls.ButtonXP
    Friend WithEvents btnNavFirst As PinkieControls.ButtonXP
    Friend WithEvents btnUpdate As PinkieControls.ButtonXP
    Friend WithEvents btnCancel As PinkieControls.ButtonXP
    Friend WithEvents btnCancelAll As PinkieControls.ButtonXP
    Friend WithEvents btnDelete As PinkieControls.ButtonXP
    Friend WithEvents btnAdd As PinkieControls.ButtonXP
    Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents REVIEWERBUTTON As PinkieControls.ButtonXP
    Friend WithEvents COMBOMONTH As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
End Class
