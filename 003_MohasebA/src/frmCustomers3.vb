''' <summary>
''' Sales invoices: the purchase invoices' screen (frmSuppliers1) over SALES and, in the grid, the
''' lines of the shown invoice (SALESCATEGORIES with the same SINVOICENUMBER); the customer and the
''' sales employee are picked from CUSTOMERS and SALESEMPLOYEES.
''' </summary>
Public Class frmCustomers3
    Inherits frmSuppliers1

    Public Sub New()
        MyBase.New(New EgyDataSet4, "SALES", "SALESCATEGORIES", "SINVOICENUMBER", _
            {"CODE", "SINVOICENUMBER", "ORDERNUMBER", "CUSTOMERNAME", "INVOICEDATE", "SUBTOTAL", "PDISCOUNT", "VPDISCOUNT", "NETINVOICE", "PSALES", "SALESTAX", "PADDITION", "ADDITIONTAX", "PDISCOUNTTAX", "COMINDSTAX", "PEGCABBOX", "EGCABBOX", "SUMTOTALS", "WORDCHR", "STAMP", "POTHERADDITION", "OTHERADDITION", "SALESEMPLOYEES", "USERNAME", "REVIEWERNAME", "REVIEWDATE"}, _
            {"مسلسل", "رقم الفاتورة", "رقم الاذن", "العميل", "التاريخ", "اجمالى الاصناف", "نسبة الخصم", "الخصم", "صافى الاصناف", "نسبة ض المبيعات", "ض مبيعات", "نسبة ض اضافة", "ض اضافة", "نسبة ض ا ت ص", "ض ا ت ص", "نسبة ص العاملين", "ص العاملين", "اجمالى الفاتورة", "المبلغ بالحروف", "ض دمغة", "نسبة اضافات آخرى", "اضافات آخرى", "مندوب المبيعات", "اسم المستخدم", "اسم المراجع", "تاريخ المراجعة"}, _
            New Dictionary(Of String, String) From {{"CUSTOMERNAME", "SELECT DISTINCT CUSTOMERNAME FROM CUSTOMERS"}, {"SALESEMPLOYEES", "SELECT DISTINCT NAME FROM SALESEMPLOYEES"}}, True)
        Me.Name = "frmCustomers3"
        Me.Text = "فواتير المبيعات"
    End Sub
End Class
