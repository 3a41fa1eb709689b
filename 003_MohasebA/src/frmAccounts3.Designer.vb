Option Strict Off
Option Explicit On 
Partial Class frmAccounts3
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Friend WithEvents lblCREDITSBENEFIT As System.Windows.Forms.Label
    Friend WithEvents lblGENERALCHARGE As System.Windows.Forms.Label
    Friend WithEvents lblINCOMETAX As System.Windows.Forms.Label
    Friend WithEvents lblLIMITS As System.Windows.Forms.Label
    Friend WithEvents lblMONEYBENEFIT As System.Windows.Forms.Label
    Friend WithEvents lblNETSALES As System.Windows.Forms.Label
    Friend WithEvents lblNETTOTALBENEFITS As System.Windows.Forms.Label
    Friend WithEvents lblNETTOTALBENEFITSAFTERTAX As System.Windows.Forms.Label
    Friend WithEvents editCREDITSBENEFIT As System.Windows.Forms.TextBox
    Friend WithEvents editGENERALCHARGE As System.Windows.Forms.TextBox
    Friend WithEvents editINCOMETAX As System.Windows.Forms.TextBox
    Friend WithEvents editLIMITS As System.Windows.Forms.TextBox
    Friend WithEvents editMONEYBENEFIT As System.Windows.Forms.TextBox
    Friend WithEvents editNETSALES As System.Windows.Forms.TextBox
    Friend WithEvents editNETTOTALBENEFITS As System.Windows.Forms.TextBox
    Friend WithEvents editNETTOTALBENEFITSAFTERTAX As System.Windows.Forms.TextBox
    Friend WithEvents lblNETTOTALBENEFITSBEFORETAX As System.Windows.Forms.Label
    Friend WithEvents lblNETTOTALSALESBENEFITS As System.Windows.Forms.Label
    Friend WithEvents lblOTHERBENEFIT As System.Windows.Forms.Label
    Friend WithEvents lblOTHERLIMITS As System.Windows.Forms.Label
    Friend WithEvents lblPAYMENTCHARGE As System.Windows.Forms.Label
    Friend WithEvents lblSALESCHARGE As System.Windows.Forms.Label
    Friend WithEvents lblTOTALBENEFITS As System.Windows.Forms.Label
    Friend WithEvents lblTOTALCHARGES As System.Windows.Forms.Label
    Friend WithEvents editNETTOTALBENEFITSBEFORETAX As System.Windows.Forms.TextBox
    Friend WithEvents editNETTOTALSALESBENEFITS As System.Windows.Forms.TextBox
    Friend WithEvents editOTHERBENEFIT As System.Windows.Forms.TextBox
    Friend WithEvents editOTHERLIMITS As System.Windows.Forms.TextBox
    Friend WithEvents editPAYMENTCHARGE As System.Windows.Forms.TextBox
    Friend WithEvents editSALESCHARGE As System.Windows.Forms.TextBox
    Friend WithEvents editTOTALBENEFITS As System.Windows.Forms.TextBox
    Friend WithEvents editTOTALCHARGES As System.Windows.Forms.TextBox
    Friend WithEvents PRINTBUTTON As PinkieControls.ButtonXP
    Friend WithEvents btnUpdate As PinkieControls.ButtonXP
    Friend WithEvents btnCancel As PinkieControls.ButtonXP
    Friend WithEvents btnCancelAll As PinkieControls.ButtonXP
    Friend WithEvents btnDelete As PinkieControls.ButtonXP
    Friend WithEvents btnAdd As PinkieControls.ButtonXP
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccounts3))
        Me.lblCREDITSBENEFIT = New System.Windows.Forms.Label
        Me.lblGENERALCHARGE = New System.Windows.Forms.Label
        Me.lblINCOMETAX = New System.Windows.Forms.Label
        Me.lblLIMITS = New System.Windows.Forms.Label
        Me.lblMONEYBENEFIT = New System.Windows.Forms.Label
        Me.lblNETSALES = New System.Windows.Forms.Label
        Me.lblNETTOTALBENEFITS = New System.Windows.Forms.Label
        Me.lblNETTOTALBENEFITSAFTERTAX = New System.Windows.Forms.Label
        Me.editCREDITSBENEFIT = New System.Windows.Forms.TextBox
        Me.EgyDataset1 = New MohasebA.EgyDataset1
        Me.editGENERALCHARGE = New System.Windows.Forms.TextBox
        Me.editINCOMETAX = New System.Windows.Forms.TextBox
        Me.editLIMITS = New System.Windows.Forms.TextBox
        Me.editMONEYBENEFIT = New System.Windows.Forms.TextBox
        Me.editNETSALES = New System.Windows.Forms.TextBox
        Me.editNETTOTALBENEFITS = New System.Windows.Forms.TextBox
        Me.editNETTOTALBENEFITSAFTERTAX = New System.Windows.Forms.TextBox
        Me.lblNETTOTALBENEFITSBEFORETAX = New System.Windows.Forms.Label
        Me.lblNETTOTALSALESBENEFITS = New System.Windows.Forms.Label
        Me.lblOTHERBENEFIT = New System.Windows.Forms.Label
        Me.lblOTHERLIMITS = New System.Windows.Forms.Label
        Me.lblPAYMENTCHARGE = New System.Windows.Forms.Label
        Me.lblSALESCHARGE = New System.Windows.Forms.Label
        Me.lblTOTALBENEFITS = New System.Windows.Forms.Label
        Me.lblTOTALCHARGES = New System.Windows.Forms.Label
        Me.editNETTOTALBENEFITSBEFORETAX = New System.Windows.Forms.TextBox
        Me.editNETTOTALSALESBENEFITS = New System.Windows.Forms.TextBox
        Me.editOTHERBENEFIT = New System.Windows.Forms.TextBox
        Me.editOTHERLIMITS = New System.Windows.Forms.TextBox
        Me.editPAYMENTCHARGE = New System.Windows.Forms.TextBox
        Me.editSALESCHARGE = New System.Windows.Forms.TextBox
        Me.editTOTALBENEFITS = New System.Windows.Forms.TextBox
        Me.editTOTALCHARGES = New System.Windows.Forms.TextBox
        Me.PRINTBUTTON = New PinkieControls.ButtonXP
        Me.btnUpdate = New PinkieControls.ButtonXP
        Me.btnCancel = New PinkieControls.ButtonXP
        Me.btnCancelAll = New PinkieControls.ButtonXP
        Me.btnDelete = New PinkieControls.ButtonXP
        Me.btnAdd = New PinkieControls.ButtonXP
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCREDITSBENEFIT
        '
        Me.lblCREDITSBENEFIT.BackColor = System.Drawing.Color.Transparent
        Me.lblCREDITSBENEFIT.ForeColor = System.Drawing.Color.White
        Me.lblCREDITSBENEFIT.Location = New System.Drawing.Point(208, 216)
        Me.lblCREDITSBENEFIT.Name = "lblCREDITSBENEFIT"
        Me.lblCREDITSBENEFIT.Size = New System.Drawing.Size(190, 26)
        Me.lblCREDITSBENEFIT.TabIndex = 3
        Me.lblCREDITSBENEFIT.Text = "فوائد دائنة"
        '
        'lblGENERALCHARGE
        '
        Me.lblGENERALCHARGE.BackColor = System.Drawing.Color.Transparent
        Me.lblGENERALCHARGE.ForeColor = System.Drawing.Color.White
        Me.lblGENERALCHARGE.Location = New System.Drawing.Point(208, 86)
        Me.lblGENERALCHARGE.Name = "lblGENERALCHARGE"
        Me.lblGENERALCHARGE.Size = New System.Drawing.Size(190, 26)
        Me.lblGENERALCHARGE.TabIndex = 4
        Me.lblGENERALCHARGE.Text = "مصروفات ادارية و عمومية"
        '
        'lblINCOMETAX
        '
        Me.lblINCOMETAX.BackColor = System.Drawing.Color.Transparent
        Me.lblINCOMETAX.ForeColor = System.Drawing.Color.White
        Me.lblINCOMETAX.Location = New System.Drawing.Point(208, 372)
        Me.lblINCOMETAX.Name = "lblINCOMETAX"
        Me.lblINCOMETAX.Size = New System.Drawing.Size(190, 26)
        Me.lblINCOMETAX.TabIndex = 5
        Me.lblINCOMETAX.Text = "ضريبة الدخل"
        '
        'lblLIMITS
        '
        Me.lblLIMITS.BackColor = System.Drawing.Color.Transparent
        Me.lblLIMITS.ForeColor = System.Drawing.Color.White
        Me.lblLIMITS.Location = New System.Drawing.Point(208, 138)
        Me.lblLIMITS.Name = "lblLIMITS"
        Me.lblLIMITS.Size = New System.Drawing.Size(190, 26)
        Me.lblLIMITS.TabIndex = 6
        Me.lblLIMITS.Text = "مخصصات"
        '
        'lblMONEYBENEFIT
        '
        Me.lblMONEYBENEFIT.BackColor = System.Drawing.Color.Transparent
        Me.lblMONEYBENEFIT.ForeColor = System.Drawing.Color.White
        Me.lblMONEYBENEFIT.Location = New System.Drawing.Point(208, 190)
        Me.lblMONEYBENEFIT.Name = "lblMONEYBENEFIT"
        Me.lblMONEYBENEFIT.Size = New System.Drawing.Size(190, 26)
        Me.lblMONEYBENEFIT.TabIndex = 7
        Me.lblMONEYBENEFIT.Text = "ايرادات استثمارية و اوراق مالية"
        '
        'lblNETSALES
        '
        Me.lblNETSALES.BackColor = System.Drawing.Color.Transparent
        Me.lblNETSALES.ForeColor = System.Drawing.Color.White
        Me.lblNETSALES.Location = New System.Drawing.Point(208, 8)
        Me.lblNETSALES.Name = "lblNETSALES"
        Me.lblNETSALES.Size = New System.Drawing.Size(190, 26)
        Me.lblNETSALES.TabIndex = 8
        Me.lblNETSALES.Text = "اجمالى المبيعات"
        '
        'lblNETTOTALBENEFITS
        '
        Me.lblNETTOTALBENEFITS.BackColor = System.Drawing.Color.Transparent
        Me.lblNETTOTALBENEFITS.ForeColor = System.Drawing.Color.White
        Me.lblNETTOTALBENEFITS.Location = New System.Drawing.Point(208, 294)
        Me.lblNETTOTALBENEFITS.Name = "lblNETTOTALBENEFITS"
        Me.lblNETTOTALBENEFITS.Size = New System.Drawing.Size(190, 26)
        Me.lblNETTOTALBENEFITS.TabIndex = 9
        Me.lblNETTOTALBENEFITS.Text = "صافى الارباح"
        '
        'lblNETTOTALBENEFITSAFTERTAX
        '
        Me.lblNETTOTALBENEFITSAFTERTAX.BackColor = System.Drawing.Color.Transparent
        Me.lblNETTOTALBENEFITSAFTERTAX.ForeColor = System.Drawing.Color.White
        Me.lblNETTOTALBENEFITSAFTERTAX.Location = New System.Drawing.Point(208, 398)
        Me.lblNETTOTALBENEFITSAFTERTAX.Name = "lblNETTOTALBENEFITSAFTERTAX"
        Me.lblNETTOTALBENEFITSAFTERTAX.Size = New System.Drawing.Size(190, 26)
        Me.lblNETTOTALBENEFITSAFTERTAX.TabIndex = 10
        Me.lblNETTOTALBENEFITSAFTERTAX.Text = "صافى الارباح بعد الضريبة"
        '
        'editCREDITSBENEFIT
        '
        Me.editCREDITSBENEFIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB10", True))
        Me.editCREDITSBENEFIT.Location = New System.Drawing.Point(8, 216)
        Me.editCREDITSBENEFIT.Name = "editCREDITSBENEFIT"
        Me.editCREDITSBENEFIT.Size = New System.Drawing.Size(200, 26)
        Me.editCREDITSBENEFIT.TabIndex = 8
        Me.editCREDITSBENEFIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EgyDataset1
        '
        Me.EgyDataset1.DataSetName = "EgyDataset1"
        Me.EgyDataset1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.EgyDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'editGENERALCHARGE
        '
        Me.editGENERALCHARGE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB5", True))
        Me.editGENERALCHARGE.Location = New System.Drawing.Point(8, 86)
        Me.editGENERALCHARGE.Name = "editGENERALCHARGE"
        Me.editGENERALCHARGE.Size = New System.Drawing.Size(200, 26)
        Me.editGENERALCHARGE.TabIndex = 3
        Me.editGENERALCHARGE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editINCOMETAX
        '
        Me.editINCOMETAX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB16", True))
        Me.editINCOMETAX.Location = New System.Drawing.Point(8, 372)
        Me.editINCOMETAX.Name = "editINCOMETAX"
        Me.editINCOMETAX.Size = New System.Drawing.Size(200, 26)
        Me.editINCOMETAX.TabIndex = 14
        Me.editINCOMETAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editLIMITS
        '
        Me.editLIMITS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB7", True))
        Me.editLIMITS.Location = New System.Drawing.Point(8, 138)
        Me.editLIMITS.Name = "editLIMITS"
        Me.editLIMITS.Size = New System.Drawing.Size(200, 26)
        Me.editLIMITS.TabIndex = 5
        Me.editLIMITS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editMONEYBENEFIT
        '
        Me.editMONEYBENEFIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB9", True))
        Me.editMONEYBENEFIT.Location = New System.Drawing.Point(8, 190)
        Me.editMONEYBENEFIT.Name = "editMONEYBENEFIT"
        Me.editMONEYBENEFIT.Size = New System.Drawing.Size(200, 26)
        Me.editMONEYBENEFIT.TabIndex = 7
        Me.editMONEYBENEFIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editNETSALES
        '
        Me.editNETSALES.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB2", True))
        Me.editNETSALES.Location = New System.Drawing.Point(8, 8)
        Me.editNETSALES.Name = "editNETSALES"
        Me.editNETSALES.Size = New System.Drawing.Size(200, 26)
        Me.editNETSALES.TabIndex = 0
        Me.editNETSALES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editNETTOTALBENEFITS
        '
        Me.editNETTOTALBENEFITS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB13", True))
        Me.editNETTOTALBENEFITS.Enabled = False
        Me.editNETTOTALBENEFITS.Location = New System.Drawing.Point(8, 294)
        Me.editNETTOTALBENEFITS.Name = "editNETTOTALBENEFITS"
        Me.editNETTOTALBENEFITS.Size = New System.Drawing.Size(200, 26)
        Me.editNETTOTALBENEFITS.TabIndex = 11
        Me.editNETTOTALBENEFITS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editNETTOTALBENEFITSAFTERTAX
        '
        Me.editNETTOTALBENEFITSAFTERTAX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB17", True))
        Me.editNETTOTALBENEFITSAFTERTAX.Enabled = False
        Me.editNETTOTALBENEFITSAFTERTAX.Location = New System.Drawing.Point(8, 398)
        Me.editNETTOTALBENEFITSAFTERTAX.Name = "editNETTOTALBENEFITSAFTERTAX"
        Me.editNETTOTALBENEFITSAFTERTAX.Size = New System.Drawing.Size(200, 26)
        Me.editNETTOTALBENEFITSAFTERTAX.TabIndex = 15
        Me.editNETTOTALBENEFITSAFTERTAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNETTOTALBENEFITSBEFORETAX
        '
        Me.lblNETTOTALBENEFITSBEFORETAX.BackColor = System.Drawing.Color.Transparent
        Me.lblNETTOTALBENEFITSBEFORETAX.ForeColor = System.Drawing.Color.White
        Me.lblNETTOTALBENEFITSBEFORETAX.Location = New System.Drawing.Point(208, 346)
        Me.lblNETTOTALBENEFITSBEFORETAX.Name = "lblNETTOTALBENEFITSBEFORETAX"
        Me.lblNETTOTALBENEFITSBEFORETAX.Size = New System.Drawing.Size(190, 26)
        Me.lblNETTOTALBENEFITSBEFORETAX.TabIndex = 19
        Me.lblNETTOTALBENEFITSBEFORETAX.Text = "صافى الارباح قبل الضريبة"
        '
        'lblNETTOTALSALESBENEFITS
        '
        Me.lblNETTOTALSALESBENEFITS.BackColor = System.Drawing.Color.Transparent
        Me.lblNETTOTALSALESBENEFITS.ForeColor = System.Drawing.Color.White
        Me.lblNETTOTALSALESBENEFITS.Location = New System.Drawing.Point(208, 60)
        Me.lblNETTOTALSALESBENEFITS.Name = "lblNETTOTALSALESBENEFITS"
        Me.lblNETTOTALSALESBENEFITS.Size = New System.Drawing.Size(190, 26)
        Me.lblNETTOTALSALESBENEFITS.TabIndex = 20
        Me.lblNETTOTALSALESBENEFITS.Text = "ارباح المبيعات"
        '
        'lblOTHERBENEFIT
        '
        Me.lblOTHERBENEFIT.BackColor = System.Drawing.Color.Transparent
        Me.lblOTHERBENEFIT.ForeColor = System.Drawing.Color.White
        Me.lblOTHERBENEFIT.Location = New System.Drawing.Point(208, 242)
        Me.lblOTHERBENEFIT.Name = "lblOTHERBENEFIT"
        Me.lblOTHERBENEFIT.Size = New System.Drawing.Size(190, 26)
        Me.lblOTHERBENEFIT.TabIndex = 21
        Me.lblOTHERBENEFIT.Text = "ايرادات آخرى عادية"
        '
        'lblOTHERLIMITS
        '
        Me.lblOTHERLIMITS.BackColor = System.Drawing.Color.Transparent
        Me.lblOTHERLIMITS.ForeColor = System.Drawing.Color.White
        Me.lblOTHERLIMITS.Location = New System.Drawing.Point(208, 320)
        Me.lblOTHERLIMITS.Name = "lblOTHERLIMITS"
        Me.lblOTHERLIMITS.Size = New System.Drawing.Size(190, 26)
        Me.lblOTHERLIMITS.TabIndex = 22
        Me.lblOTHERLIMITS.Text = "مخصصات انتفى الغرض منها"
        '
        'lblPAYMENTCHARGE
        '
        Me.lblPAYMENTCHARGE.BackColor = System.Drawing.Color.Transparent
        Me.lblPAYMENTCHARGE.ForeColor = System.Drawing.Color.White
        Me.lblPAYMENTCHARGE.Location = New System.Drawing.Point(208, 112)
        Me.lblPAYMENTCHARGE.Name = "lblPAYMENTCHARGE"
        Me.lblPAYMENTCHARGE.Size = New System.Drawing.Size(190, 26)
        Me.lblPAYMENTCHARGE.TabIndex = 23
        Me.lblPAYMENTCHARGE.Text = "مصروفات تمويلية"
        '
        'lblSALESCHARGE
        '
        Me.lblSALESCHARGE.BackColor = System.Drawing.Color.Transparent
        Me.lblSALESCHARGE.ForeColor = System.Drawing.Color.White
        Me.lblSALESCHARGE.Location = New System.Drawing.Point(208, 34)
        Me.lblSALESCHARGE.Name = "lblSALESCHARGE"
        Me.lblSALESCHARGE.Size = New System.Drawing.Size(190, 26)
        Me.lblSALESCHARGE.TabIndex = 24
        Me.lblSALESCHARGE.Text = "تكلفة المبيعات"
        '
        'lblTOTALBENEFITS
        '
        Me.lblTOTALBENEFITS.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALBENEFITS.ForeColor = System.Drawing.Color.White
        Me.lblTOTALBENEFITS.Location = New System.Drawing.Point(208, 268)
        Me.lblTOTALBENEFITS.Name = "lblTOTALBENEFITS"
        Me.lblTOTALBENEFITS.Size = New System.Drawing.Size(190, 26)
        Me.lblTOTALBENEFITS.TabIndex = 25
        Me.lblTOTALBENEFITS.Text = "اجمالى الايرادات"
        '
        'lblTOTALCHARGES
        '
        Me.lblTOTALCHARGES.BackColor = System.Drawing.Color.Transparent
        Me.lblTOTALCHARGES.ForeColor = System.Drawing.Color.White
        Me.lblTOTALCHARGES.Location = New System.Drawing.Point(208, 164)
        Me.lblTOTALCHARGES.Name = "lblTOTALCHARGES"
        Me.lblTOTALCHARGES.Size = New System.Drawing.Size(190, 26)
        Me.lblTOTALCHARGES.TabIndex = 26
        Me.lblTOTALCHARGES.Text = "اجمالى المصروفات"
        '
        'editNETTOTALBENEFITSBEFORETAX
        '
        Me.editNETTOTALBENEFITSBEFORETAX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB15", True))
        Me.editNETTOTALBENEFITSBEFORETAX.Enabled = False
        Me.editNETTOTALBENEFITSBEFORETAX.Location = New System.Drawing.Point(8, 346)
        Me.editNETTOTALBENEFITSBEFORETAX.Name = "editNETTOTALBENEFITSBEFORETAX"
        Me.editNETTOTALBENEFITSBEFORETAX.Size = New System.Drawing.Size(200, 26)
        Me.editNETTOTALBENEFITSBEFORETAX.TabIndex = 13
        Me.editNETTOTALBENEFITSBEFORETAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editNETTOTALSALESBENEFITS
        '
        Me.editNETTOTALSALESBENEFITS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB4", True))
        Me.editNETTOTALSALESBENEFITS.Enabled = False
        Me.editNETTOTALSALESBENEFITS.Location = New System.Drawing.Point(8, 60)
        Me.editNETTOTALSALESBENEFITS.Name = "editNETTOTALSALESBENEFITS"
        Me.editNETTOTALSALESBENEFITS.Size = New System.Drawing.Size(200, 26)
        Me.editNETTOTALSALESBENEFITS.TabIndex = 2
        Me.editNETTOTALSALESBENEFITS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editOTHERBENEFIT
        '
        Me.editOTHERBENEFIT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB11", True))
        Me.editOTHERBENEFIT.Location = New System.Drawing.Point(8, 242)
        Me.editOTHERBENEFIT.Name = "editOTHERBENEFIT"
        Me.editOTHERBENEFIT.Size = New System.Drawing.Size(200, 26)
        Me.editOTHERBENEFIT.TabIndex = 9
        Me.editOTHERBENEFIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editOTHERLIMITS
        '
        Me.editOTHERLIMITS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB14", True))
        Me.editOTHERLIMITS.Location = New System.Drawing.Point(8, 320)
        Me.editOTHERLIMITS.Name = "editOTHERLIMITS"
        Me.editOTHERLIMITS.Size = New System.Drawing.Size(200, 26)
        Me.editOTHERLIMITS.TabIndex = 12
        Me.editOTHERLIMITS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editPAYMENTCHARGE
        '
        Me.editPAYMENTCHARGE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB6", True))
        Me.editPAYMENTCHARGE.Location = New System.Drawing.Point(8, 112)
        Me.editPAYMENTCHARGE.Name = "editPAYMENTCHARGE"
        Me.editPAYMENTCHARGE.Size = New System.Drawing.Size(200, 26)
        Me.editPAYMENTCHARGE.TabIndex = 4
        Me.editPAYMENTCHARGE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editSALESCHARGE
        '
        Me.editSALESCHARGE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB3", True))
        Me.editSALESCHARGE.Location = New System.Drawing.Point(8, 34)
        Me.editSALESCHARGE.Name = "editSALESCHARGE"
        Me.editSALESCHARGE.Size = New System.Drawing.Size(200, 26)
        Me.editSALESCHARGE.TabIndex = 1
        Me.editSALESCHARGE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editTOTALBENEFITS
        '
        Me.editTOTALBENEFITS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB12", True))
        Me.editTOTALBENEFITS.Enabled = False
        Me.editTOTALBENEFITS.Location = New System.Drawing.Point(8, 268)
        Me.editTOTALBENEFITS.Name = "editTOTALBENEFITS"
        Me.editTOTALBENEFITS.Size = New System.Drawing.Size(200, 26)
        Me.editTOTALBENEFITS.TabIndex = 10
        Me.editTOTALBENEFITS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'editTOTALCHARGES
        '
        Me.editTOTALCHARGES.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EgyDataset1, "INCOMEMENU.MOHASEB8", True))
        Me.editTOTALCHARGES.Enabled = False
        Me.editTOTALCHARGES.Location = New System.Drawing.Point(8, 164)
        Me.editTOTALCHARGES.Name = "editTOTALCHARGES"
        Me.editTOTALCHARGES.Size = New System.Drawing.Size(200, 26)
        Me.editTOTALCHARGES.TabIndex = 6
        Me.editTOTALCHARGES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PRINTBUTTON.DefaultScheme = True
        Me.PRINTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PRINTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PRINTBUTTON.Hint = "الخروج من البرنامج "
        Me.PRINTBUTTON.Location = New System.Drawing.Point(8, 432)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.PRINTBUTTON.Size = New System.Drawing.Size(64, 40)
        Me.PRINTBUTTON.TabIndex = 172
        Me.PRINTBUTTON.Text = "طباعة"
        Me.PRINTBUTTON.TextColor = System.Drawing.SystemColors.WindowFrame
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUpdate.DefaultScheme = True
        Me.btnUpdate.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnUpdate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnUpdate.Hint = ""
        Me.btnUpdate.Location = New System.Drawing.Point(264, 432)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.btnUpdate.Size = New System.Drawing.Size(64, 40)
        Me.btnUpdate.TabIndex = 167
        Me.btnUpdate.Text = "حفظ تعديل"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.DefaultScheme = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.Hint = ""
        Me.btnCancel.Location = New System.Drawing.Point(200, 432)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.btnCancel.Size = New System.Drawing.Size(64, 40)
        Me.btnCancel.TabIndex = 166
        Me.btnCancel.Text = "الغاء"
        '
        'btnCancelAll
        '
        Me.btnCancelAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancelAll.DefaultScheme = True
        Me.btnCancelAll.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelAll.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancelAll.Hint = ""
        Me.btnCancelAll.Location = New System.Drawing.Point(136, 432)
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.btnCancelAll.Size = New System.Drawing.Size(64, 40)
        Me.btnCancelAll.TabIndex = 165
        Me.btnCancelAll.Text = "الغاء الكل"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDelete.DefaultScheme = True
        Me.btnDelete.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelete.Hint = ""
        Me.btnDelete.Location = New System.Drawing.Point(72, 432)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.btnDelete.Size = New System.Drawing.Size(64, 40)
        Me.btnDelete.TabIndex = 164
        Me.btnDelete.Text = "حذف"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdd.DefaultScheme = True
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnAdd.Hint = ""
        Me.btnAdd.Location = New System.Drawing.Point(328, 432)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.btnAdd.Size = New System.Drawing.Size(64, 40)
        Me.btnAdd.TabIndex = 163
        Me.btnAdd.Text = "اضافة"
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
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "INCOMEMENU", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("MOHASEB1", "MOHASEB1"), New System.Data.Common.DataColumnMapping("MOHASEB10", "MOHASEB10"), New System.Data.Common.DataColumnMapping("MOHASEB11", "MOHASEB11"), New System.Data.Common.DataColumnMapping("MOHASEB12", "MOHASEB12"), New System.Data.Common.DataColumnMapping("MOHASEB13", "MOHASEB13"), New System.Data.Common.DataColumnMapping("MOHASEB14", "MOHASEB14"), New System.Data.Common.DataColumnMapping("MOHASEB15", "MOHASEB15"), New System.Data.Common.DataColumnMapping("MOHASEB16", "MOHASEB16"), New System.Data.Common.DataColumnMapping("MOHASEB17", "MOHASEB17"), New System.Data.Common.DataColumnMapping("MOHASEB2", "MOHASEB2"), New System.Data.Common.DataColumnMapping("MOHASEB3", "MOHASEB3"), New System.Data.Common.DataColumnMapping("MOHASEB4", "MOHASEB4"), New System.Data.Common.DataColumnMapping("MOHASEB5", "MOHASEB5"), New System.Data.Common.DataColumnMapping("MOHASEB6", "MOHASEB6"), New System.Data.Common.DataColumnMapping("MOHASEB7", "MOHASEB7"), New System.Data.Common.DataColumnMapping("MOHASEB8", "MOHASEB8"), New System.Data.Common.DataColumnMapping("MOHASEB9", "MOHASEB9")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM INCOMEMENU WHERE (MOHASEB1 = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_MOHASEB1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB1", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = resources.GetString("OleDbInsertCommand1.CommandText")
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("MOHASEB10", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB10"), New System.Data.OleDb.OleDbParameter("MOHASEB11", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB11"), New System.Data.OleDb.OleDbParameter("MOHASEB12", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB12"), New System.Data.OleDb.OleDbParameter("MOHASEB13", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB13"), New System.Data.OleDb.OleDbParameter("MOHASEB14", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB14"), New System.Data.OleDb.OleDbParameter("MOHASEB15", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB15"), New System.Data.OleDb.OleDbParameter("MOHASEB16", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB16"), New System.Data.OleDb.OleDbParameter("MOHASEB17", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB17"), New System.Data.OleDb.OleDbParameter("MOHASEB2", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB2"), New System.Data.OleDb.OleDbParameter("MOHASEB3", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB3"), New System.Data.OleDb.OleDbParameter("MOHASEB4", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB4"), New System.Data.OleDb.OleDbParameter("MOHASEB5", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB5"), New System.Data.OleDb.OleDbParameter("MOHASEB6", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB6"), New System.Data.OleDb.OleDbParameter("MOHASEB7", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB7"), New System.Data.OleDb.OleDbParameter("MOHASEB8", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB8"), New System.Data.OleDb.OleDbParameter("MOHASEB9", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB9")})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT MOHASEB1, MOHASEB10, MOHASEB11, MOHASEB12, MOHASEB13, MOHASEB14, MOHASEB15" & _
            ", MOHASEB16, MOHASEB17, MOHASEB2, MOHASEB3, MOHASEB4, MOHASEB5, MOHASEB6, MOHASE" & _
            "B7, MOHASEB8, MOHASEB9 FROM INCOMEMENU"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("MOHASEB10", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB10"), New System.Data.OleDb.OleDbParameter("MOHASEB11", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB11"), New System.Data.OleDb.OleDbParameter("MOHASEB12", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB12"), New System.Data.OleDb.OleDbParameter("MOHASEB13", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB13"), New System.Data.OleDb.OleDbParameter("MOHASEB14", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB14"), New System.Data.OleDb.OleDbParameter("MOHASEB15", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB15"), New System.Data.OleDb.OleDbParameter("MOHASEB16", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB16"), New System.Data.OleDb.OleDbParameter("MOHASEB17", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB17"), New System.Data.OleDb.OleDbParameter("MOHASEB2", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB2"), New System.Data.OleDb.OleDbParameter("MOHASEB3", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB3"), New System.Data.OleDb.OleDbParameter("MOHASEB4", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB4"), New System.Data.OleDb.OleDbParameter("MOHASEB5", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB5"), New System.Data.OleDb.OleDbParameter("MOHASEB6", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB6"), New System.Data.OleDb.OleDbParameter("MOHASEB7", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB7"), New System.Data.OleDb.OleDbParameter("MOHASEB8", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB8"), New System.Data.OleDb.OleDbParameter("MOHASEB9", System.Data.OleDb.OleDbType.[Double], 0, "MOHASEB9"), New System.Data.OleDb.OleDbParameter("Original_MOHASEB1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MOHASEB1", System.Data.DataRowVersion.Original, Nothing)})
        '
        'frmAccounts3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(410, 484)
        Me.Controls.Add(Me.PRINTBUTTON)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCancelAll)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lblCREDITSBENEFIT)
        Me.Controls.Add(Me.lblGENERALCHARGE)
        Me.Controls.Add(Me.lblINCOMETAX)
        Me.Controls.Add(Me.lblLIMITS)
        Me.Controls.Add(Me.lblMONEYBENEFIT)
        Me.Controls.Add(Me.lblNETSALES)
        Me.Controls.Add(Me.lblNETTOTALBENEFITS)
        Me.Controls.Add(Me.lblNETTOTALBENEFITSAFTERTAX)
        Me.Controls.Add(Me.editCREDITSBENEFIT)
        Me.Controls.Add(Me.editGENERALCHARGE)
        Me.Controls.Add(Me.editINCOMETAX)
        Me.Controls.Add(Me.editLIMITS)
        Me.Controls.Add(Me.editMONEYBENEFIT)
        Me.Controls.Add(Me.editNETSALES)
        Me.Controls.Add(Me.editNETTOTALBENEFITS)
        Me.Controls.Add(Me.editNETTOTALBENEFITSAFTERTAX)
        Me.Controls.Add(Me.lblNETTOTALBENEFITSBEFORETAX)
        Me.Controls.Add(Me.lblNETTOTALSALESBENEFITS)
        Me.Controls.Add(Me.lblOTHERBENEFIT)
        Me.Controls.Add(Me.lblOTHERLIMITS)
        Me.Controls.Add(Me.lblPAYMENTCHARGE)
        Me.Controls.Add(Me.lblSALESCHARGE)
        Me.Controls.Add(Me.lblTOTALBENEFITS)
        Me.Controls.Add(Me.lblTOTALCHARGES)
        Me.Controls.Add(Me.editNETTOTALBENEFITSBEFORETAX)
        Me.Controls.Add(Me.editNETTOTALSALESBENEFITS)
        Me.Controls.Add(Me.editOTHERBENEFIT)
        Me.Controls.Add(Me.editOTHERLIMITS)
        Me.Controls.Add(Me.editPAYMENTCHARGE)
        Me.Controls.Add(Me.editSALESCHARGE)
        Me.Controls.Add(Me.editTOTALBENEFITS)
        Me.Controls.Add(Me.editTOTALCHARGES)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAccounts3"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "قائمة الدخل"
        CType(Me.EgyDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
