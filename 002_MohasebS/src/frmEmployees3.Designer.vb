<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployees3
    Inherits RECORDSSCREEN

    Friend WithEvents COMBOMONTHSEARCH As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PRINTBUTTON As PinkieControls.ButtonXP

    ''' <summary>
    ''' The record's boxes, FIELDS(i) for column EXW(i + 1), each with its caption to the right, in
    ''' two columns of five: the employee (EXW2) and the month (EXW3) are combo boxes, the times in
    ''' and out (EXW4, EXW5) date and time pickers. Below them the print's month and employee.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim MONTHS() As Object = {"يناير", "فبراير", "مارس", "ابريل", "مايو", "يونية", "يوليو", "اغسطس", "سبتمبر", "اكتوبر", "نوفمبر", "ديسمبر"}
        Dim LBL As System.Windows.Forms.Label
        Me.SuspendLayout()
        FIELDSBUILD(New String() {"مسلسل", "الموظف", "شهر", "وقت الحضور", "وقت الانصراف", "ساعات العمل الاساسية", "ساعات الاضافى", "اسم المستخدم", "اسم المراجع", "تاريخ المراجعة"}, "RCCHHTRRRR", 5, 734, 150, 180, 338)
        CType(Me.FIELDS(2), System.Windows.Forms.ComboBox).Items.AddRange(MONTHS)
        '
        'COMBOMONTHSEARCH, ComboBox1, PRINTBUTTON
        '
        LBL = New System.Windows.Forms.Label
        LBL.Location = New System.Drawing.Point(734, 176)
        LBL.Size = New System.Drawing.Size(150, 26)
        LBL.Text = "شهر"
        Me.Controls.Add(LBL)
        Me.COMBOMONTHSEARCH = New System.Windows.Forms.ComboBox
        Me.COMBOMONTHSEARCH.Location = New System.Drawing.Point(554, 176)
        Me.COMBOMONTHSEARCH.Size = New System.Drawing.Size(180, 26)
        Me.COMBOMONTHSEARCH.Items.AddRange(MONTHS)
        Me.Controls.Add(Me.COMBOMONTHSEARCH)
        LBL = New System.Windows.Forms.Label
        LBL.Location = New System.Drawing.Point(396, 176)
        LBL.Size = New System.Drawing.Size(150, 26)
        LBL.Text = "الموظف"
        Me.Controls.Add(LBL)
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox1.Location = New System.Drawing.Point(216, 176)
        Me.ComboBox1.Size = New System.Drawing.Size(180, 26)
        Me.Controls.Add(Me.ComboBox1)
        Me.PRINTBUTTON = NEWBUTTON("طباعة", 8, 176, 120)
        BUTTONSBUILD(200, 128, 144, 214, 440, 892)
        '
        'frmEmployees3
        '
        Me.Name = "frmEmployees3"
        Me.Text = "الاضافى"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
