Imports System.Data.SqlClient

''' <summary>
''' Stores search: the store orders (STOCKS) of one store (STK2) dated (STK4) from the first day to
''' the last, both included, listed in the grid. There is no report for this search, so the grid
''' is its result.
''' </summary>
Public Class frmStocks3

    Private Sub frmStocks3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        FILLCOMBOBOX("STOCKS", "STK2", ComboBox1)
    End Sub

    Private Sub SEARCHBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHBUTTON.Click
        On Error Resume Next
        If Len(ComboBox1.Text) = 0 Then
            MessageBox.Show("من فضلك حدد اسم المخزن  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            ComboBox1.Focus()
            Exit Sub
        End If
        Dim DT As New DataTable
        Dim DA As New SqlDataAdapter("SELECT STK1 AS [مسلسل], STK3 AS [رقم الأذن], STK4 AS [تاريخ الأذن], STK5 AS [نوع الأذن], STK6 AS [رقم الفاتورة], STK7 AS [المجموعة], STK8 AS [الصنف], STK9 AS [الرصيد السابق], STK10 AS [الكمية المنصرفة], STK11 AS [الكمية الواردة], STK12 AS [الرصيد الحالى], STK14 AS [وحدة القياس], STK15 AS [القيمة] FROM STOCKS WHERE STK2 = @STK2 AND STK4 >= @DATE1 AND STK4 < @DATE2 ORDER BY STK4", constring)
        DA.SelectCommand.Parameters.Add("@STK2", SqlDbType.NVarChar).Value = ComboBox1.Text
        DA.SelectCommand.Parameters.Add("@DATE1", SqlDbType.DateTime).Value = DateTimePicker1.Value.Date
        DA.SelectCommand.Parameters.Add("@DATE2", SqlDbType.DateTime).Value = DateTimePicker2.Value.Date.AddDays(1)
        DA.Fill(DT)
        DataGridView1.DataSource = DT
        DA.Dispose()
    End Sub
End Class
