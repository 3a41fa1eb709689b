Imports System.Data.SqlClient

''' <summary>
''' Banks search: the movements (BANKS) of one bank (BNK12) dated (BNK2) from the first day to the
''' last, both included, listed in the grid. There is no report for this search, so the grid is
''' its result. frmBanks1 keeps BNK2 as the text yyyy/MM/dd, so the days are compared as that text.
''' </summary>
Public Class frmBanks2

    Private Sub frmBanks2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        FILLCOMBOBOX("BANKS", "BNK12", ComboBox1)
    End Sub

    Private Sub SEARCHBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHBUTTON.Click
        On Error Resume Next
        If Len(ComboBox1.Text) = 0 Then
            MessageBox.Show("من فضلك حدد اسم البنك  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            ComboBox1.Focus()
            Exit Sub
        End If
        Dim DT As New DataTable
        Dim DA As New SqlDataAdapter("SELECT BNK1 AS [مسلسل], BNK2 AS [تاريخ الحركة], BNK3 AS [نوع الحركة], BNK4 AS [طريقة الدفع], BNK5 AS [رقم الحساب], BNK6 AS [رقم المستند], BNK7 AS [الرصيد السابق], BNK8 AS [مدين], BNK9 AS [دائن], BNK10 AS [الرصيد الحالى], BNK13 AS [ملاحظات] FROM BANKS WHERE BNK12 = @BNK12 AND BNK2 >= @DATE1 AND BNK2 <= @DATE2 ORDER BY BNK2", constring)
        DA.SelectCommand.Parameters.Add("@BNK12", SqlDbType.NVarChar).Value = ComboBox1.Text
        DA.SelectCommand.Parameters.Add("@DATE1", SqlDbType.NVarChar).Value = Format(DateTimePicker1.Value, "yyyy/MM/dd")
        DA.SelectCommand.Parameters.Add("@DATE2", SqlDbType.NVarChar).Value = Format(DateTimePicker2.Value, "yyyy/MM/dd")
        DA.Fill(DT)
        DataGridView1.DataSource = DT
        DA.Dispose()
    End Sub
End Class
