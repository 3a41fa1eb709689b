<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBanks3
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents LITM2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LITM3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents LITM4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LITM5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LITM6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LITM7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LITM8 As System.Windows.Forms.DataGridViewTextBoxColumn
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
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBanks3))
        Me.lblCODE = New System.Windows.Forms.Label
        Me.lblLOCBANKNAME = New System.Windows.Forms.Label
        Me.lblLOCCHARGEBANK = New System.Windows.Forms.Label
        Me.lblLOCCHARGECUSTOMS = New System.Windows.Forms.Label
        Me.lblLOCCHARGESENDDOCUMENTS = New System.Windows.Forms.Label
        Me.lblLOCCHARGETRANSPORT = New System.Windows.Forms.Label
        Me.lblLOCCOMINDSTAX = New System.Windows.Forms.Label
        Me.lblLOCCURRENCY = New System.Windows.Forms.Label
        Me.lblLOCDATE = New System.Windows.Forms.Label
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.TEXT3 = New System.Windows.Forms.TextBox
        Me.TEXT5 = New System.Windows.Forms.TextBox
        Me.TEXT9 = New System.Windows.Forms.TextBox
        Me.TEXT10 = New System.Windows.Forms.TextBox
        Me.TEXT11 = New System.Windows.Forms.TextBox
        Me.TEXT12 = New System.Windows.Forms.TextBox
        Me.TEXT16 = New System.Windows.Forms.TextBox
        Me.TEXT7 = New System.Windows.Forms.TextBox
        Me.lblLOCENVIRONMENT = New System.Windows.Forms.Label
        Me.lblLOCNUMBER = New System.Windows.Forms.Label
        Me.lblLOCOTHERCHARGE = New System.Windows.Forms.Label
        Me.lblLOCSALESTAX = New System.Windows.Forms.Label
        Me.lblLOCSUMTOTAL = New System.Windows.Forms.Label
        Me.lblLOCTOTAL = New System.Windows.Forms.Label
        Me.lblLOCVALUEEGYPTION = New System.Windows.Forms.Label
        Me.lblSUBTOTAL = New System.Windows.Forms.Label
        Me.lblVENDERNAME = New System.Windows.Forms.Label
        Me.TEXT13 = New System.Windows.Forms.TextBox
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.TEXT14 = New System.Windows.Forms.TextBox
        Me.TEXT15 = New System.Windows.Forms.TextBox
        Me.TEXT18 = New System.Windows.Forms.TextBox
        Me.TEXT4 = New System.Windows.Forms.TextBox
        Me.TEXT19 = New System.Windows.Forms.TextBox
        Me.TEXT20 = New System.Windows.Forms.TextBox
        Me.TEXT17 = New System.Windows.Forms.TextBox
        Me.TEXT8 = New System.Windows.Forms.TextBox
        Me.TEXT6 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.DATETIMEPICKER = New System.Windows.Forms.DateTimePicker
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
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
        Me.SAVEBUTTON = New System.Windows.Forms.Button
        Me.ADDBUTTON = New System.Windows.Forms.Button
        Me.EDITBUTTON = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.LITM2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LITM3 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.LITM4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LITM5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LITM6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LITM7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LITM8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCODE
        '
        Me.lblCODE.AutoSize = True
        Me.lblCODE.BackColor = System.Drawing.Color.Transparent
        Me.lblCODE.ForeColor = System.Drawing.Color.Black
        Me.lblCODE.Location = New System.Drawing.Point(735, 7)
        Me.lblCODE.Name = "lblCODE"
        Me.lblCODE.Size = New System.Drawing.Size(47, 19)
        Me.lblCODE.TabIndex = 3
        Me.lblCODE.Text = "مسلسل"
        '
        'lblLOCBANKNAME
        '
        Me.lblLOCBANKNAME.AutoSize = True
        Me.lblLOCBANKNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCBANKNAME.ForeColor = System.Drawing.Color.Black
        Me.lblLOCBANKNAME.Location = New System.Drawing.Point(372, 34)
        Me.lblLOCBANKNAME.Name = "lblLOCBANKNAME"
        Me.lblLOCBANKNAME.Size = New System.Drawing.Size(34, 19)
        Me.lblLOCBANKNAME.TabIndex = 6
        Me.lblLOCBANKNAME.Text = "البنك"
        '
        'lblLOCCHARGEBANK
        '
        Me.lblLOCCHARGEBANK.AutoSize = True
        Me.lblLOCCHARGEBANK.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCCHARGEBANK.ForeColor = System.Drawing.Color.Black
        Me.lblLOCCHARGEBANK.Location = New System.Drawing.Point(698, 333)
        Me.lblLOCCHARGEBANK.Name = "lblLOCCHARGEBANK"
        Me.lblLOCCHARGEBANK.Size = New System.Drawing.Size(84, 19)
        Me.lblLOCCHARGEBANK.TabIndex = 8
        Me.lblLOCCHARGEBANK.Text = "مصاريف البنك"
        '
        'lblLOCCHARGECUSTOMS
        '
        Me.lblLOCCHARGECUSTOMS.AutoSize = True
        Me.lblLOCCHARGECUSTOMS.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCCHARGECUSTOMS.ForeColor = System.Drawing.Color.Black
        Me.lblLOCCHARGECUSTOMS.Location = New System.Drawing.Point(680, 359)
        Me.lblLOCCHARGECUSTOMS.Name = "lblLOCCHARGECUSTOMS"
        Me.lblLOCCHARGECUSTOMS.Size = New System.Drawing.Size(102, 19)
        Me.lblLOCCHARGECUSTOMS.TabIndex = 9
        Me.lblLOCCHARGECUSTOMS.Text = "مصاريف الجمارك"
        '
        'lblLOCCHARGESENDDOCUMENTS
        '
        Me.lblLOCCHARGESENDDOCUMENTS.AutoSize = True
        Me.lblLOCCHARGESENDDOCUMENTS.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCCHARGESENDDOCUMENTS.ForeColor = System.Drawing.Color.Black
        Me.lblLOCCHARGESENDDOCUMENTS.Location = New System.Drawing.Point(635, 385)
        Me.lblLOCCHARGESENDDOCUMENTS.Name = "lblLOCCHARGESENDDOCUMENTS"
        Me.lblLOCCHARGESENDDOCUMENTS.Size = New System.Drawing.Size(147, 19)
        Me.lblLOCCHARGESENDDOCUMENTS.TabIndex = 10
        Me.lblLOCCHARGESENDDOCUMENTS.Text = "مصاريف ارسال المستندات"
        '
        'lblLOCCHARGETRANSPORT
        '
        Me.lblLOCCHARGETRANSPORT.AutoSize = True
        Me.lblLOCCHARGETRANSPORT.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCCHARGETRANSPORT.ForeColor = System.Drawing.Color.Black
        Me.lblLOCCHARGETRANSPORT.Location = New System.Drawing.Point(699, 411)
        Me.lblLOCCHARGETRANSPORT.Name = "lblLOCCHARGETRANSPORT"
        Me.lblLOCCHARGETRANSPORT.Size = New System.Drawing.Size(83, 19)
        Me.lblLOCCHARGETRANSPORT.TabIndex = 11
        Me.lblLOCCHARGETRANSPORT.Text = "مصاريف النقل"
        '
        'lblLOCCOMINDSTAX
        '
        Me.lblLOCCOMINDSTAX.AutoSize = True
        Me.lblLOCCOMINDSTAX.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCCOMINDSTAX.ForeColor = System.Drawing.Color.Black
        Me.lblLOCCOMINDSTAX.Location = New System.Drawing.Point(313, 333)
        Me.lblLOCCOMINDSTAX.Name = "lblLOCCOMINDSTAX"
        Me.lblLOCCOMINDSTAX.Size = New System.Drawing.Size(69, 19)
        Me.lblLOCCOMINDSTAX.TabIndex = 12
        Me.lblLOCCOMINDSTAX.Text = "ض ا ت ص"
        '
        'lblLOCCURRENCY
        '
        Me.lblLOCCURRENCY.AutoSize = True
        Me.lblLOCCURRENCY.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCCURRENCY.ForeColor = System.Drawing.Color.Black
        Me.lblLOCCURRENCY.Location = New System.Drawing.Point(741, 87)
        Me.lblLOCCURRENCY.Name = "lblLOCCURRENCY"
        Me.lblLOCCURRENCY.Size = New System.Drawing.Size(41, 19)
        Me.lblLOCCURRENCY.TabIndex = 13
        Me.lblLOCCURRENCY.Text = "العملة"
        '
        'lblLOCDATE
        '
        Me.lblLOCDATE.AutoSize = True
        Me.lblLOCDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCDATE.ForeColor = System.Drawing.Color.Black
        Me.lblLOCDATE.Location = New System.Drawing.Point(737, 61)
        Me.lblLOCDATE.Name = "lblLOCDATE"
        Me.lblLOCDATE.Size = New System.Drawing.Size(45, 19)
        Me.lblLOCDATE.TabIndex = 15
        Me.lblLOCDATE.Text = "التاريخ"
        '
        'TEXT1
        '
        Me.TEXT1.Enabled = False
        Me.TEXT1.ForeColor = System.Drawing.Color.Black
        Me.TEXT1.Location = New System.Drawing.Point(436, 5)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(256, 26)
        Me.TEXT1.TabIndex = 0
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT3
        '
        Me.TEXT3.ForeColor = System.Drawing.Color.Black
        Me.TEXT3.Location = New System.Drawing.Point(12, 58)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.Size = New System.Drawing.Size(288, 26)
        Me.TEXT3.TabIndex = 6
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT5
        '
        Me.TEXT5.ForeColor = System.Drawing.Color.Black
        Me.TEXT5.Location = New System.Drawing.Point(12, 110)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.Size = New System.Drawing.Size(288, 26)
        Me.TEXT5.TabIndex = 8
        Me.TEXT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT9
        '
        Me.TEXT9.ForeColor = System.Drawing.Color.Black
        Me.TEXT9.Location = New System.Drawing.Point(407, 330)
        Me.TEXT9.Name = "TEXT9"
        Me.TEXT9.Size = New System.Drawing.Size(224, 26)
        Me.TEXT9.TabIndex = 13
        Me.TEXT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT10
        '
        Me.TEXT10.ForeColor = System.Drawing.Color.Black
        Me.TEXT10.Location = New System.Drawing.Point(407, 356)
        Me.TEXT10.Name = "TEXT10"
        Me.TEXT10.Size = New System.Drawing.Size(224, 26)
        Me.TEXT10.TabIndex = 14
        Me.TEXT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT11
        '
        Me.TEXT11.ForeColor = System.Drawing.Color.Black
        Me.TEXT11.Location = New System.Drawing.Point(407, 382)
        Me.TEXT11.Name = "TEXT11"
        Me.TEXT11.Size = New System.Drawing.Size(224, 26)
        Me.TEXT11.TabIndex = 15
        Me.TEXT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT12
        '
        Me.TEXT12.ForeColor = System.Drawing.Color.Black
        Me.TEXT12.Location = New System.Drawing.Point(407, 408)
        Me.TEXT12.Name = "TEXT12"
        Me.TEXT12.Size = New System.Drawing.Size(224, 26)
        Me.TEXT12.TabIndex = 16
        Me.TEXT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT16
        '
        Me.TEXT16.Enabled = False
        Me.TEXT16.ForeColor = System.Drawing.Color.Black
        Me.TEXT16.Location = New System.Drawing.Point(12, 330)
        Me.TEXT16.Name = "TEXT16"
        Me.TEXT16.Size = New System.Drawing.Size(176, 26)
        Me.TEXT16.TabIndex = 20
        Me.TEXT16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT7
        '
        Me.TEXT7.ForeColor = System.Drawing.Color.Black
        Me.TEXT7.Location = New System.Drawing.Point(583, 304)
        Me.TEXT7.Name = "TEXT7"
        Me.TEXT7.Size = New System.Drawing.Size(48, 26)
        Me.TEXT7.TabIndex = 11
        Me.TEXT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOCENVIRONMENT
        '
        Me.lblLOCENVIRONMENT.AutoSize = True
        Me.lblLOCENVIRONMENT.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCENVIRONMENT.ForeColor = System.Drawing.Color.Black
        Me.lblLOCENVIRONMENT.Location = New System.Drawing.Point(296, 281)
        Me.lblLOCENVIRONMENT.Name = "lblLOCENVIRONMENT"
        Me.lblLOCENVIRONMENT.Size = New System.Drawing.Size(86, 19)
        Me.lblLOCENVIRONMENT.TabIndex = 29
        Me.lblLOCENVIRONMENT.Text = "مصاريف البيئة"
        '
        'lblLOCNUMBER
        '
        Me.lblLOCNUMBER.AutoSize = True
        Me.lblLOCNUMBER.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCNUMBER.ForeColor = System.Drawing.Color.Black
        Me.lblLOCNUMBER.Location = New System.Drawing.Point(710, 34)
        Me.lblLOCNUMBER.Name = "lblLOCNUMBER"
        Me.lblLOCNUMBER.Size = New System.Drawing.Size(72, 19)
        Me.lblLOCNUMBER.TabIndex = 30
        Me.lblLOCNUMBER.Text = "رقم الاعتماد"
        '
        'lblLOCOTHERCHARGE
        '
        Me.lblLOCOTHERCHARGE.AutoSize = True
        Me.lblLOCOTHERCHARGE.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCOTHERCHARGE.ForeColor = System.Drawing.Color.Black
        Me.lblLOCOTHERCHARGE.Location = New System.Drawing.Point(294, 307)
        Me.lblLOCOTHERCHARGE.Name = "lblLOCOTHERCHARGE"
        Me.lblLOCOTHERCHARGE.Size = New System.Drawing.Size(88, 19)
        Me.lblLOCOTHERCHARGE.TabIndex = 31
        Me.lblLOCOTHERCHARGE.Text = "مصاريف آخرى"
        '
        'lblLOCSALESTAX
        '
        Me.lblLOCSALESTAX.AutoSize = True
        Me.lblLOCSALESTAX.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCSALESTAX.ForeColor = System.Drawing.Color.Black
        Me.lblLOCSALESTAX.Location = New System.Drawing.Point(309, 385)
        Me.lblLOCSALESTAX.Name = "lblLOCSALESTAX"
        Me.lblLOCSALESTAX.Size = New System.Drawing.Size(73, 19)
        Me.lblLOCSALESTAX.TabIndex = 36
        Me.lblLOCSALESTAX.Text = "ض المبيعات"
        '
        'lblLOCSUMTOTAL
        '
        Me.lblLOCSUMTOTAL.AutoSize = True
        Me.lblLOCSUMTOTAL.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCSUMTOTAL.ForeColor = System.Drawing.Color.Black
        Me.lblLOCSUMTOTAL.Location = New System.Drawing.Point(266, 411)
        Me.lblLOCSUMTOTAL.Name = "lblLOCSUMTOTAL"
        Me.lblLOCSUMTOTAL.Size = New System.Drawing.Size(116, 19)
        Me.lblLOCSUMTOTAL.TabIndex = 37
        Me.lblLOCSUMTOTAL.Text = "الاجمالى شامل ض م"
        '
        'lblLOCTOTAL
        '
        Me.lblLOCTOTAL.AutoSize = True
        Me.lblLOCTOTAL.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCTOTAL.ForeColor = System.Drawing.Color.Black
        Me.lblLOCTOTAL.Location = New System.Drawing.Point(269, 359)
        Me.lblLOCTOTAL.Name = "lblLOCTOTAL"
        Me.lblLOCTOTAL.Size = New System.Drawing.Size(113, 19)
        Me.lblLOCTOTAL.TabIndex = 38
        Me.lblLOCTOTAL.Text = "الاجمالى بدون ض م"
        '
        'lblLOCVALUEEGYPTION
        '
        Me.lblLOCVALUEEGYPTION.AutoSize = True
        Me.lblLOCVALUEEGYPTION.BackColor = System.Drawing.Color.Transparent
        Me.lblLOCVALUEEGYPTION.ForeColor = System.Drawing.Color.Black
        Me.lblLOCVALUEEGYPTION.Location = New System.Drawing.Point(690, 307)
        Me.lblLOCVALUEEGYPTION.Name = "lblLOCVALUEEGYPTION"
        Me.lblLOCVALUEEGYPTION.Size = New System.Drawing.Size(92, 19)
        Me.lblLOCVALUEEGYPTION.TabIndex = 39
        Me.lblLOCVALUEEGYPTION.Text = "القيمة بالمصرى"
        '
        'lblSUBTOTAL
        '
        Me.lblSUBTOTAL.AutoSize = True
        Me.lblSUBTOTAL.BackColor = System.Drawing.Color.Transparent
        Me.lblSUBTOTAL.ForeColor = System.Drawing.Color.Black
        Me.lblSUBTOTAL.Location = New System.Drawing.Point(689, 281)
        Me.lblSUBTOTAL.Name = "lblSUBTOTAL"
        Me.lblSUBTOTAL.Size = New System.Drawing.Size(93, 19)
        Me.lblSUBTOTAL.TabIndex = 40
        Me.lblSUBTOTAL.Text = "اجمالى الاصناف"
        '
        'lblVENDERNAME
        '
        Me.lblVENDERNAME.AutoSize = True
        Me.lblVENDERNAME.BackColor = System.Drawing.Color.Transparent
        Me.lblVENDERNAME.ForeColor = System.Drawing.Color.Black
        Me.lblVENDERNAME.Location = New System.Drawing.Point(363, 7)
        Me.lblVENDERNAME.Name = "lblVENDERNAME"
        Me.lblVENDERNAME.Size = New System.Drawing.Size(43, 19)
        Me.lblVENDERNAME.TabIndex = 41
        Me.lblVENDERNAME.Text = "المورد"
        '
        'TEXT13
        '
        Me.TEXT13.ForeColor = System.Drawing.Color.Black
        Me.TEXT13.Location = New System.Drawing.Point(12, 278)
        Me.TEXT13.Name = "TEXT13"
        Me.TEXT13.Size = New System.Drawing.Size(224, 26)
        Me.TEXT13.TabIndex = 17
        Me.TEXT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT2
        '
        Me.TEXT2.ForeColor = System.Drawing.Color.Black
        Me.TEXT2.Location = New System.Drawing.Point(436, 31)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.Size = New System.Drawing.Size(256, 26)
        Me.TEXT2.TabIndex = 1
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT14
        '
        Me.TEXT14.ForeColor = System.Drawing.Color.Black
        Me.TEXT14.Location = New System.Drawing.Point(12, 304)
        Me.TEXT14.Name = "TEXT14"
        Me.TEXT14.Size = New System.Drawing.Size(224, 26)
        Me.TEXT14.TabIndex = 18
        Me.TEXT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT15
        '
        Me.TEXT15.ForeColor = System.Drawing.Color.Black
        Me.TEXT15.Location = New System.Drawing.Point(188, 330)
        Me.TEXT15.Name = "TEXT15"
        Me.TEXT15.Size = New System.Drawing.Size(48, 26)
        Me.TEXT15.TabIndex = 19
        Me.TEXT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT18
        '
        Me.TEXT18.ForeColor = System.Drawing.Color.Black
        Me.TEXT18.Location = New System.Drawing.Point(188, 382)
        Me.TEXT18.Name = "TEXT18"
        Me.TEXT18.Size = New System.Drawing.Size(48, 26)
        Me.TEXT18.TabIndex = 22
        Me.TEXT18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT4
        '
        Me.TEXT4.ForeColor = System.Drawing.Color.Black
        Me.TEXT4.Location = New System.Drawing.Point(12, 84)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.Size = New System.Drawing.Size(288, 26)
        Me.TEXT4.TabIndex = 7
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT19
        '
        Me.TEXT19.Enabled = False
        Me.TEXT19.ForeColor = System.Drawing.Color.Black
        Me.TEXT19.Location = New System.Drawing.Point(12, 382)
        Me.TEXT19.Name = "TEXT19"
        Me.TEXT19.Size = New System.Drawing.Size(176, 26)
        Me.TEXT19.TabIndex = 23
        Me.TEXT19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT20
        '
        Me.TEXT20.Enabled = False
        Me.TEXT20.ForeColor = System.Drawing.Color.Black
        Me.TEXT20.Location = New System.Drawing.Point(12, 408)
        Me.TEXT20.Name = "TEXT20"
        Me.TEXT20.Size = New System.Drawing.Size(224, 26)
        Me.TEXT20.TabIndex = 24
        Me.TEXT20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT17
        '
        Me.TEXT17.Enabled = False
        Me.TEXT17.ForeColor = System.Drawing.Color.Black
        Me.TEXT17.Location = New System.Drawing.Point(12, 356)
        Me.TEXT17.Name = "TEXT17"
        Me.TEXT17.Size = New System.Drawing.Size(224, 26)
        Me.TEXT17.TabIndex = 21
        Me.TEXT17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT8
        '
        Me.TEXT8.Enabled = False
        Me.TEXT8.ForeColor = System.Drawing.Color.Black
        Me.TEXT8.Location = New System.Drawing.Point(407, 304)
        Me.TEXT8.Name = "TEXT8"
        Me.TEXT8.Size = New System.Drawing.Size(176, 26)
        Me.TEXT8.TabIndex = 12
        Me.TEXT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT6
        '
        Me.TEXT6.Enabled = False
        Me.TEXT6.ForeColor = System.Drawing.Color.Black
        Me.TEXT6.Location = New System.Drawing.Point(407, 278)
        Me.TEXT6.Name = "TEXT6"
        Me.TEXT6.Size = New System.Drawing.Size(224, 26)
        Me.TEXT6.TabIndex = 10
        Me.TEXT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(335, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 19)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "رقم الفاتورة"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(335, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 19)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "عنوان البنك"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(331, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 19)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "رقم البوليسة"
        '
        'DATETIMEPICKER
        '
        Me.DATETIMEPICKER.Checked = False
        Me.DATETIMEPICKER.CustomFormat = "yyyy/MM/dd"
        Me.DATETIMEPICKER.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DATETIMEPICKER.Location = New System.Drawing.Point(436, 57)
        Me.DATETIMEPICKER.Name = "DATETIMEPICKER"
        Me.DATETIMEPICKER.Size = New System.Drawing.Size(256, 26)
        Me.DATETIMEPICKER.TabIndex = 2
        '
        'ComboBox1
        '
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.Items.AddRange(New Object() {"دولار امريكى", "جنية استرلينى", "يورو", "ريال سعودى", " جنية مصرى", "درهم اماراتى", "دينار كويتى", "ليرة لبنانى"})
        Me.ComboBox1.Location = New System.Drawing.Point(436, 83)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(256, 27)
        Me.ComboBox1.TabIndex = 3
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(12, 31)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(288, 27)
        Me.ComboBox3.TabIndex = 5
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(12, 4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(288, 27)
        Me.ComboBox2.TabIndex = 4
        '
        'TEXT23
        '
        Me.TEXT23.Enabled = False
        Me.TEXT23.ForeColor = System.Drawing.Color.Black
        Me.TEXT23.Location = New System.Drawing.Point(407, 492)
        Me.TEXT23.Name = "TEXT23"
        Me.TEXT23.Size = New System.Drawing.Size(248, 26)
        Me.TEXT23.TabIndex = 27
        Me.TEXT23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT22
        '
        Me.TEXT22.Enabled = False
        Me.TEXT22.ForeColor = System.Drawing.Color.Black
        Me.TEXT22.Location = New System.Drawing.Point(407, 466)
        Me.TEXT22.Name = "TEXT22"
        Me.TEXT22.Size = New System.Drawing.Size(248, 26)
        Me.TEXT22.TabIndex = 26
        Me.TEXT22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT21
        '
        Me.TEXT21.Enabled = False
        Me.TEXT21.ForeColor = System.Drawing.Color.Black
        Me.TEXT21.Location = New System.Drawing.Point(407, 440)
        Me.TEXT21.Name = "TEXT21"
        Me.TEXT21.Size = New System.Drawing.Size(248, 26)
        Me.TEXT21.TabIndex = 25
        Me.TEXT21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(707, 469)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 19)
        Me.Label8.TabIndex = 256
        Me.Label8.Text = "اسم المراجع"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(694, 495)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 19)
        Me.Label7.TabIndex = 255
        Me.Label7.Text = "تاريخ المراجعة"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(701, 443)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 19)
        Me.Label6.TabIndex = 254
        Me.Label6.Text = "اسم المستخدم"
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.ForeColor = System.Drawing.Color.Black
        Me.RECORDSLABEL.Location = New System.Drawing.Point(92, 443)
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
        Me.LASTBUTTON.Location = New System.Drawing.Point(12, 443)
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
        Me.PREVIOUSBUTTON.Location = New System.Drawing.Point(268, 443)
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
        Me.NEXTBUTTON.Location = New System.Drawing.Point(52, 443)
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
        Me.FIRSTBUTTON.Location = New System.Drawing.Point(308, 443)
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
        Me.REVIEWERBUTTON.Location = New System.Drawing.Point(11, 482)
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
        Me.DELETEBUTTON.Location = New System.Drawing.Point(83, 482)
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
        Me.SAVEBUTTON.Location = New System.Drawing.Point(227, 482)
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
        Me.ADDBUTTON.Location = New System.Drawing.Point(299, 482)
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
        Me.EDITBUTTON.Location = New System.Drawing.Point(155, 482)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Size = New System.Drawing.Size(72, 32)
        Me.EDITBUTTON.TabIndex = 318
        Me.EDITBUTTON.Text = "تعديل"
        Me.EDITBUTTON.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LITM2, Me.LITM3, Me.LITM4, Me.LITM5, Me.LITM6, Me.LITM7, Me.LITM8, Me.Column1, Me.Column2})
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle66.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle66.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle66.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle66.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle66
        Me.DataGridView1.Location = New System.Drawing.Point(12, 142)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(766, 130)
        Me.DataGridView1.TabIndex = 319
        '
        'LITM2
        '
        Me.LITM2.DataPropertyName = "LITM2"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LITM2.DefaultCellStyle = DataGridViewCellStyle57
        Me.LITM2.HeaderText = "مسلسل"
        Me.LITM2.Name = "LITM2"
        '
        'LITM3
        '
        Me.LITM3.DataPropertyName = "LITM3"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LITM3.DefaultCellStyle = DataGridViewCellStyle58
        Me.LITM3.HeaderText = "الصنف"
        Me.LITM3.Name = "LITM3"
        Me.LITM3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LITM3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.LITM3.Width = 250
        '
        'LITM4
        '
        Me.LITM4.DataPropertyName = "LITM4"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LITM4.DefaultCellStyle = DataGridViewCellStyle59
        Me.LITM4.HeaderText = "كود الصنف"
        Me.LITM4.Name = "LITM4"
        '
        'LITM5
        '
        Me.LITM5.DataPropertyName = "LITM5"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle60.Format = "N2"
        DataGridViewCellStyle60.NullValue = "0"
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LITM5.DefaultCellStyle = DataGridViewCellStyle60
        Me.LITM5.HeaderText = "السعر"
        Me.LITM5.Name = "LITM5"
        '
        'LITM6
        '
        Me.LITM6.DataPropertyName = "LITM6"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle61.Format = "N3"
        DataGridViewCellStyle61.NullValue = "0"
        DataGridViewCellStyle61.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle61.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LITM6.DefaultCellStyle = DataGridViewCellStyle61
        Me.LITM6.HeaderText = "الكمية"
        Me.LITM6.Name = "LITM6"
        '
        'LITM7
        '
        Me.LITM7.DataPropertyName = "LITM7"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle62.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle62.Format = "N2"
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LITM7.DefaultCellStyle = DataGridViewCellStyle62
        Me.LITM7.HeaderText = "الخصم"
        Me.LITM7.Name = "LITM7"
        Me.LITM7.Width = 50
        '
        'LITM8
        '
        Me.LITM8.DataPropertyName = "LITM8"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle63.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle63.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle63.Format = "N2"
        DataGridViewCellStyle63.NullValue = "0"
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LITM8.DefaultCellStyle = DataGridViewCellStyle63
        Me.LITM8.HeaderText = "القيمة"
        Me.LITM8.Name = "LITM8"
        Me.LITM8.ReadOnly = True
        Me.LITM8.Width = 150
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "LITM1"
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.Visible = False
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "LOC2"
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.Visible = False
        '
        'frmBanks3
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
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.TEXT9)
        Me.Controls.Add(Me.TEXT10)
        Me.Controls.Add(Me.TEXT11)
        Me.Controls.Add(Me.TEXT12)
        Me.Controls.Add(Me.TEXT16)
        Me.Controls.Add(Me.TEXT7)
        Me.Controls.Add(Me.TEXT13)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.TEXT14)
        Me.Controls.Add(Me.TEXT15)
        Me.Controls.Add(Me.TEXT18)
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.TEXT19)
        Me.Controls.Add(Me.TEXT20)
        Me.Controls.Add(Me.TEXT17)
        Me.Controls.Add(Me.TEXT8)
        Me.Controls.Add(Me.TEXT6)
        Me.Controls.Add(Me.DATETIMEPICKER)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lblCODE)
        Me.Controls.Add(Me.lblLOCBANKNAME)
        Me.Controls.Add(Me.lblLOCCHARGEBANK)
        Me.Controls.Add(Me.lblLOCCHARGECUSTOMS)
        Me.Controls.Add(Me.lblLOCCHARGESENDDOCUMENTS)
        Me.Controls.Add(Me.lblLOCCHARGETRANSPORT)
        Me.Controls.Add(Me.lblLOCCOMINDSTAX)
        Me.Controls.Add(Me.lblLOCCURRENCY)
        Me.Controls.Add(Me.lblLOCDATE)
        Me.Controls.Add(Me.lblLOCENVIRONMENT)
        Me.Controls.Add(Me.lblLOCNUMBER)
        Me.Controls.Add(Me.lblLOCOTHERCHARGE)
        Me.Controls.Add(Me.lblLOCSALESTAX)
        Me.Controls.Add(Me.lblLOCSUMTOTAL)
        Me.Controls.Add(Me.lblLOCTOTAL)
        Me.Controls.Add(Me.lblLOCVALUEEGYPTION)
        Me.Controls.Add(Me.lblSUBTOTAL)
        Me.Controls.Add(Me.lblVENDERNAME)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmBanks3"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بيانات الاعتمادات"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblLOCBANKNAME As System.Windows.Forms.Label
    Friend WithEvents lblLOCCHARGEBANK As System.Windows.Forms.Label
    Friend WithEvents lblLOCCHARGECUSTOMS As System.Windows.Forms.Label
    Friend WithEvents lblLOCCHARGESENDDOCUMENTS As System.Windows.Forms.Label
    Friend WithEvents lblLOCCHARGETRANSPORT As System.Windows.Forms.Label
    Friend WithEvents lblLOCCOMINDSTAX As System.Windows.Forms.Label
    Friend WithEvents lblLOCCURRENCY As System.Windows.Forms.Label
    Friend WithEvents lblLOCDATE As System.Windows.Forms.Label
    Friend WithEvents lblLOCENVIRONMENT As System.Windows.Forms.Label
    Friend WithEvents lblLOCNUMBER As System.Windows.Forms.Label
    Friend WithEvents lblLOCOTHERCHARGE As System.Windows.Forms.Label
    Friend WithEvents lblLOCSALESTAX As System.Windows.Forms.Label
    Friend WithEvents lblLOCSUMTOTAL As System.Windows.Forms.Label
    Friend WithEvents lblLOCTOTAL As System.Windows.Forms.Label
    Friend WithEvents lblLOCVALUEEGYPTION As System.Windows.Forms.Label
    Friend WithEvents lblSUBTOTAL As System.Windows.Forms.Label
    Friend WithEvents lblVENDERNAME As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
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
    Friend WithEvents TEXT5 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT4 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT9 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT10 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT11 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT12 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT16 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT7 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT13 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT14 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT15 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT18 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT19 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT20 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT17 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT8 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT6 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT23 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT22 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT21 As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPICKER As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents EDITBUTTON As System.Windows.Forms.Button
End Class
