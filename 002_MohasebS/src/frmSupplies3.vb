Imports System.Data.SqlClient

''' <summary>
''' Purchases search: the purchase invoices (BUYS) of one supplier (BUY5) dated (BUY3) from the
''' first day to the last, both included, listed in the grid. There is no report for this search,
''' so the grid is its result.
''' </summary>
Public Class frmSupplies3

    Private Sub frmSupplies3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        FILLCOMBOBOX("BUYS", "BUY5", ComboBox1)
    End Sub

    Private Sub SEARCHBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHBUTTON.Click
        On Error Resume Next
        If Len(ComboBox1.Text) = 0 Then
            MessageBox.Show("من فضلك  حدد المورد  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            ComboBox1.Focus()
            Exit Sub
        End If
        Dim DT As New DataTable
        Dim DA As New SqlDataAdapter("SELECT BUY1 AS [مسلسل], BUY2 AS [رقم الفاتورة], BUY3 AS [التاريخ], BUY4 AS [رقم الاذن], BUY6 AS [اجمالى الاصناف], BUY21 AS [اجمالى الفاتورة] FROM BUYS WHERE BUY5 = @BUY5 AND BUY3 >= @DATE1 AND BUY3 < @DATE2 ORDER BY BUY3", constring)
        DA.SelectCommand.Parameters.Add("@BUY5", SqlDbType.NVarChar).Value = ComboBox1.Text
        DA.SelectCommand.Parameters.Add("@DATE1", SqlDbType.DateTime).Value = DateTimePicker1.Value.Date
        DA.SelectCommand.Parameters.Add("@DATE2", SqlDbType.DateTime).Value = DateTimePicker2.Value.Date.AddDays(1)
        DA.Fill(DT)
        DataGridView1.DataSource = DT
        DA.Dispose()
    End Sub
End Class
