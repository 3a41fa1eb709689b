Partial Class frmSuppliers3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents editADDRESS As System.Windows.Forms.TextBox
    Friend WithEvents editCODE As System.Windows.Forms.TextBox
    Friend WithEvents editCONTACTNAME As System.Windows.Forms.TextBox
    Friend WithEvents editEMAIL As System.Windows.Forms.TextBox
    Friend WithEvents lblFAX As System.Windows.Forms.Label
    Friend WithEvents lblMOBILE As System.Windows.Forms.Label
    Friend WithEvents lblNOTES As System.Windows.Forms.Label
    Friend WithEvents lblPHONE As System.Windows.Forms.Label
    Friend WithEvents lblVENDERNAME As System.Windows.Forms.Label
    Friend WithEvents editFAX As System.Windows.Forms.TextBox
    Friend WithEvents editMOBILE As System.Windows.Forms.TextBox
    Friend WithEvents editNOTES As System.Windows.Forms.TextBox
    Friend WithEvents editPHONE As System.Windows.Forms.TextBox
    Friend WithEvents editVENDERNAME As System.Windows.Forms.TextBox
    Friend WithEvents List1 As System.Windows.Forms.ListBox
    Friend WithEvents PRINTBUTTON As PinkieControls.ButtonXP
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
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSuppliers3))
        Me.lblADDRESS = New System.Windows.Forms.Label()
        Me.lblCODE = New System.Windows.Forms.Label()
        Me.lblCONTACTNAME = New System.Windows.Forms.Label()
        Me.lblCONTACTTITLE = New System.Windows.Forms.Label()
        Me.lblEMAIL = New System.Windows.Forms.Label()
        Me.editADDRESS = New System.Windows.Forms.TextBox()
        Me.EgyDataset1 = New MohasebA.EgyDataset1()
        Me.editCODE = New System.Windows.Forms.TextBox()
        Me.editCONTACTNAME = New System.Windows.Forms.TextBox()
        Me.editEMAIL = New System.Windows.Forms.TextBox()
        Me.lblFAX = New System.Windows.Forms.Label()
        Me.lblMOBILE = New System.Windows.Forms.Label()
        Me.lblNOTES = New System.Windows.Forms.Label()
        Me.lblPHONE = New System.Windows.Forms.Label()
        Me.lblVENDERNAME = New System.Windows.Forms.Label()
        Me.editFAX = New System.Windows.Forms.TextBox()
        Me.editMOBILE = New System.Windows.Forms.TextBox()
        Me.editNOTES = New System.Windows.Forms.TextBox()
        Me.editPHONE = New System.Windows.Forms.TextBox()
        Me.editVENDERNAME = New System.Windows.Forms.TextBox()
        Me.List1 = New System.Windows.Forms.ListBox()
        Me.PRINTBUTTON = New PinkieControls.ButtonXP()
        Me.btnNavNext = New PinkieControls.ButtonXP()
        Me.btnNavPrev = New PinkieControls.ButtonXP()
        Me.btnLast = New PinkieControls.ButtonXP()
        Me.btnNavFirst = New PinkieControls.ButtonXP()
        Me.btnUpdate = New PinkieControls.ButtonXP()
        Me.btnCancel = New PinkieControls.ButtonXP()
        Me.btnCancelAll = New PinkieControls.ButtonXP()
        Me.btnDelete = New PinkieControls.ButtonXP()
        Me.btnAdd = New PinkieControls.ButtonXP()
        Me.lblNavLocation = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblADDRESS
        '
        Me.lblADDRESS.BackColor = System.Drawing.Color.Transparent
        Me.lblADDRESS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblADDRESS.ForeColor = System.Drawing.Color.White
        Me.lblADDRESS.Location = New System.Drawing.Point(528, 60)
        Me.lblADDRESS.Name = "lblADDRESS"
        Me.lblADDRESS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblADDRESS.Size = New System.Drawing.Size(104, 26)
        Me.lblADDRESS.TabIndex = 3
        Me.lblADDRESS.Text = "العنوان"
        '
        'lblCODE
        '
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCODE.ForeColor = System.Drawing.Color.White
        Me.lblCODE.Location = New System.Drawing.Point(528, 8)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCODE.Size = New System.Drawing.Size(104, 26)
        Me.lblCODE.TabIndex = 4
        Me.lblCODE.Text = "مسلسل"
        '
        'lblCONTACTNAME
        '
        Me.lblCONTACTNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblCONTACTNAME.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCONTACTNAME.ForeColor = System.Drawing.Color.White
        Me.lblCONTACTNAME.Location = New System.Drawing.Point(528, 86)
        Me.lblCONTACTNAME.Name = "lblCONTACTNAME"
        Me.lblCONTACTNAME.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCONTACTNAME.Size = New System.Drawing.Size(104, 26)
        Me.lblCONTACTNAME.TabIndex = 5
        Me.lblCONTACTNAME.Text = "المسئول"
        '
        'lblCONTACTTITLE
        '
        Me.lblCONTACTTITLE.BackColor = System.Drawing.Color.Transparent
        Me.lblCONTACTTITLE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCONTACTTITLE.ForeColor = System.Drawing.Color.White
        Me.lblCONTACTTITLE.Location = New System.Drawing.Point(528, 112)
        Me.lblCONTACTTITLE.Name = "lblCONTACTTITLE"
        Me.lblCONTACTTITLE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCONTACTTITLE.Size = New System.Drawing.Size(104, 26)
        Me.lblCONTACTTITLE.TabIndex = 6
        Me.lblCONTACTTITLE.Text = "الوظيفة"
        '
        'lblEMAIL
        '
        Me.lblEMAIL.BackColor = System.Drawing.Color.Transparent
        Me.lblEMAIL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblEMAIL.ForeColor = System.Drawing.Color.White
        Me.lblEMAIL.Location = New System.Drawing.Point(528, 216)
        Me.lblEMAIL.Name = "lblEMAIL"
        Me.lblEMAIL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblEMAIL.Size = New System.Drawing.Size(104, 26)
        Me.lblEMAIL.TabIndex = 7
        Me.lblEMAIL.Text = "البريد الالكترونى"
        '
        'editADDRESS
        '
        Me.editADDRESS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "VENDERS.ADDRESS", True))
        Me.editADDRESS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editADDRESS.Location = New System.Drawing.Point(248, 60)
        Me.editADDRESS.Name = "editADDRESS"
        Me.editADDRESS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editADDRESS.Size = New System.Drawing.Size(280, 26)
        Me.editADDRESS.TabIndex = 2
        Me.editADDRESS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EgyDataset1
        '
        Me.EgyDataset1.DataSetName = "EgyDataset1"
        Me.EgyDataset1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.EgyDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'editCODE
        '
        Me.editCODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "VENDERS.CODE", True))
        Me.editCODE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editCODE.Location = New System.Drawing.Point(248, 8)
        Me.editCODE.Name = "editCODE"
        Me.editCODE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editCODE.Size = New System.Drawing.Size(280, 26)
        Me.editCODE.TabIndex = 0
        Me.editCODE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editCONTACTNAME
        '
        Me.editCONTACTNAME.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "VENDERS.CONTACTNAME", True))
        Me.editCONTACTNAME.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editCONTACTNAME.Location = New System.Drawing.Point(248, 86)
        Me.editCONTACTNAME.Name = "editCONTACTNAME"
        Me.editCONTACTNAME.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editCONTACTNAME.Size = New System.Drawing.Size(280, 26)
        Me.editCONTACTNAME.TabIndex = 3
        Me.editCONTACTNAME.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editEMAIL
        '
        Me.editEMAIL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "VENDERS.EMAIL", True))
        Me.editEMAIL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editEMAIL.Location = New System.Drawing.Point(248, 217)
        Me.editEMAIL.Name = "editEMAIL"
        Me.editEMAIL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editEMAIL.Size = New System.Drawing.Size(280, 26)
        Me.editEMAIL.TabIndex = 7
        Me.editEMAIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFAX
        '
        Me.lblFAX.BackColor = System.Drawing.Color.Transparent
        Me.lblFAX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblFAX.ForeColor = System.Drawing.Color.White
        Me.lblFAX.Location = New System.Drawing.Point(528, 164)
        Me.lblFAX.Name = "lblFAX"
        Me.lblFAX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFAX.Size = New System.Drawing.Size(104, 26)
        Me.lblFAX.TabIndex = 13
        Me.lblFAX.Text = "الفاكس"
        '
        'lblMOBILE
        '
        Me.lblMOBILE.BackColor = System.Drawing.Color.Transparent
        Me.lblMOBILE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMOBILE.ForeColor = System.Drawing.Color.White
        Me.lblMOBILE.Location = New System.Drawing.Point(528, 190)
        Me.lblMOBILE.Name = "lblMOBILE"
        Me.lblMOBILE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMOBILE.Size = New System.Drawing.Size(104, 26)
        Me.lblMOBILE.TabIndex = 14
        Me.lblMOBILE.Text = "الموبايل"
        '
        'lblNOTES
        '
        Me.lblNOTES.BackColor = System.Drawing.Color.Transparent
        Me.lblNOTES.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblNOTES.ForeColor = System.Drawing.Color.White
        Me.lblNOTES.Location = New System.Drawing.Point(528, 242)
        Me.lblNOTES.Name = "lblNOTES"
        Me.lblNOTES.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNOTES.Size = New System.Drawing.Size(104, 26)
        Me.lblNOTES.TabIndex = 15
        Me.lblNOTES.Text = "رصيد المورد"
        '
        'lblPHONE
        '
        Me.lblPHONE.BackColor = System.Drawing.Color.Transparent
        Me.lblPHONE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblPHONE.ForeColor = System.Drawing.Color.White
        Me.lblPHONE.Location = New System.Drawing.Point(528, 138)
        Me.lblPHONE.Name = "lblPHONE"
        Me.lblPHONE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblPHONE.Size = New System.Drawing.Size(104, 26)
        Me.lblPHONE.TabIndex = 16
        Me.lblPHONE.Text = "التليفون"
        '
        'lblVENDERNAME
        '
        Me.lblVENDERNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblVENDERNAME.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblVENDERNAME.ForeColor = System.Drawing.Color.White
        Me.lblVENDERNAME.Location = New System.Drawing.Point(528, 34)
        Me.lblVENDERNAME.Name = "lblVENDERNAME"
        Me.lblVENDERNAME.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblVENDERNAME.Size = New System.Drawing.Size(104, 26)
        Me.lblVENDERNAME.TabIndex = 17
        Me.lblVENDERNAME.Text = "المورد"
        '
        'editFAX
        '
        Me.editFAX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "VENDERS.FAX", True))
        Me.editFAX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editFAX.Location = New System.Drawing.Point(248, 165)
        Me.editFAX.Name = "editFAX"
        Me.editFAX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editFAX.Size = New System.Drawing.Size(280, 26)
        Me.editFAX.TabIndex = 6
        Me.editFAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editMOBILE
        '
        Me.editMOBILE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "VENDERS.MOBILE", True))
        Me.editMOBILE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editMOBILE.Location = New System.Drawing.Point(248, 191)
        Me.editMOBILE.Name = "editMOBILE"
        Me.editMOBILE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editMOBILE.Size = New System.Drawing.Size(280, 26)
        Me.editMOBILE.TabIndex = 6
        Me.editMOBILE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editNOTES
        '
        Me.editNOTES.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "VENDERS.VENDARNOWBALANCE", True))
        Me.editNOTES.Enabled = False
        Me.editNOTES.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editNOTES.Location = New System.Drawing.Point(248, 243)
        Me.editNOTES.Name = "editNOTES"
        Me.editNOTES.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editNOTES.Size = New System.Drawing.Size(280, 26)
        Me.editNOTES.TabIndex = 8
        Me.editNOTES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editPHONE
        '
        Me.editPHONE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "VENDERS.PHONE", True))
        Me.editPHONE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editPHONE.Location = New System.Drawing.Point(248, 139)
        Me.editPHONE.Name = "editPHONE"
        Me.editPHONE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editPHONE.Size = New System.Drawing.Size(280, 26)
        Me.editPHONE.TabIndex = 5
        Me.editPHONE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editVENDERNAME
        '
        Me.editVENDERNAME.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "VENDERS.VENDERNAME", True))
        Me.editVENDERNAME.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.editVENDERNAME.Location = New System.Drawing.Point(248, 34)
        Me.editVENDERNAME.Name = "editVENDERNAME"
        Me.editVENDERNAME.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.editVENDERNAME.Size = New System.Drawing.Size(280, 26)
        Me.editVENDERNAME.TabIndex = 1
        Me.editVENDERNAME.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.Color.White
        Me.List1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.List1.DataSource = Me.EgyDataset1
        Me.List1.DisplayMember = "VENDERS.VENDERNAME"
        Me.List1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.List1.ForeColor = System.Drawing.Color.Black
        Me.List1.ItemHeight = 19
        Me.List1.Location = New System.Drawing.Point(8, 8)
        Me.List1.Name = "List1"
        Me.List1.Size = New System.Drawing.Size(224, 251)
        Me.List1.TabIndex = 126
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PRINTBUTTON.DefaultScheme = True
        Me.PRINTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PRINTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PRINTBUTTON.Hint = "الخروج من البرنامج "
        Me.PRINTBUTTON.Location = New System.Drawing.Point(8, 312)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.PRINTBUTTON.Size = New System.Drawing.Size(64, 40)
        Me.PRINTBUTTON.TabIndex = 194
        Me.PRINTBUTTON.Text = "طباعة"
        Me.PRINTBUTTON.TextColor = System.Drawing.SystemColors.WindowFrame
        '
        'btnNavNext
        '
        Me.btnNavNext.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnNavNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavNext.DefaultScheme = True
        Me.btnNavNext.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNavNext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNavNext.Hint = ""
        Me.btnNavNext.Location = New System.Drawing.Point(48, 272)
        Me.btnNavNext.Name = "btnNavNext"
        Me.btnNavNext.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.btnNavNext.Size = New System.Drawing.Size(40, 32)
        Me.btnNavNext.TabIndex = 193
        Me.btnNavNext.Text = " <"
        '
        'btnNavPrev
        '
        Me.btnNavPrev.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnNavPrev.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavPrev.DefaultScheme = True
        Me.btnNavPrev.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNavPrev.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNavPrev.Hint = ""
        Me.btnNavPrev.Location = New System.Drawing.Point(304, 272)
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.btnNavPrev.Size = New System.Drawing.Size(40, 32)
        Me.btnNavPrev.TabIndex = 192
        Me.btnNavPrev.Text = "> "
        '
        'btnLast
        '
        Me.btnLast.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLast.DefaultScheme = True
        Me.btnLast.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLast.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnLast.Hint = ""
        Me.btnLast.Location = New System.Drawing.Point(8, 272)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.btnLast.Size = New System.Drawing.Size(40, 32)
        Me.btnLast.TabIndex = 191
        Me.btnLast.Text = "| <"
        '
        'btnNavFirst
        '
        Me.btnNavFirst.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnNavFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavFirst.DefaultScheme = True
        Me.btnNavFirst.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNavFirst.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNavFirst.Hint = ""
        Me.btnNavFirst.Location = New System.Drawing.Point(344, 272)
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.btnNavFirst.Size = New System.Drawing.Size(40, 32)
        Me.btnNavFirst.TabIndex = 190
        Me.btnNavFirst.Text = "> |"
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUpdate.DefaultScheme = True
        Me.btnUpdate.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnUpdate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnUpdate.Hint = ""
        Me.btnUpdate.Location = New System.Drawing.Point(264, 312)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.btnUpdate.Size = New System.Drawing.Size(64, 40)
        Me.btnUpdate.TabIndex = 189
        Me.btnUpdate.Text = "حفظ تعديل"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.DefaultScheme = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.Hint = ""
        Me.btnCancel.Location = New System.Drawing.Point(200, 312)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.btnCancel.Size = New System.Drawing.Size(64, 40)
        Me.btnCancel.TabIndex = 188
        Me.btnCancel.Text = "الغاء"
        '
        'btnCancelAll
        '
        Me.btnCancelAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancelAll.DefaultScheme = True
        Me.btnCancelAll.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelAll.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancelAll.Hint = ""
        Me.btnCancelAll.Location = New System.Drawing.Point(136, 312)
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.btnCancelAll.Size = New System.Drawing.Size(64, 40)
        Me.btnCancelAll.TabIndex = 187
        Me.btnCancelAll.Text = "الغاء الكل"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDelete.DefaultScheme = True
        Me.btnDelete.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelete.Hint = ""
        Me.btnDelete.Location = New System.Drawing.Point(72, 312)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.btnDelete.Size = New System.Drawing.Size(64, 40)
        Me.btnDelete.TabIndex = 186
        Me.btnDelete.Text = "حذف"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdd.DefaultScheme = True
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnAdd.Hint = ""
        Me.btnAdd.Location = New System.Drawing.Point(328, 312)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.btnAdd.Size = New System.Drawing.Size(64, 40)
        Me.btnAdd.TabIndex = 185
        Me.btnAdd.Text = "اضافة"
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lblNavLocation.ForeColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(88, 272)
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNavLocation.Size = New System.Drawing.Size(216, 32)
        Me.lblNavLocation.TabIndex = 184
        Me.lblNavLocation.Text = "عدد السجلات"
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "VENDERS.CONTACTTITLE", True))
        Me.ComboBox3.Items.AddRange(New Object() {"رئيس مجلس ادارة", "نائب  رئيس مجلس ادارة", "عضو مجلس ادارة", "رئيس قطاع", "مدير عام", "مدير ادارة", "مهندس", "طبيب", "صيدلى", "محاسب", "محامى", "مدرس", "اخصائى كمبيوتر", "فنى", "سائق", "عامل"})
        Me.ComboBox3.Location = New System.Drawing.Point(248, 112)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(280, 27)
        Me.ComboBox3.TabIndex = 195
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
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "VENDERS", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ADDRESS", "ADDRESS"), New System.Data.Common.DataColumnMapping("CODE", "CODE"), New System.Data.Common.DataColumnMapping("CONTACTNAME", "CONTACTNAME"), New System.Data.Common.DataColumnMapping("CONTACTTITLE", "CONTACTTITLE"), New System.Data.Common.DataColumnMapping("EMAIL", "EMAIL"), New System.Data.Common.DataColumnMapping("FAX", "FAX"), New System.Data.Common.DataColumnMapping("MOBILE", "MOBILE"), New System.Data.Common.DataColumnMapping("PHONE", "PHONE"), New System.Data.Common.DataColumnMapping("VENDARNOWBALANCE", "VENDARNOWBALANCE"), New System.Data.Common.DataColumnMapping("VENDERNAME", "VENDERNAME")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ADDRESS", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADDRESS", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ADDRESS1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADDRESS", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CONTACTNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CONTACTNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CONTACTNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CONTACTNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CONTACTTITLE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CONTACTTITLE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CONTACTTITLE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CONTACTTITLE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_EMAIL", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EMAIL", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_EMAIL1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EMAIL", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_FAX", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FAX", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_FAX1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FAX", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOBILE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOBILE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOBILE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOBILE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PHONE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PHONE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PHONE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PHONE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_VENDARNOWBALANCE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDARNOWBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_VENDARNOWBALANCE1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDARNOWBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_VENDERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDERNAME", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO VENDERS(ADDRESS, CODE, CONTACTNAME, CONTACTTITLE, EMAIL, FAX, MOBILE" & _
            ", PHONE, VENDARNOWBALANCE, VENDERNAME) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ADDRESS", System.Data.OleDb.OleDbType.VarWChar, 255, "ADDRESS"), New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.VarWChar, 255, "CODE"), New System.Data.OleDb.OleDbParameter("CONTACTNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "CONTACTNAME"), New System.Data.OleDb.OleDbParameter("CONTACTTITLE", System.Data.OleDb.OleDbType.VarWChar, 255, "CONTACTTITLE"), New System.Data.OleDb.OleDbParameter("EMAIL", System.Data.OleDb.OleDbType.VarWChar, 255, "EMAIL"), New System.Data.OleDb.OleDbParameter("FAX", System.Data.OleDb.OleDbType.VarWChar, 255, "FAX"), New System.Data.OleDb.OleDbParameter("MOBILE", System.Data.OleDb.OleDbType.VarWChar, 255, "MOBILE"), New System.Data.OleDb.OleDbParameter("PHONE", System.Data.OleDb.OleDbType.VarWChar, 255, "PHONE"), New System.Data.OleDb.OleDbParameter("VENDARNOWBALANCE", System.Data.OleDb.OleDbType.[Double], 0, "VENDARNOWBALANCE"), New System.Data.OleDb.OleDbParameter("VENDERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "VENDERNAME")})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ADDRESS, CODE, CONTACTNAME, CONTACTTITLE, EMAIL, FAX, MOBILE, PHONE, VENDA" & _
            "RNOWBALANCE, VENDERNAME FROM VENDERS"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ADDRESS", System.Data.OleDb.OleDbType.VarWChar, 255, "ADDRESS"), New System.Data.OleDb.OleDbParameter("CODE", System.Data.OleDb.OleDbType.VarWChar, 255, "CODE"), New System.Data.OleDb.OleDbParameter("CONTACTNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "CONTACTNAME"), New System.Data.OleDb.OleDbParameter("CONTACTTITLE", System.Data.OleDb.OleDbType.VarWChar, 255, "CONTACTTITLE"), New System.Data.OleDb.OleDbParameter("EMAIL", System.Data.OleDb.OleDbType.VarWChar, 255, "EMAIL"), New System.Data.OleDb.OleDbParameter("FAX", System.Data.OleDb.OleDbType.VarWChar, 255, "FAX"), New System.Data.OleDb.OleDbParameter("MOBILE", System.Data.OleDb.OleDbType.VarWChar, 255, "MOBILE"), New System.Data.OleDb.OleDbParameter("PHONE", System.Data.OleDb.OleDbType.VarWChar, 255, "PHONE"), New System.Data.OleDb.OleDbParameter("VENDARNOWBALANCE", System.Data.OleDb.OleDbType.[Double], 0, "VENDARNOWBALANCE"), New System.Data.OleDb.OleDbParameter("VENDERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, "VENDERNAME"), New System.Data.OleDb.OleDbParameter("Original_CODE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CODE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ADDRESS", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADDRESS", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ADDRESS1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADDRESS", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CONTACTNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CONTACTNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CONTACTNAME1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CONTACTNAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CONTACTTITLE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CONTACTTITLE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_CONTACTTITLE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CONTACTTITLE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_EMAIL", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EMAIL", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_EMAIL1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EMAIL", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_FAX", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FAX", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_FAX1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FAX", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOBILE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOBILE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_MOBILE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOBILE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PHONE", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PHONE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PHONE1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PHONE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_VENDARNOWBALANCE", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDARNOWBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_VENDARNOWBALANCE1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDARNOWBALANCE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_VENDERNAME", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDERNAME", System.Data.DataRowVersion.Original, Nothing)})
        '
        'frmSuppliers3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(642, 363)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.PRINTBUTTON)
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
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.lblADDRESS)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblCONTACTNAME)
        Me.Controls.Add(Me.lblCONTACTTITLE)
        Me.Controls.Add(Me.lblEMAIL)
        Me.Controls.Add(Me.editADDRESS)
        Me.Controls.Add(Me.editCODE)
        Me.Controls.Add(Me.editCONTACTNAME)
        Me.Controls.Add(Me.editEMAIL)
        Me.Controls.Add(Me.lblFAX)
        Me.Controls.Add(Me.lblMOBILE)
        Me.Controls.Add(Me.lblNOTES)
        Me.Controls.Add(Me.lblPHONE)
        Me.Controls.Add(Me.lblVENDERNAME)
        Me.Controls.Add(Me.editFAX)
        Me.Controls.Add(Me.editMOBILE)
        Me.Controls.Add(Me.editNOTES)
        Me.Controls.Add(Me.editPHONE)
        Me.Controls.Add(Me.editVENDERNAME)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSuppliers3"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بيانات الموردين"
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
