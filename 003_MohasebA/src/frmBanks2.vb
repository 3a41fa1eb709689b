Imports System.Data.OleDb

''' <summary>
''' Banks search: the movements (BANKS) of one bank dated from the first day to the last, both
''' included, listed in the grid. There is no report for this search, so the grid is its result.
''' </summary>
Public Class frmBanks2
    Dim con As New OleDbConnection(constring)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Loads the distinct names of BANKS.BANKNAME into ComboBox1.
    ''' </summary>
    Private Sub frmBanks2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Dim I As Integer
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter("SELECT DISTINCT BANKNAME FROM BANKS", con)
        da.Fill(ds)
        For I = 0 To ds.Tables(0).Rows.Count - 1
            ComboBox1.Items.Add(ds.Tables(0).Rows(I).Item(0))
        Next
        da.Dispose()
    End Sub

    Private Sub SEARCHBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHBUTTON.Click
        On Error Resume Next
        If Len(ComboBox1.Text) = 0 Then
            MessageBox.Show("من فضلك حدد اسم البنك  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            ComboBox1.Focus()
            Exit Sub
        End If
        Dim dt As New DataTable
        Dim da As New OleDbDataAdapter("SELECT CODE AS [مسلسل], OPERATIONDATE AS [تاريخ الحركة], OPERATIONTYPE AS [نوع الحركة], PAYMENT AS [طريقة الدفع], ACCOUNTNUMBER AS [رقم الحساب], CHEQUENUMBER AS [رقم المستند], BANKSPREVIOUSBALANCE AS [الرصيد السابق], DEBIT AS [مدين], CREDIT AS [دائن], NOWBALANCE AS [الرصيد الحالى], NOTES AS [ملاحظات] FROM BANKS WHERE BANKNAME = ? AND OPERATIONDATE >= ? AND OPERATIONDATE < ? ORDER BY OPERATIONDATE", con)
        da.SelectCommand.Parameters.AddWithValue("BANKNAME", ComboBox1.Text)
        da.SelectCommand.Parameters.AddWithValue("DATE1", DateTimePicker1.Value.Date)
        da.SelectCommand.Parameters.AddWithValue("DATE2", DateTimePicker2.Value.Date.AddDays(1))
        da.Fill(dt)
        DataGridView1.DataSource = dt
        da.Dispose()
    End Sub
End Class
