<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomers1
    Inherits RECORDSSCREEN

    ''' <summary>
    ''' The record's boxes, FIELDS(i) for column CMS(i + 1), each with its caption to the right.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        FIELDSBUILD(New String() {"مسلسل", "العميل", "العنوان", "المسئول", "الوظيفة", "التليفون", "الفاكس", "الموبايل", "البريد الالكترونى", "رصيد العميل"}, "RTTTTTTTTR", 10, 504, 130, 256, 0)
        BUTTONSBUILD(224, 251, 282, 320, 368, 642)
        '
        'frmCustomers1
        '
        Me.Name = "frmCustomers1"
        Me.Text = "بيانات العملاء"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
