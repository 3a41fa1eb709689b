Partial Class frmEmployees1
    Inherits RECORDSSCREEN

    ''' <summary>
    ''' The record's boxes, FIELDS(i) bound to EMPLOYEES column COLUMNS(i), each with its caption
    ''' to the right, in two columns of ten.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim COLUMNS() As String = {"OFFICERCODE", "OFFICERNAME", "OFFICERNATION", "OFFICERBIRTH", "OFFICERSOCIAL", "OFFICERADDRESS", "OFFICERPHONE", "OFFICERCRTIFICATE", "OFFICERDEPARTMENT", "OFFICERWORKBEGIN", "OFFICERWORKFINISH", "OFFICERPOSITION", "OFFICERINSURANCE", "OFFICERWAR", "OFFICERHPREVIOUS", "OFFICERHYEAR", "OFFICERHTOTAL", "OFFICERHABSENCE", "OFFICERHDISCOUNT", "OFFICERHWITHOUTSALARY"}
        Dim CAPTIONS() As String = {"مسلسل", "الموظف", "الجنسية", "تاريخ الميلاد", "الحالة الاجتماعية", "العنوان", "التليفون", "المؤهل", "الادارة", "تاريخ بدء العمل", "تاريخ ترك العمل", "الوظيفة", "الرقم التأمينى", "الموقف من التجنيد", "رصيد اجازات سابق", "اجازات السنة", "اجمالى الاجازات", "ايام الغياب", "اجازات بالخصم", "اجازات بدون مرتب"}
        Me.SuspendLayout()
        FIELDSBUILD(COLUMNS, CAPTIONS, 20, 10, 526, 150, 180)
        BUTTONSBUILD(280, 684)
        '
        'frmEmployees1
        '
        Me.Name = "frmEmployees1"
        Me.Text = "بيانات الموظفين"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
