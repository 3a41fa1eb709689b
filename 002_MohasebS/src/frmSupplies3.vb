Imports System.Data.SqlClient

''' <summary>
''' Purchases search: the purchase invoices (BUYS) of one supplier (BUY5) dated (BUY3) from the
''' first day to the last, both included, listed in the grid. There is no report for this search,
''' so the grid is its result.
''' </summary>
Public Class frmSupplies3
    Public Sub New()
        MyBase.New("BUYS", "BUY5", "من فضلك  حدد المورد  الذى تبحث عنه", Nothing)
        InitializeComponent()
    End Sub

    Protected Overrides Function SEARCHADAPTER() As SqlDataAdapter
        On Error Resume Next
        SEARCHADAPTER = New SqlDataAdapter("SELECT BUY1 AS [مسلسل], BUY2 AS [رقم الفاتورة], BUY3 AS [التاريخ], BUY4 AS [رقم الاذن], BUY6 AS [اجمالى الاصناف], BUY21 AS [اجمالى الفاتورة] FROM BUYS WHERE BUY5 = @BUY5 AND BUY3 >= @DATE1 AND BUY3 < @DATE2 ORDER BY BUY3", constring)
        SEARCHADAPTER.SelectCommand.Parameters.Add("@BUY5", SqlDbType.NVarChar).Value = ComboBox1.Text
        SEARCHADAPTER.SelectCommand.Parameters.Add("@DATE1", SqlDbType.DateTime).Value = DateTimePicker1.Value.Date
        SEARCHADAPTER.SelectCommand.Parameters.Add("@DATE2", SqlDbType.DateTime).Value = DateTimePicker2.Value.Date.AddDays(1)
    End Function
End Class
