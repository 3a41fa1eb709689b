Imports System.Data.SqlClient

''' <summary>
''' Banks search: the movements (BANKS) of one bank (BNK12) dated (BNK2) from the first day to the
''' last, both included, listed in the grid. There is no report for this search, so the grid is
''' its result. frmBanks1 keeps BNK2 as the text yyyy/MM/dd, so the days are compared as that text.
''' </summary>
Public Class frmBanks2
    Public Sub New()
        MyBase.New("BANKS", "BNK12", "من فضلك حدد اسم البنك  الذى تبحث عنه", Nothing)
        InitializeComponent()
    End Sub

    Protected Overrides Function SEARCHADAPTER() As SqlDataAdapter
        On Error Resume Next
        SEARCHADAPTER = New SqlDataAdapter("SELECT BNK1 AS [مسلسل], BNK2 AS [تاريخ الحركة], BNK3 AS [نوع الحركة], BNK4 AS [طريقة الدفع], BNK5 AS [رقم الحساب], BNK6 AS [رقم المستند], BNK7 AS [الرصيد السابق], BNK8 AS [مدين], BNK9 AS [دائن], BNK10 AS [الرصيد الحالى], BNK13 AS [ملاحظات] FROM BANKS WHERE BNK12 = @BNK12 AND BNK2 >= @DATE1 AND BNK2 <= @DATE2 ORDER BY BNK2", constring)
        SEARCHADAPTER.SelectCommand.Parameters.Add("@BNK12", SqlDbType.NVarChar).Value = ComboBox1.Text
        SEARCHADAPTER.SelectCommand.Parameters.Add("@DATE1", SqlDbType.NVarChar).Value = Format(DateTimePicker1.Value, "yyyy/MM/dd")
        SEARCHADAPTER.SelectCommand.Parameters.Add("@DATE2", SqlDbType.NVarChar).Value = Format(DateTimePicker2.Value, "yyyy/MM/dd")
    End Function
End Class
