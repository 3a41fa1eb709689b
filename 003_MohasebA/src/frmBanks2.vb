Imports System.Data.OleDb

''' <summary>
''' Banks search: the movements (BANKS) of one bank dated from the first day to the last, both
''' included, listed in the grid. There is no report for this search, so the grid is its result.
''' </summary>
Public Class frmBanks2
    Public Sub New()
        MyBase.New("BANKS", "BANKNAME", "من فضلك حدد اسم البنك  الذى تبحث عنه")

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Protected Overrides Function SEARCHADAPTER(ByVal con As OleDbConnection) As OleDbDataAdapter
        On Error Resume Next
        SEARCHADAPTER = New OleDbDataAdapter("SELECT CODE AS [مسلسل], OPERATIONDATE AS [تاريخ الحركة], OPERATIONTYPE AS [نوع الحركة], PAYMENT AS [طريقة الدفع], ACCOUNTNUMBER AS [رقم الحساب], CHEQUENUMBER AS [رقم المستند], BANKSPREVIOUSBALANCE AS [الرصيد السابق], DEBIT AS [مدين], CREDIT AS [دائن], NOWBALANCE AS [الرصيد الحالى], NOTES AS [ملاحظات] FROM BANKS WHERE BANKNAME = ? AND OPERATIONDATE >= ? AND OPERATIONDATE < ? ORDER BY OPERATIONDATE", con)
        SEARCHADAPTER.SelectCommand.Parameters.AddWithValue("BANKNAME", ComboBox1.Text)
        SEARCHADAPTER.SelectCommand.Parameters.AddWithValue("DATE1", DateTimePicker1.Value.Date)
        SEARCHADAPTER.SelectCommand.Parameters.AddWithValue("DATE2", DateTimePicker2.Value.Date.AddDays(1))
    End Function
End Class
