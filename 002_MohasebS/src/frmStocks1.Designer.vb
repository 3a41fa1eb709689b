<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStocks1
    Inherits RECORDSSCREEN

    ''' <summary>
    ''' The record's boxes, FIELDS(i) for column STK(i + 1), each with its caption to the right, in
    ''' two columns of nine; the order date (STK4) is a date picker.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        FIELDSBUILD(New String() {"مسلسل", "المخزن", "رقم الأذن", "تاريخ الأذن", "نوع الأذن", "رقم الفاتورة", "المجموعة", "الصنف", "الرصيد السابق", "الكمية المنصرفة", "الكمية الواردة", "الرصيد الحالى", "حد الطلب", "وحدة القياس", "القيمة", "اسم المستخدم", "اسم المراجع", "تاريخ المراجعة"}, "RTTDTTTTTTTTTTTRRR", 9, 734, 150, 180, 338)
        BUTTONSBUILD(200, 232, 254, 292, 440, 892)
        '
        'frmStocks1
        '
        Me.Name = "frmStocks1"
        Me.Text = "بيانات المخازن"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
