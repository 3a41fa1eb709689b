Imports System.Data.OleDb

''' <summary>
''' Stores search: the store orders (STOCKS) of one store dated from the first day to the last,
''' both included, listed in the grid. There is no report for this search, so the grid is its
''' result.
''' </summary>
Public Class frmStocks3
    Dim con As New OleDbConnection(constring)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Loads the distinct names of STOCKS.STOCK into ComboBox1.
    ''' </summary>
    Private Sub frmStocks3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Dim I As Integer
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter("SELECT DISTINCT STOCK FROM STOCKS", con)
        da.Fill(ds)
        For I = 0 To ds.Tables(0).Rows.Count - 1
            ComboBox1.Items.Add(ds.Tables(0).Rows(I).Item(0))
        Next
        da.Dispose()
    End Sub

    Private Sub SEARCHBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHBUTTON.Click
        On Error Resume Next
        If Len(ComboBox1.Text) = 0 Then
            MessageBox.Show("من فضلك حدد اسم المخزن  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            ComboBox1.Focus()
            Exit Sub
        End If
        Dim dt As New DataTable
        Dim da As New OleDbDataAdapter("SELECT CODE AS [مسلسل], ORDERNUMBER AS [رقم الأذن], ORDERDATE AS [تاريخ الأذن], ORDERTYPE AS [نوع الأذن], INVOICENUMBER AS [رقم الفاتورة], GROUPNAME AS [المجموعة], CATEGORYNAME AS [الصنف], STOCKPREVIOUSBALANCE AS [الرصيد السابق], EXPORTQUNATITY AS [الكمية المنصرفة], IMPORTQUANTITY AS [الكمية الواردة], STOCKNOWBALANCE AS [الرصيد الحالى], UNIT AS [وحدة القياس], AMOUNT AS [القيمة] FROM STOCKS WHERE STOCK = ? AND ORDERDATE >= ? AND ORDERDATE < ? ORDER BY ORDERDATE", con)
        da.SelectCommand.Parameters.AddWithValue("STOCK", ComboBox1.Text)
        da.SelectCommand.Parameters.AddWithValue("DATE1", DateTimePicker1.Value.Date)
        da.SelectCommand.Parameters.AddWithValue("DATE2", DateTimePicker2.Value.Date.AddDays(1))
        da.Fill(dt)
        DataGridView1.DataSource = dt
        da.Dispose()
    End Sub
End Class
