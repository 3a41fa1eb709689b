Imports System.Data.OleDb

''' <summary>
''' Stores search: the store orders (STOCKS) of one store dated from the first day to the last,
''' both included, listed in the grid. There is no report for this search, so the grid is its
''' result.
''' </summary>
Public Class frmStocks3
    Public Sub New()
        MyBase.New("STOCKS", "STOCK", "من فضلك حدد اسم المخزن  الذى تبحث عنه")

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Protected Overrides Function SEARCHADAPTER(ByVal con As OleDbConnection) As OleDbDataAdapter
        On Error Resume Next
        SEARCHADAPTER = New OleDbDataAdapter("SELECT CODE AS [مسلسل], ORDERNUMBER AS [رقم الأذن], ORDERDATE AS [تاريخ الأذن], ORDERTYPE AS [نوع الأذن], INVOICENUMBER AS [رقم الفاتورة], GROUPNAME AS [المجموعة], CATEGORYNAME AS [الصنف], STOCKPREVIOUSBALANCE AS [الرصيد السابق], EXPORTQUNATITY AS [الكمية المنصرفة], IMPORTQUANTITY AS [الكمية الواردة], STOCKNOWBALANCE AS [الرصيد الحالى], UNIT AS [وحدة القياس], AMOUNT AS [القيمة] FROM STOCKS WHERE STOCK = ? AND ORDERDATE >= ? AND ORDERDATE < ? ORDER BY ORDERDATE", con)
        SEARCHADAPTER.SelectCommand.Parameters.AddWithValue("STOCK", ComboBox1.Text)
        SEARCHADAPTER.SelectCommand.Parameters.AddWithValue("DATE1", DateTimePicker1.Value.Date)
        SEARCHADAPTER.SelectCommand.Parameters.AddWithValue("DATE2", DateTimePicker2.Value.Date.AddDays(1))
    End Function
End Class
