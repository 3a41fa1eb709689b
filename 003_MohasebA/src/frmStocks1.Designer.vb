Partial Class frmStocks1
    Inherits RECORDSSCREEN

    ''' <summary>
    ''' The record's boxes, FIELDS(i) bound to STOCKS column COLUMNS(i), each with its caption
    ''' to the right, in two columns of nine; the user, reviewer and review date are read only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim COLUMNS() As String = {"CODE", "STOCK", "ORDERNUMBER", "ORDERDATE", "ORDERTYPE", "INVOICENUMBER", "GROUPNAME", "CATEGORYNAME", "STOCKPREVIOUSBALANCE", "EXPORTQUNATITY", "IMPORTQUANTITY", "STOCKNOWBALANCE", "LIMIT", "UNIT", "AMOUNT", "USERNAME", "REVIEWERNAME", "REVIEWDATE"}
        Dim CAPTIONS() As String = {"مسلسل", "المخزن", "رقم الأذن", "تاريخ الأذن", "نوع الأذن", "رقم الفاتورة", "المجموعة", "الصنف", "الرصيد السابق", "الكمية المنصرفة", "الكمية الواردة", "الرصيد الحالى", "حد الطلب", "وحدة القياس", "القيمة", "اسم المستخدم", "اسم المراجع", "تاريخ المراجعة"}
        Me.SuspendLayout()
        FIELDSBUILD(COLUMNS, CAPTIONS, 15, 9, 526, 150, 180)
        BUTTONSBUILD(254, 684)
        '
        'frmStocks1
        '
        Me.Name = "frmStocks1"
        Me.Text = "بيانات المخازن"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
