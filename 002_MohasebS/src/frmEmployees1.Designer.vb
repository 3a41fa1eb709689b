<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployees1
    Inherits RECORDSSCREEN

    ''' <summary>
    ''' The record's boxes, FIELDS(i) for column EMP(i + 1), each with its caption to the right, in
    ''' two columns of ten; the three dates (EMP4, EMP10, EMP11) are date pickers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        FIELDSBUILD(New String() {"مسلسل", "الموظف", "الجنسية", "تاريخ الميلاد", "الحالة الاجتماعية", "العنوان", "التليفون", "المؤهل", "الادارة", "تاريخ بدء العمل", "تاريخ ترك العمل", "الوظيفة", "الرقم التأمينى", "الموقف من التجنيد", "رصيد اجازات سابق", "اجازات السنة", "اجمالى الاجازات", "ايام الغياب", "اجازات بالخصم", "اجازات بدون مرتب"}, "RTTDTTTTTDDTTTTTTTTT", 10, 734, 150, 180, 338)
        BUTTONSBUILD(200, 258, 282, 320, 440, 892)
        '
        'frmEmployees1
        '
        Me.Name = "frmEmployees1"
        Me.Text = "بيانات الموظفين"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
