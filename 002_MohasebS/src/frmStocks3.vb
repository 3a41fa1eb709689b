Imports System.Data.SqlClient

''' <summary>
''' Stores search: the store orders (STOCKS) of one store (STK2) dated (STK4) from the first day to
''' the last, both included, listed in the grid. There is no report for this search, so the grid
''' is its result.
''' </summary>
Public Class frmStocks3
    Public Sub New()
        MyBase.New("STOCKS", "STK2", "من فضلك حدد اسم المخزن  الذى تبحث عنه", Nothing)
        InitializeComponent()
    End Sub

    Protected Overrides Function SEARCHADAPTER() As SqlDataAdapter
        On Error Resume Next
        SEARCHADAPTER = New SqlDataAdapter("SELECT STK1 AS [مسلسل], STK3 AS [رقم الأذن], STK4 AS [تاريخ الأذن], STK5 AS [نوع الأذن], STK6 AS [رقم الفاتورة], STK7 AS [المجموعة], STK8 AS [الصنف], STK9 AS [الرصيد السابق], STK10 AS [الكمية المنصرفة], STK11 AS [الكمية الواردة], STK12 AS [الرصيد الحالى], STK14 AS [وحدة القياس], STK15 AS [القيمة] FROM STOCKS WHERE STK2 = @STK2 AND STK4 >= @DATE1 AND STK4 < @DATE2 ORDER BY STK4", constring)
        SEARCHADAPTER.SelectCommand.Parameters.Add("@STK2", SqlDbType.NVarChar).Value = ComboBox1.Text
        SEARCHADAPTER.SelectCommand.Parameters.Add("@DATE1", SqlDbType.DateTime).Value = DateTimePicker1.Value.Date
        SEARCHADAPTER.SelectCommand.Parameters.Add("@DATE2", SqlDbType.DateTime).Value = DateTimePicker2.Value.Date.AddDays(1)
    End Function
End Class
