Partial Public Class frmBanks4

    ' The controls and components are declared in frmBanks4.vb; this part creates and lays them out.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblLOCNUMBER = New System.Windows.Forms.Label
        Me.lblLOCDATE = New System.Windows.Forms.Label
        Me.lblLOCCURRENCY = New System.Windows.Forms.Label
        Me.lblVENDERNAME = New System.Windows.Forms.Label
        Me.lblLOCBANKNAME = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblSUBTOTAL = New System.Windows.Forms.Label
        Me.lblLOCVALUEEGYPTION = New System.Windows.Forms.Label
        Me.lblLOCCHARGEBANK = New System.Windows.Forms.Label
        Me.lblLOCCHARGECUSTOMS = New System.Windows.Forms.Label
        Me.lblLOCCHARGESENDDOCUMENTS = New System.Windows.Forms.Label
        Me.lblLOCCHARGETRANSPORT = New System.Windows.Forms.Label
        Me.lblLOCENVIRONMENT = New System.Windows.Forms.Label
        Me.lblLOCOTHERCHARGE = New System.Windows.Forms.Label
        Me.lblLOCCOMINDSTAX = New System.Windows.Forms.Label
        Me.lblLOCTOTAL = New System.Windows.Forms.Label
        Me.lblLOCSALESTAX = New System.Windows.Forms.Label
        Me.lblLOCSUMTOTAL = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.editCODE = New System.Windows.Forms.TextBox
        Me.editLOCNUMBER = New System.Windows.Forms.TextBox
        Me.editLOCDATE = New System.Windows.Forms.DateTimePicker
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.editLOCBANKADDRESS = New System.Windows.Forms.TextBox
        Me.editLOCPURCHASESINVOICENUMBER = New System.Windows.Forms.TextBox
        Me.editLOCBILLOFLADING = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.grdLETTEROFCREDITSCATEGORIES = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.editSUBTOTAL = New System.Windows.Forms.TextBox
        Me.editLOCCURRENCYRATE = New System.Windows.Forms.TextBox
        Me.editLOCVALUEEGYPTION = New System.Windows.Forms.TextBox
        Me.editLOCCHARGEBANK = New System.Windows.Forms.TextBox
        Me.editLOCCHARGECUSTOMS = New System.Windows.Forms.TextBox
        Me.editLOCCHARGESENDDOCUMENTS = New System.Windows.Forms.TextBox
        Me.editLOCCHARGETRANSPORT = New System.Windows.Forms.TextBox
        Me.editLOCENVIRONMENT = New System.Windows.Forms.TextBox
        Me.editLOCOTHERCHARGE = New System.Windows.Forms.TextBox
        Me.editLOCPCOMINDS = New System.Windows.Forms.TextBox
        Me.editLOCCOMINDSTAX = New System.Windows.Forms.TextBox
        Me.editLOCTOTAL = New System.Windows.Forms.TextBox
        Me.editLOCPSALES = New System.Windows.Forms.TextBox
        Me.editLOCSALESTAX = New System.Windows.Forms.TextBox
        Me.editLOCSUMTOTAL = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.btnNavFirst = New PinkieControls.ButtonXP
        Me.btnNavPrev = New PinkieControls.ButtonXP
        Me.lblNavLocation = New System.Windows.Forms.Label
        Me.btnNavNext = New PinkieControls.ButtonXP
        Me.btnLast = New PinkieControls.ButtonXP
        Me.btnAdd = New PinkieControls.ButtonXP
        Me.btnUpdate = New PinkieControls.ButtonXP
        Me.btnCancel = New PinkieControls.ButtonXP
        Me.btnCancelAll = New PinkieControls.ButtonXP
        Me.btnDelete = New PinkieControls.ButtonXP
        Me.REVIEWERBUTTON = New PinkieControls.ButtonXP
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        CType(Me.grdLETTEROFCREDITSCATEGORIES, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EgyDataset5
        '
        ' The controls bind to the form's typed set ds itself.
        Me.EgyDataset5 = Me.ds
        '
        'lblCODE
        '
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.ForeColor = System.Drawing.Color.White
        Me.lblCODE.Location = New System.Drawing.Point(608, 8)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.Size = New System.Drawing.Size(224, 26)
        Me.lblCODE.TabIndex = 100
        Me.lblCODE.Text = "مسلسل"
        '
        'editCODE
        '
        Me.editCODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.CODE", True))
        Me.editCODE.Location = New System.Drawing.Point(400, 8)
        Me.editCODE.Name = "editCODE"
        Me.editCODE.Size = New System.Drawing.Size(200, 26)
        Me.editCODE.TabIndex = 0
        Me.editCODE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOCNUMBER
        '
        Me.lblLOCNUMBER.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCNUMBER.ForeColor = System.Drawing.Color.White
        Me.lblLOCNUMBER.Location = New System.Drawing.Point(608, 34)
        Me.lblLOCNUMBER.Name = "lblLOCNUMBER"
        Me.lblLOCNUMBER.Size = New System.Drawing.Size(224, 26)
        Me.lblLOCNUMBER.TabIndex = 101
        Me.lblLOCNUMBER.Text = "رقم الاعتماد"
        '
        'editLOCNUMBER
        '
        Me.editLOCNUMBER.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCNUMBER", True))
        Me.editLOCNUMBER.Location = New System.Drawing.Point(400, 34)
        Me.editLOCNUMBER.Name = "editLOCNUMBER"
        Me.editLOCNUMBER.Size = New System.Drawing.Size(200, 26)
        Me.editLOCNUMBER.TabIndex = 1
        Me.editLOCNUMBER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOCDATE
        '
        Me.lblLOCDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCDATE.ForeColor = System.Drawing.Color.White
        Me.lblLOCDATE.Location = New System.Drawing.Point(608, 60)
        Me.lblLOCDATE.Name = "lblLOCDATE"
        Me.lblLOCDATE.Size = New System.Drawing.Size(224, 26)
        Me.lblLOCDATE.TabIndex = 102
        Me.lblLOCDATE.Text = "التاريخ"
        '
        'editLOCDATE
        '
        Me.editLOCDATE.CustomFormat = "yyyy/MM/dd"
        ' Bound by its Value; a letter with no date yet shows today's date.
        Me.editLOCDATE.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EgyDataset5, "LETTEROFCREDITS.LOCDATE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.editLOCDATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.editLOCDATE.Location = New System.Drawing.Point(400, 60)
        Me.editLOCDATE.Name = "editLOCDATE"
        Me.editLOCDATE.Size = New System.Drawing.Size(200, 26)
        Me.editLOCDATE.TabIndex = 2
        '
        'lblLOCCURRENCY
        '
        Me.lblLOCCURRENCY.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCCURRENCY.ForeColor = System.Drawing.Color.White
        Me.lblLOCCURRENCY.Location = New System.Drawing.Point(608, 86)
        Me.lblLOCCURRENCY.Name = "lblLOCCURRENCY"
        Me.lblLOCCURRENCY.Size = New System.Drawing.Size(224, 26)
        Me.lblLOCCURRENCY.TabIndex = 103
        Me.lblLOCCURRENCY.Text = "العملة"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCCURRENCY", True))
        Me.ComboBox2.Items.AddRange(New Object() {"دولار امريكى", "جنية استرلينى", "يورو", "ريال سعودى", " جنية مصرى", "درهم اماراتى", "دينار كويتى", "ليرة لبنانى"})
        Me.ComboBox2.Location = New System.Drawing.Point(400, 86)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(200, 27)
        Me.ComboBox2.TabIndex = 3
        '
        'ComboBox1
        '
        ' Not bound: choosing an item writes its name, code and price into the current grid line.
        Me.ComboBox1.Location = New System.Drawing.Point(400, 112)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 27)
        Me.ComboBox1.TabIndex = 9
        '
        'lblVENDERNAME
        '
        Me.lblVENDERNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblVENDERNAME.ForeColor = System.Drawing.Color.White
        Me.lblVENDERNAME.Location = New System.Drawing.Point(216, 8)
        Me.lblVENDERNAME.Name = "lblVENDERNAME"
        Me.lblVENDERNAME.Size = New System.Drawing.Size(176, 26)
        Me.lblVENDERNAME.TabIndex = 104
        Me.lblVENDERNAME.Text = "المورد"
        '
        'ComboBox4
        '
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.VENDERNAME", True))
        Me.ComboBox4.Location = New System.Drawing.Point(8, 8)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(200, 27)
        Me.ComboBox4.TabIndex = 4
        '
        'lblLOCBANKNAME
        '
        Me.lblLOCBANKNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCBANKNAME.ForeColor = System.Drawing.Color.White
        Me.lblLOCBANKNAME.Location = New System.Drawing.Point(216, 34)
        Me.lblLOCBANKNAME.Name = "lblLOCBANKNAME"
        Me.lblLOCBANKNAME.Size = New System.Drawing.Size(176, 26)
        Me.lblLOCBANKNAME.TabIndex = 105
        Me.lblLOCBANKNAME.Text = "البنك"
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCBANKNAME", True))
        Me.ComboBox3.Location = New System.Drawing.Point(8, 34)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(200, 27)
        Me.ComboBox3.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(216, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 26)
        Me.Label2.TabIndex = 106
        Me.Label2.Text = "عنوان البنك"
        '
        'editLOCBANKADDRESS
        '
        Me.editLOCBANKADDRESS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCBANKADDRESS", True))
        Me.editLOCBANKADDRESS.Location = New System.Drawing.Point(8, 60)
        Me.editLOCBANKADDRESS.Name = "editLOCBANKADDRESS"
        Me.editLOCBANKADDRESS.Size = New System.Drawing.Size(200, 26)
        Me.editLOCBANKADDRESS.TabIndex = 6
        Me.editLOCBANKADDRESS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(216, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 26)
        Me.Label1.TabIndex = 107
        Me.Label1.Text = "رقم الفاتورة"
        '
        'editLOCPURCHASESINVOICENUMBER
        '
        Me.editLOCPURCHASESINVOICENUMBER.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCPURCHASESINVOICENUMBER", True))
        Me.editLOCPURCHASESINVOICENUMBER.Location = New System.Drawing.Point(8, 86)
        Me.editLOCPURCHASESINVOICENUMBER.Name = "editLOCPURCHASESINVOICENUMBER"
        Me.editLOCPURCHASESINVOICENUMBER.Size = New System.Drawing.Size(200, 26)
        Me.editLOCPURCHASESINVOICENUMBER.TabIndex = 7
        Me.editLOCPURCHASESINVOICENUMBER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(216, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 26)
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "رقم البوليسة"
        '
        'editLOCBILLOFLADING
        '
        Me.editLOCBILLOFLADING.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCBILLOFLADING", True))
        Me.editLOCBILLOFLADING.Location = New System.Drawing.Point(8, 112)
        Me.editLOCBILLOFLADING.Name = "editLOCBILLOFLADING"
        Me.editLOCBILLOFLADING.Size = New System.Drawing.Size(200, 26)
        Me.editLOCBILLOFLADING.TabIndex = 8
        Me.editLOCBILLOFLADING.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grdLETTEROFCREDITSCATEGORIES
        '
        ' LoadDataSet binds the grid, through the relation, once the letters are loaded.
        Me.grdLETTEROFCREDITSCATEGORIES.CaptionVisible = False
        Me.grdLETTEROFCREDITSCATEGORIES.Location = New System.Drawing.Point(8, 144)
        Me.grdLETTEROFCREDITSCATEGORIES.Name = "grdLETTEROFCREDITSCATEGORIES"
        Me.grdLETTEROFCREDITSCATEGORIES.Size = New System.Drawing.Size(824, 128)
        Me.grdLETTEROFCREDITSCATEGORIES.TabIndex = 10
        Me.grdLETTEROFCREDITSCATEGORIES.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        ' Bound through the relation, the grid's list is named after the child table.
        Me.DataGridTableStyle1.DataGrid = Me.grdLETTEROFCREDITSCATEGORIES
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn7})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "LETTEROFCREDITSCATEGORIES"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.HeaderText = "مسلسل"
        Me.DataGridTextBoxColumn1.MappingName = "CODESERIAL"
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'DataGridTextBoxColumn2
        '
        ' Columns 1 to 3 (name, code, price) are the ones FILLDATAGRID writes.
        Me.DataGridTextBoxColumn2.HeaderText = "الصنف"
        Me.DataGridTextBoxColumn2.MappingName = "CATEGORYNAME"
        Me.DataGridTextBoxColumn2.Width = 200
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.HeaderText = "كود الصنف"
        Me.DataGridTextBoxColumn3.MappingName = "CATEGORYCODE"
        Me.DataGridTextBoxColumn3.Width = 95
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.HeaderText = "السعر"
        Me.DataGridTextBoxColumn4.MappingName = "UNITPRICE"
        Me.DataGridTextBoxColumn4.Width = 90
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.HeaderText = "الكمية"
        Me.DataGridTextBoxColumn5.MappingName = "QUANTITY"
        Me.DataGridTextBoxColumn5.Width = 80
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.HeaderText = "الخصم"
        Me.DataGridTextBoxColumn6.MappingName = "DISCOUNT"
        Me.DataGridTextBoxColumn6.Width = 80
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.HeaderText = "القيمة"
        Me.DataGridTextBoxColumn7.MappingName = "SUBTOTALS"
        Me.DataGridTextBoxColumn7.Width = 100
        '
        'lblSUBTOTAL
        '
        Me.lblSUBTOTAL.BackColor = System.Drawing.Color.Transparent
        Me.lblSUBTOTAL.ForeColor = System.Drawing.Color.White
        Me.lblSUBTOTAL.Location = New System.Drawing.Point(608, 280)
        Me.lblSUBTOTAL.Name = "lblSUBTOTAL"
        Me.lblSUBTOTAL.Size = New System.Drawing.Size(224, 26)
        Me.lblSUBTOTAL.TabIndex = 109
        Me.lblSUBTOTAL.Text = "اجمالى الاصناف"
        '
        'editSUBTOTAL
        '
        Me.editSUBTOTAL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.SUBTOTAL", True))
        Me.editSUBTOTAL.Enabled = False
        Me.editSUBTOTAL.Location = New System.Drawing.Point(400, 280)
        Me.editSUBTOTAL.Name = "editSUBTOTAL"
        Me.editSUBTOTAL.Size = New System.Drawing.Size(200, 26)
        Me.editSUBTOTAL.TabIndex = 11
        Me.editSUBTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOCVALUEEGYPTION
        '
        Me.lblLOCVALUEEGYPTION.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCVALUEEGYPTION.ForeColor = System.Drawing.Color.White
        Me.lblLOCVALUEEGYPTION.Location = New System.Drawing.Point(608, 306)
        Me.lblLOCVALUEEGYPTION.Name = "lblLOCVALUEEGYPTION"
        Me.lblLOCVALUEEGYPTION.Size = New System.Drawing.Size(224, 26)
        Me.lblLOCVALUEEGYPTION.TabIndex = 110
        Me.lblLOCVALUEEGYPTION.Text = "القيمة بالمصرى"
        '
        'editLOCCURRENCYRATE
        '
        ' The currency rate stands beside the value it turns the subtotal into.
        Me.editLOCCURRENCYRATE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCCURRENCYRATE", True))
        Me.editLOCCURRENCYRATE.Location = New System.Drawing.Point(544, 306)
        Me.editLOCCURRENCYRATE.Name = "editLOCCURRENCYRATE"
        Me.editLOCCURRENCYRATE.Size = New System.Drawing.Size(56, 26)
        Me.editLOCCURRENCYRATE.TabIndex = 12
        Me.editLOCCURRENCYRATE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editLOCVALUEEGYPTION
        '
        Me.editLOCVALUEEGYPTION.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCVALUEEGYPTION", True))
        Me.editLOCVALUEEGYPTION.Enabled = False
        Me.editLOCVALUEEGYPTION.Location = New System.Drawing.Point(400, 306)
        Me.editLOCVALUEEGYPTION.Name = "editLOCVALUEEGYPTION"
        Me.editLOCVALUEEGYPTION.Size = New System.Drawing.Size(144, 26)
        Me.editLOCVALUEEGYPTION.TabIndex = 13
        Me.editLOCVALUEEGYPTION.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOCCHARGEBANK
        '
        Me.lblLOCCHARGEBANK.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCCHARGEBANK.ForeColor = System.Drawing.Color.White
        Me.lblLOCCHARGEBANK.Location = New System.Drawing.Point(608, 332)
        Me.lblLOCCHARGEBANK.Name = "lblLOCCHARGEBANK"
        Me.lblLOCCHARGEBANK.Size = New System.Drawing.Size(224, 26)
        Me.lblLOCCHARGEBANK.TabIndex = 111
        Me.lblLOCCHARGEBANK.Text = "مصاريف البنك"
        '
        'editLOCCHARGEBANK
        '
        Me.editLOCCHARGEBANK.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCCHARGEBANK", True))
        Me.editLOCCHARGEBANK.Location = New System.Drawing.Point(400, 332)
        Me.editLOCCHARGEBANK.Name = "editLOCCHARGEBANK"
        Me.editLOCCHARGEBANK.Size = New System.Drawing.Size(200, 26)
        Me.editLOCCHARGEBANK.TabIndex = 14
        Me.editLOCCHARGEBANK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOCCHARGECUSTOMS
        '
        Me.lblLOCCHARGECUSTOMS.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCCHARGECUSTOMS.ForeColor = System.Drawing.Color.White
        Me.lblLOCCHARGECUSTOMS.Location = New System.Drawing.Point(608, 358)
        Me.lblLOCCHARGECUSTOMS.Name = "lblLOCCHARGECUSTOMS"
        Me.lblLOCCHARGECUSTOMS.Size = New System.Drawing.Size(224, 26)
        Me.lblLOCCHARGECUSTOMS.TabIndex = 112
        Me.lblLOCCHARGECUSTOMS.Text = "مصاريف الجمارك"
        '
        'editLOCCHARGECUSTOMS
        '
        Me.editLOCCHARGECUSTOMS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCCHARGECUSTOMS", True))
        Me.editLOCCHARGECUSTOMS.Location = New System.Drawing.Point(400, 358)
        Me.editLOCCHARGECUSTOMS.Name = "editLOCCHARGECUSTOMS"
        Me.editLOCCHARGECUSTOMS.Size = New System.Drawing.Size(200, 26)
        Me.editLOCCHARGECUSTOMS.TabIndex = 15
        Me.editLOCCHARGECUSTOMS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOCCHARGESENDDOCUMENTS
        '
        Me.lblLOCCHARGESENDDOCUMENTS.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCCHARGESENDDOCUMENTS.ForeColor = System.Drawing.Color.White
        Me.lblLOCCHARGESENDDOCUMENTS.Location = New System.Drawing.Point(608, 384)
        Me.lblLOCCHARGESENDDOCUMENTS.Name = "lblLOCCHARGESENDDOCUMENTS"
        Me.lblLOCCHARGESENDDOCUMENTS.Size = New System.Drawing.Size(224, 26)
        Me.lblLOCCHARGESENDDOCUMENTS.TabIndex = 113
        Me.lblLOCCHARGESENDDOCUMENTS.Text = "مصاريف ارسال المستندات"
        '
        'editLOCCHARGESENDDOCUMENTS
        '
        Me.editLOCCHARGESENDDOCUMENTS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCCHARGESENDDOCUMENTS", True))
        Me.editLOCCHARGESENDDOCUMENTS.Location = New System.Drawing.Point(400, 384)
        Me.editLOCCHARGESENDDOCUMENTS.Name = "editLOCCHARGESENDDOCUMENTS"
        Me.editLOCCHARGESENDDOCUMENTS.Size = New System.Drawing.Size(200, 26)
        Me.editLOCCHARGESENDDOCUMENTS.TabIndex = 16
        Me.editLOCCHARGESENDDOCUMENTS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOCCHARGETRANSPORT
        '
        Me.lblLOCCHARGETRANSPORT.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCCHARGETRANSPORT.ForeColor = System.Drawing.Color.White
        Me.lblLOCCHARGETRANSPORT.Location = New System.Drawing.Point(608, 410)
        Me.lblLOCCHARGETRANSPORT.Name = "lblLOCCHARGETRANSPORT"
        Me.lblLOCCHARGETRANSPORT.Size = New System.Drawing.Size(224, 26)
        Me.lblLOCCHARGETRANSPORT.TabIndex = 114
        Me.lblLOCCHARGETRANSPORT.Text = "مصاريف النقل"
        '
        'editLOCCHARGETRANSPORT
        '
        Me.editLOCCHARGETRANSPORT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCCHARGETRANSPORT", True))
        Me.editLOCCHARGETRANSPORT.Location = New System.Drawing.Point(400, 410)
        Me.editLOCCHARGETRANSPORT.Name = "editLOCCHARGETRANSPORT"
        Me.editLOCCHARGETRANSPORT.Size = New System.Drawing.Size(200, 26)
        Me.editLOCCHARGETRANSPORT.TabIndex = 17
        Me.editLOCCHARGETRANSPORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOCENVIRONMENT
        '
        Me.lblLOCENVIRONMENT.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCENVIRONMENT.ForeColor = System.Drawing.Color.White
        Me.lblLOCENVIRONMENT.Location = New System.Drawing.Point(216, 280)
        Me.lblLOCENVIRONMENT.Name = "lblLOCENVIRONMENT"
        Me.lblLOCENVIRONMENT.Size = New System.Drawing.Size(176, 26)
        Me.lblLOCENVIRONMENT.TabIndex = 115
        Me.lblLOCENVIRONMENT.Text = "مصاريف البيئة"
        '
        'editLOCENVIRONMENT
        '
        Me.editLOCENVIRONMENT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCENVIRONMENT", True))
        Me.editLOCENVIRONMENT.Location = New System.Drawing.Point(8, 280)
        Me.editLOCENVIRONMENT.Name = "editLOCENVIRONMENT"
        Me.editLOCENVIRONMENT.Size = New System.Drawing.Size(200, 26)
        Me.editLOCENVIRONMENT.TabIndex = 18
        Me.editLOCENVIRONMENT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOCOTHERCHARGE
        '
        Me.lblLOCOTHERCHARGE.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCOTHERCHARGE.ForeColor = System.Drawing.Color.White
        Me.lblLOCOTHERCHARGE.Location = New System.Drawing.Point(216, 306)
        Me.lblLOCOTHERCHARGE.Name = "lblLOCOTHERCHARGE"
        Me.lblLOCOTHERCHARGE.Size = New System.Drawing.Size(176, 26)
        Me.lblLOCOTHERCHARGE.TabIndex = 116
        Me.lblLOCOTHERCHARGE.Text = "مصاريف آخرى"
        '
        'editLOCOTHERCHARGE
        '
        Me.editLOCOTHERCHARGE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCOTHERCHARGE", True))
        Me.editLOCOTHERCHARGE.Location = New System.Drawing.Point(8, 306)
        Me.editLOCOTHERCHARGE.Name = "editLOCOTHERCHARGE"
        Me.editLOCOTHERCHARGE.Size = New System.Drawing.Size(200, 26)
        Me.editLOCOTHERCHARGE.TabIndex = 19
        Me.editLOCOTHERCHARGE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOCCOMINDSTAX
        '
        Me.lblLOCCOMINDSTAX.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCCOMINDSTAX.ForeColor = System.Drawing.Color.White
        Me.lblLOCCOMINDSTAX.Location = New System.Drawing.Point(216, 332)
        Me.lblLOCCOMINDSTAX.Name = "lblLOCCOMINDSTAX"
        Me.lblLOCCOMINDSTAX.Size = New System.Drawing.Size(176, 26)
        Me.lblLOCCOMINDSTAX.TabIndex = 117
        Me.lblLOCCOMINDSTAX.Text = "ض ا ت ص"
        '
        'editLOCPCOMINDS
        '
        ' The percentage stands beside the tax worked out from it.
        Me.editLOCPCOMINDS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCPCOMINDS", True))
        Me.editLOCPCOMINDS.Location = New System.Drawing.Point(152, 332)
        Me.editLOCPCOMINDS.Name = "editLOCPCOMINDS"
        Me.editLOCPCOMINDS.Size = New System.Drawing.Size(56, 26)
        Me.editLOCPCOMINDS.TabIndex = 20
        Me.editLOCPCOMINDS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editLOCCOMINDSTAX
        '
        Me.editLOCCOMINDSTAX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCCOMINDSTAX", True))
        Me.editLOCCOMINDSTAX.Enabled = False
        Me.editLOCCOMINDSTAX.Location = New System.Drawing.Point(8, 332)
        Me.editLOCCOMINDSTAX.Name = "editLOCCOMINDSTAX"
        Me.editLOCCOMINDSTAX.Size = New System.Drawing.Size(144, 26)
        Me.editLOCCOMINDSTAX.TabIndex = 21
        Me.editLOCCOMINDSTAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOCTOTAL
        '
        Me.lblLOCTOTAL.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCTOTAL.ForeColor = System.Drawing.Color.White
        Me.lblLOCTOTAL.Location = New System.Drawing.Point(216, 358)
        Me.lblLOCTOTAL.Name = "lblLOCTOTAL"
        Me.lblLOCTOTAL.Size = New System.Drawing.Size(176, 26)
        Me.lblLOCTOTAL.TabIndex = 118
        Me.lblLOCTOTAL.Text = "الاجمالى بدون ض م"
        '
        'editLOCTOTAL
        '
        Me.editLOCTOTAL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCTOTAL", True))
        Me.editLOCTOTAL.Enabled = False
        Me.editLOCTOTAL.Location = New System.Drawing.Point(8, 358)
        Me.editLOCTOTAL.Name = "editLOCTOTAL"
        Me.editLOCTOTAL.Size = New System.Drawing.Size(200, 26)
        Me.editLOCTOTAL.TabIndex = 22
        Me.editLOCTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOCSALESTAX
        '
        Me.lblLOCSALESTAX.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCSALESTAX.ForeColor = System.Drawing.Color.White
        Me.lblLOCSALESTAX.Location = New System.Drawing.Point(216, 384)
        Me.lblLOCSALESTAX.Name = "lblLOCSALESTAX"
        Me.lblLOCSALESTAX.Size = New System.Drawing.Size(176, 26)
        Me.lblLOCSALESTAX.TabIndex = 119
        Me.lblLOCSALESTAX.Text = "ض المبيعات"
        '
        'editLOCPSALES
        '
        Me.editLOCPSALES.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCPSALES", True))
        Me.editLOCPSALES.Location = New System.Drawing.Point(152, 384)
        Me.editLOCPSALES.Name = "editLOCPSALES"
        Me.editLOCPSALES.Size = New System.Drawing.Size(56, 26)
        Me.editLOCPSALES.TabIndex = 23
        Me.editLOCPSALES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editLOCSALESTAX
        '
        Me.editLOCSALESTAX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCSALESTAX", True))
        Me.editLOCSALESTAX.Enabled = False
        Me.editLOCSALESTAX.Location = New System.Drawing.Point(8, 384)
        Me.editLOCSALESTAX.Name = "editLOCSALESTAX"
        Me.editLOCSALESTAX.Size = New System.Drawing.Size(144, 26)
        Me.editLOCSALESTAX.TabIndex = 24
        Me.editLOCSALESTAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOCSUMTOTAL
        '
        Me.lblLOCSUMTOTAL.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCSUMTOTAL.ForeColor = System.Drawing.Color.White
        Me.lblLOCSUMTOTAL.Location = New System.Drawing.Point(216, 410)
        Me.lblLOCSUMTOTAL.Name = "lblLOCSUMTOTAL"
        Me.lblLOCSUMTOTAL.Size = New System.Drawing.Size(176, 26)
        Me.lblLOCSUMTOTAL.TabIndex = 120
        Me.lblLOCSUMTOTAL.Text = "الاجمالى شامل ض م"
        '
        'editLOCSUMTOTAL
        '
        Me.editLOCSUMTOTAL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.LOCSUMTOTAL", True))
        Me.editLOCSUMTOTAL.Enabled = False
        Me.editLOCSUMTOTAL.Location = New System.Drawing.Point(8, 410)
        Me.editLOCSUMTOTAL.Name = "editLOCSUMTOTAL"
        Me.editLOCSUMTOTAL.Size = New System.Drawing.Size(200, 26)
        Me.editLOCSUMTOTAL.TabIndex = 25
        Me.editLOCSUMTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(608, 444)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(224, 26)
        Me.Label6.TabIndex = 121
        Me.Label6.Text = "اسم المستخدم"
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.USERNAME", True))
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(400, 444)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(200, 26)
        Me.TextBox6.TabIndex = 26
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(608, 470)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(224, 26)
        Me.Label8.TabIndex = 122
        Me.Label8.Text = "اسم المراجع"
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.REVIEWERNAME", True))
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(400, 470)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(200, 26)
        Me.TextBox8.TabIndex = 27
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(608, 496)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(224, 26)
        Me.Label7.TabIndex = 123
        Me.Label7.Text = "تاريخ المراجعة"
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset5, "LETTEROFCREDITS.REVIEWDATE", True))
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(400, 496)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(200, 26)
        Me.TextBox9.TabIndex = 28
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnNavFirst
        '
        Me.btnNavFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavFirst.DefaultScheme = True
        Me.btnNavFirst.Location = New System.Drawing.Point(344, 444)
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavFirst.Size = New System.Drawing.Size(40, 32)
        Me.btnNavFirst.TabIndex = 29
        Me.btnNavFirst.Text = "> |"
        '
        'btnNavPrev
        '
        Me.btnNavPrev.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavPrev.DefaultScheme = True
        Me.btnNavPrev.Location = New System.Drawing.Point(304, 444)
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavPrev.Size = New System.Drawing.Size(40, 32)
        Me.btnNavPrev.TabIndex = 30
        Me.btnNavPrev.Text = "> "
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.Transparent
        Me.lblNavLocation.ForeColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(88, 444)
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.Size = New System.Drawing.Size(216, 32)
        Me.lblNavLocation.TabIndex = 124
        Me.lblNavLocation.Text = "عدد السجلات"
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNavNext
        '
        Me.btnNavNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavNext.DefaultScheme = True
        Me.btnNavNext.Location = New System.Drawing.Point(48, 444)
        Me.btnNavNext.Name = "btnNavNext"
        Me.btnNavNext.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnNavNext.Size = New System.Drawing.Size(40, 32)
        Me.btnNavNext.TabIndex = 31
        Me.btnNavNext.Text = " <"
        '
        'btnLast
        '
        Me.btnLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLast.DefaultScheme = True
        Me.btnLast.Location = New System.Drawing.Point(8, 444)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnLast.Size = New System.Drawing.Size(40, 32)
        Me.btnLast.TabIndex = 32
        Me.btnLast.Text = "| <"
        '
        'btnAdd
        '
        Me.btnAdd.DefaultScheme = True
        Me.btnAdd.Location = New System.Drawing.Point(328, 482)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnAdd.Size = New System.Drawing.Size(64, 40)
        Me.btnAdd.TabIndex = 33
        Me.btnAdd.Text = "اضافة"
        '
        'btnUpdate
        '
        Me.btnUpdate.DefaultScheme = True
        Me.btnUpdate.Location = New System.Drawing.Point(264, 482)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnUpdate.Size = New System.Drawing.Size(64, 40)
        Me.btnUpdate.TabIndex = 34
        Me.btnUpdate.Text = "حفظ تعديل"
        '
        'btnCancel
        '
        Me.btnCancel.DefaultScheme = True
        Me.btnCancel.Location = New System.Drawing.Point(200, 482)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnCancel.Size = New System.Drawing.Size(64, 40)
        Me.btnCancel.TabIndex = 35
        Me.btnCancel.Text = "الغاء"
        '
        'btnCancelAll
        '
        Me.btnCancelAll.DefaultScheme = True
        Me.btnCancelAll.Location = New System.Drawing.Point(136, 482)
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnCancelAll.Size = New System.Drawing.Size(64, 40)
        Me.btnCancelAll.TabIndex = 36
        Me.btnCancelAll.Text = "الغاء الكل"
        '
        'btnDelete
        '
        Me.btnDelete.DefaultScheme = True
        Me.btnDelete.Location = New System.Drawing.Point(72, 482)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.btnDelete.Size = New System.Drawing.Size(64, 40)
        Me.btnDelete.TabIndex = 37
        Me.btnDelete.Text = "حذف"
        '
        'REVIEWERBUTTON
        '
        Me.REVIEWERBUTTON.DefaultScheme = True
        Me.REVIEWERBUTTON.Location = New System.Drawing.Point(8, 482)
        Me.REVIEWERBUTTON.Name = "REVIEWERBUTTON"
        Me.REVIEWERBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.REVIEWERBUTTON.Size = New System.Drawing.Size(64, 40)
        Me.REVIEWERBUTTON.TabIndex = 38
        Me.REVIEWERBUTTON.Text = "المراجع"
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = constring
        '
        'OleDbDataAdapter1
        '
        ' Fill and Update(DataSet) work on the source table "Table", mapped here to the letters.
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "LETTEROFCREDITS")})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT CODE, LOCBANKADDRESS, LOCBANKNAME, LOCBILLOFLADING, LOCCHARGEBANK, LOCCHARGECUSTOMS, " & _
            "LOCCHARGESENDDOCUMENTS, LOCCHARGETRANSPORT, LOCCOMINDSTAX, LOCCURRENCY, LOCCURRENCYRATE, LOCDATE, " & _
            "LOCENVIRONMENT, LOCNUMBER, LOCOTHERCHARGE, LOCPCOMINDS, LOCPSALES, LOCPURCHASESINVOICENUMBER, " & _
            "LOCSALESTAX, LOCSUMTOTAL, LOCTOTAL, LOCVALUEEGYPTION, REVIEWDATE, REVIEWERNAME, SUBTOTAL, " & _
            "USERNAME, VENDERNAME FROM LETTEROFCREDITS"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO LETTEROFCREDITS (CODE, LOCBANKADDRESS, LOCBANKNAME, LOCBILLOFLADING, LOCCHARGEBANK, " & _
            "LOCCHARGECUSTOMS, LOCCHARGESENDDOCUMENTS, LOCCHARGETRANSPORT, LOCCOMINDSTAX, LOCCURRENCY, " & _
            "LOCCURRENCYRATE, LOCDATE, LOCENVIRONMENT, LOCNUMBER, LOCOTHERCHARGE, LOCPCOMINDS, LOCPSALES, " & _
            "LOCPURCHASESINVOICENUMBER, LOCSALESTAX, LOCSUMTOTAL, LOCTOTAL, LOCVALUEEGYPTION, REVIEWDATE, " & _
            "REVIEWERNAME, SUBTOTAL, USERNAME, VENDERNAME) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.[Double], 0, "CODE"),
            New System.Data.OleDb.OleDbParameter("LOCBANKADDRESS", System.Data.OleDb.OleDbType.VarWChar, 255, "LOCBANKADDRESS"),
            New System.Data.OleDb.OleDbParameter("LOCBANKNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "LOCBANKNAME"),
            New System.Data.OleDb.OleDbParameter("LOCBILLOFLADING", System.Data.OleDb.OleDbType.VarWChar, 255, "LOCBILLOFLADING"),
            New System.Data.OleDb.OleDbParameter("LOCCHARGEBANK", System.Data.OleDb.OleDbType.[Double], 0, "LOCCHARGEBANK"),
            New System.Data.OleDb.OleDbParameter("LOCCHARGECUSTOMS", System.Data.OleDb.OleDbType.[Double], 0, "LOCCHARGECUSTOMS"),
            New System.Data.OleDb.OleDbParameter("LOCCHARGESENDDOCUMENTS", System.Data.OleDb.OleDbType.[Double], 0, "LOCCHARGESENDDOCUMENTS"),
            New System.Data.OleDb.OleDbParameter("LOCCHARGETRANSPORT", System.Data.OleDb.OleDbType.[Double], 0, "LOCCHARGETRANSPORT"),
            New System.Data.OleDb.OleDbParameter("LOCCOMINDSTAX", System.Data.OleDb.OleDbType.[Double], 0, "LOCCOMINDSTAX"),
            New System.Data.OleDb.OleDbParameter("LOCCURRENCY", System.Data.OleDb.OleDbType.VarWChar, 255, "LOCCURRENCY"),
            New System.Data.OleDb.OleDbParameter("LOCCURRENCYRATE", System.Data.OleDb.OleDbType.[Double], 0, "LOCCURRENCYRATE"),
            New System.Data.OleDb.OleDbParameter("LOCDATE", System.Data.OleDb.OleDbType.DBDate, 0, "LOCDATE"),
            New System.Data.OleDb.OleDbParameter("LOCENVIRONMENT", System.Data.OleDb.OleDbType.[Double], 0, "LOCENVIRONMENT"),
            New System.Data.OleDb.OleDbParameter("LOCNUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, "LOCNUMBER"),
            New System.Data.OleDb.OleDbParameter("LOCOTHERCHARGE", System.Data.OleDb.OleDbType.[Double], 0, "LOCOTHERCHARGE"),
            New System.Data.OleDb.OleDbParameter("LOCPCOMINDS", System.Data.OleDb.OleDbType.[Double], 0, "LOCPCOMINDS"),
            New System.Data.OleDb.OleDbParameter("LOCPSALES", System.Data.OleDb.OleDbType.[Double], 0, "LOCPSALES"),
            New System.Data.OleDb.OleDbParameter("LOCPURCHASESINVOICENUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, "LOCPURCHASESINVOICENUMBER"),
            New System.Data.OleDb.OleDbParameter("LOCSALESTAX", System.Data.OleDb.OleDbType.[Double], 0, "LOCSALESTAX"),
            New System.Data.OleDb.OleDbParameter("LOCSUMTOTAL", System.Data.OleDb.OleDbType.[Double], 0, "LOCSUMTOTAL"),
            New System.Data.OleDb.OleDbParameter("LOCTOTAL", System.Data.OleDb.OleDbType.[Double], 0, "LOCTOTAL"),
            New System.Data.OleDb.OleDbParameter("LOCVALUEEGYPTION", System.Data.OleDb.OleDbType.[Double], 0, "LOCVALUEEGYPTION"),
            New System.Data.OleDb.OleDbParameter("REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWDATE"),
            New System.Data.OleDb.OleDbParameter("REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWERNAME"),
            New System.Data.OleDb.OleDbParameter("SUBTOTAL", System.Data.OleDb.OleDbType.[Double], 0, "SUBTOTAL"),
            New System.Data.OleDb.OleDbParameter("USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "USERNAME"),
            New System.Data.OleDb.OleDbParameter("VENDERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "VENDERNAME")})
        '
        'OleDbUpdateCommand1
        '
        ' A letter is found by its original key, CODE and LOCNUMBER.
        Me.OleDbUpdateCommand1.CommandText = "UPDATE LETTEROFCREDITS SET CODE = ?, LOCBANKADDRESS = ?, LOCBANKNAME = ?, LOCBILLOFLADING = ?, " & _
            "LOCCHARGEBANK = ?, LOCCHARGECUSTOMS = ?, LOCCHARGESENDDOCUMENTS = ?, LOCCHARGETRANSPORT = ?, " & _
            "LOCCOMINDSTAX = ?, LOCCURRENCY = ?, LOCCURRENCYRATE = ?, LOCDATE = ?, LOCENVIRONMENT = ?, " & _
            "LOCNUMBER = ?, LOCOTHERCHARGE = ?, LOCPCOMINDS = ?, LOCPSALES = ?, LOCPURCHASESINVOICENUMBER = ?, " & _
            "LOCSALESTAX = ?, LOCSUMTOTAL = ?, LOCTOTAL = ?, LOCVALUEEGYPTION = ?, REVIEWDATE = ?, " & _
            "REVIEWERNAME = ?, SUBTOTAL = ?, USERNAME = ?, VENDERNAME = ? WHERE (CODE = ?) AND (LOCNUMBER = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.[Double], 0, "CODE"),
            New System.Data.OleDb.OleDbParameter("LOCBANKADDRESS", System.Data.OleDb.OleDbType.VarWChar, 255, "LOCBANKADDRESS"),
            New System.Data.OleDb.OleDbParameter("LOCBANKNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "LOCBANKNAME"),
            New System.Data.OleDb.OleDbParameter("LOCBILLOFLADING", System.Data.OleDb.OleDbType.VarWChar, 255, "LOCBILLOFLADING"),
            New System.Data.OleDb.OleDbParameter("LOCCHARGEBANK", System.Data.OleDb.OleDbType.[Double], 0, "LOCCHARGEBANK"),
            New System.Data.OleDb.OleDbParameter("LOCCHARGECUSTOMS", System.Data.OleDb.OleDbType.[Double], 0, "LOCCHARGECUSTOMS"),
            New System.Data.OleDb.OleDbParameter("LOCCHARGESENDDOCUMENTS", System.Data.OleDb.OleDbType.[Double], 0, "LOCCHARGESENDDOCUMENTS"),
            New System.Data.OleDb.OleDbParameter("LOCCHARGETRANSPORT", System.Data.OleDb.OleDbType.[Double], 0, "LOCCHARGETRANSPORT"),
            New System.Data.OleDb.OleDbParameter("LOCCOMINDSTAX", System.Data.OleDb.OleDbType.[Double], 0, "LOCCOMINDSTAX"),
            New System.Data.OleDb.OleDbParameter("LOCCURRENCY", System.Data.OleDb.OleDbType.VarWChar, 255, "LOCCURRENCY"),
            New System.Data.OleDb.OleDbParameter("LOCCURRENCYRATE", System.Data.OleDb.OleDbType.[Double], 0, "LOCCURRENCYRATE"),
            New System.Data.OleDb.OleDbParameter("LOCDATE", System.Data.OleDb.OleDbType.DBDate, 0, "LOCDATE"),
            New System.Data.OleDb.OleDbParameter("LOCENVIRONMENT", System.Data.OleDb.OleDbType.[Double], 0, "LOCENVIRONMENT"),
            New System.Data.OleDb.OleDbParameter("LOCNUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, "LOCNUMBER"),
            New System.Data.OleDb.OleDbParameter("LOCOTHERCHARGE", System.Data.OleDb.OleDbType.[Double], 0, "LOCOTHERCHARGE"),
            New System.Data.OleDb.OleDbParameter("LOCPCOMINDS", System.Data.OleDb.OleDbType.[Double], 0, "LOCPCOMINDS"),
            New System.Data.OleDb.OleDbParameter("LOCPSALES", System.Data.OleDb.OleDbType.[Double], 0, "LOCPSALES"),
            New System.Data.OleDb.OleDbParameter("LOCPURCHASESINVOICENUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, "LOCPURCHASESINVOICENUMBER"),
            New System.Data.OleDb.OleDbParameter("LOCSALESTAX", System.Data.OleDb.OleDbType.[Double], 0, "LOCSALESTAX"),
            New System.Data.OleDb.OleDbParameter("LOCSUMTOTAL", System.Data.OleDb.OleDbType.[Double], 0, "LOCSUMTOTAL"),
            New System.Data.OleDb.OleDbParameter("LOCTOTAL", System.Data.OleDb.OleDbType.[Double], 0, "LOCTOTAL"),
            New System.Data.OleDb.OleDbParameter("LOCVALUEEGYPTION", System.Data.OleDb.OleDbType.[Double], 0, "LOCVALUEEGYPTION"),
            New System.Data.OleDb.OleDbParameter("REVIEWDATE", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWDATE"),
            New System.Data.OleDb.OleDbParameter("REVIEWERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "REVIEWERNAME"),
            New System.Data.OleDb.OleDbParameter("SUBTOTAL", System.Data.OleDb.OleDbType.[Double], 0, "SUBTOTAL"),
            New System.Data.OleDb.OleDbParameter("USERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "USERNAME"),
            New System.Data.OleDb.OleDbParameter("VENDERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "VENDERNAME"),
            New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_LOCNUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LOCNUMBER", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM LETTEROFCREDITS WHERE (CODE = ?) AND (LOCNUMBER = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_LOCNUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LOCNUMBER", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.OleDbDeleteCommand2
        Me.OleDbDataAdapter2.InsertCommand = Me.OleDbInsertCommand2
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "LETTEROFCREDITSCATEGORIES")})
        Me.OleDbDataAdapter2.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT CATEGORYCODE, CATEGORYNAME, CODE, CODESERIAL, DISCOUNT, LOCNUMBER, QUANTITY, SUBTOTALS, " & _
            "UNITPRICE FROM LETTEROFCREDITSCATEGORIES"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand2
        '
        ' CODE is numbered by the data set, so the line keeps the same key in the file.
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO LETTEROFCREDITSCATEGORIES (CATEGORYCODE, CATEGORYNAME, CODE, CODESERIAL, DISCOUNT, " & _
            "LOCNUMBER, QUANTITY, SUBTOTALS, UNITPRICE) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("CATEGORYCODE", System.Data.OleDb.OleDbType.[Double], 0, "CATEGORYCODE"),
            New System.Data.OleDb.OleDbParameter("CATEGORYNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "CATEGORYNAME"),
            New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.[Integer], 0, "CODE"),
            New System.Data.OleDb.OleDbParameter("CODESERIAL", System.Data.OleDb.OleDbType.VarWChar, 255, "CODESERIAL"),
            New System.Data.OleDb.OleDbParameter("DISCOUNT", System.Data.OleDb.OleDbType.[Double], 0, "DISCOUNT"),
            New System.Data.OleDb.OleDbParameter("LOCNUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, "LOCNUMBER"),
            New System.Data.OleDb.OleDbParameter("QUANTITY", System.Data.OleDb.OleDbType.[Double], 0, "QUANTITY"),
            New System.Data.OleDb.OleDbParameter("SUBTOTALS", System.Data.OleDb.OleDbType.[Double], 0, "SUBTOTALS"),
            New System.Data.OleDb.OleDbParameter("UNITPRICE", System.Data.OleDb.OleDbType.[Double], 0, "UNITPRICE")})
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE LETTEROFCREDITSCATEGORIES SET CATEGORYCODE = ?, CATEGORYNAME = ?, CODE = ?, CODESERIAL = ?, " & _
            "DISCOUNT = ?, LOCNUMBER = ?, QUANTITY = ?, SUBTOTALS = ?, UNITPRICE = ? WHERE (CODE = ?)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("CATEGORYCODE", System.Data.OleDb.OleDbType.[Double], 0, "CATEGORYCODE"),
            New System.Data.OleDb.OleDbParameter("CATEGORYNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "CATEGORYNAME"),
            New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.[Integer], 0, "CODE"),
            New System.Data.OleDb.OleDbParameter("CODESERIAL", System.Data.OleDb.OleDbType.VarWChar, 255, "CODESERIAL"),
            New System.Data.OleDb.OleDbParameter("DISCOUNT", System.Data.OleDb.OleDbType.[Double], 0, "DISCOUNT"),
            New System.Data.OleDb.OleDbParameter("LOCNUMBER", System.Data.OleDb.OleDbType.VarWChar, 255, "LOCNUMBER"),
            New System.Data.OleDb.OleDbParameter("QUANTITY", System.Data.OleDb.OleDbType.[Double], 0, "QUANTITY"),
            New System.Data.OleDb.OleDbParameter("SUBTOTALS", System.Data.OleDb.OleDbType.[Double], 0, "SUBTOTALS"),
            New System.Data.OleDb.OleDbParameter("UNITPRICE", System.Data.OleDb.OleDbType.[Double], 0, "UNITPRICE"),
            New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM LETTEROFCREDITSCATEGORIES WHERE (CODE = ?)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing)})
        '
        'frmBanks4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(840, 530)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.editCODE)
        Me.Controls.Add(Me.lblLOCNUMBER)
        Me.Controls.Add(Me.editLOCNUMBER)
        Me.Controls.Add(Me.lblLOCDATE)
        Me.Controls.Add(Me.editLOCDATE)
        Me.Controls.Add(Me.lblLOCCURRENCY)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lblVENDERNAME)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.lblLOCBANKNAME)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.editLOCBANKADDRESS)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.editLOCPURCHASESINVOICENUMBER)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.editLOCBILLOFLADING)
        Me.Controls.Add(Me.grdLETTEROFCREDITSCATEGORIES)
        Me.Controls.Add(Me.lblSUBTOTAL)
        Me.Controls.Add(Me.editSUBTOTAL)
        Me.Controls.Add(Me.lblLOCVALUEEGYPTION)
        Me.Controls.Add(Me.editLOCCURRENCYRATE)
        Me.Controls.Add(Me.editLOCVALUEEGYPTION)
        Me.Controls.Add(Me.lblLOCCHARGEBANK)
        Me.Controls.Add(Me.editLOCCHARGEBANK)
        Me.Controls.Add(Me.lblLOCCHARGECUSTOMS)
        Me.Controls.Add(Me.editLOCCHARGECUSTOMS)
        Me.Controls.Add(Me.lblLOCCHARGESENDDOCUMENTS)
        Me.Controls.Add(Me.editLOCCHARGESENDDOCUMENTS)
        Me.Controls.Add(Me.lblLOCCHARGETRANSPORT)
        Me.Controls.Add(Me.editLOCCHARGETRANSPORT)
        Me.Controls.Add(Me.lblLOCENVIRONMENT)
        Me.Controls.Add(Me.editLOCENVIRONMENT)
        Me.Controls.Add(Me.lblLOCOTHERCHARGE)
        Me.Controls.Add(Me.editLOCOTHERCHARGE)
        Me.Controls.Add(Me.lblLOCCOMINDSTAX)
        Me.Controls.Add(Me.editLOCPCOMINDS)
        Me.Controls.Add(Me.editLOCCOMINDSTAX)
        Me.Controls.Add(Me.lblLOCTOTAL)
        Me.Controls.Add(Me.editLOCTOTAL)
        Me.Controls.Add(Me.lblLOCSALESTAX)
        Me.Controls.Add(Me.editLOCPSALES)
        Me.Controls.Add(Me.editLOCSALESTAX)
        Me.Controls.Add(Me.lblLOCSUMTOTAL)
        Me.Controls.Add(Me.editLOCSUMTOTAL)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.btnNavFirst)
        Me.Controls.Add(Me.btnNavPrev)
        Me.Controls.Add(Me.lblNavLocation)
        Me.Controls.Add(Me.btnNavNext)
        Me.Controls.Add(Me.btnLast)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCancelAll)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.REVIEWERBUTTON)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmBanks4"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بيانات الاعتمادات"
        CType(Me.grdLETTEROFCREDITSCATEGORIES, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
