Partial Class frmCustomers1
    Inherits RECORDSSCREEN

    ''' <summary>
    ''' The record's boxes, FIELDS(i) bound to CUSTOMERS column COLUMNS(i), each with its caption
    ''' to the right; the balance is read only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim COLUMNS() As String = {"CODE", "CUSTOMERNAME", "ADDRESS", "CONTACTNAME", "CONTACTTITLE", "PHONE", "FAX", "MOBILE", "EMAIL", "CUSTOMERNOWBALANCE"}
        Dim CAPTIONS() As String = {"مسلسل", "العميل", "العنوان", "المسئول", "الوظيفة", "التليفون", "الفاكس", "الموبايل", "البريد الالكترونى", "رصيد العميل"}
        Me.SuspendLayout()
        FIELDSBUILD(COLUMNS, CAPTIONS, 9, 10, 368, 144, 280)
        BUTTONSBUILD(280, 520)
        '
        'frmCustomers1
        '
        Me.Name = "frmCustomers1"
        Me.Text = "بيانات العملاء"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
