<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployees4
    Inherits RECORDSSCREEN

    ''' <summary>
    ''' The record's boxes, FIELDS(i) for column SAL(i + 1), each with its caption to the right, in
    ''' three columns of nine; the employee (SAL2) and the month (SAL3) are combo boxes, the computed
    ''' amounts read only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        FIELDSBUILD(New String() {"مسلسل", "الموظف", "الشهر", "المرتب الاساسى", "نسبة العلاوة", "قيمة العلاوة", "نسبة الحافز", "قيمة الحافز", "ساعات الاضافى", "قيمة الاضافى", "مكافأة", "بدل طبيعة عمل", "بدل نقل", "بدل سكن", "اضافات آخرى", "الاجر المتغير", "التأمينات", "ضريبة كسب عمل", "سلفة", "خصومات الجزاءات", "خصومات الغياب", "خصومات التاخير", "خصومات آخرى", "صافى المرتب", "اسم المستخدم", "اسم المراجع", "تاريخ المراجعة"}, "RCCTTRTRTRTTTTTRRTTTTTTRRRR", 9, 836, 120, 130, 256)
        CType(Me.FIELDS(2), System.Windows.Forms.ComboBox).Items.AddRange(New Object() {"يناير", "فبراير", "مارس", "ابريل", "مايو", "يونية", "يوليو", "اغسطس", "سبتمبر", "اكتوبر", "نوفمبر", "ديسمبر"})
        BUTTONSBUILD(180, 232, 248, 286, 440, 964)
        '
        'frmEmployees4
        '
        Me.Name = "frmEmployees4"
        Me.Text = "المرتبات"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
