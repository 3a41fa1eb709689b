Imports System.Data.OleDb

''' <summary>
''' Employees search: the EMPLOYEES rows of one name, listed in the grid. There is no report for
''' this search, so the grid is its result.
''' </summary>
Public Class frmEmployees2
    Dim con As New OleDbConnection(constring)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Loads the distinct names of EMPLOYEES.OFFICERNAME into ComboBox1.
    ''' </summary>
    Private Sub frmEmployees2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Dim I As Integer
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter("SELECT DISTINCT OFFICERNAME FROM EMPLOYEES", con)
        da.Fill(ds)
        For I = 0 To ds.Tables(0).Rows.Count - 1
            ComboBox1.Items.Add(ds.Tables(0).Rows(I).Item(0))
        Next
        da.Dispose()
    End Sub

    Private Sub SEARCHBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHBUTTON.Click
        On Error Resume Next
        If Len(ComboBox1.Text) = 0 Then
            MessageBox.Show("من فضلك ادخل اسم الموظف  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            ComboBox1.Focus()
            Exit Sub
        End If
        Dim dt As New DataTable
        Dim da As New OleDbDataAdapter("SELECT OFFICERCODE AS [مسلسل], OFFICERNATION AS [الجنسية], OFFICERBIRTH AS [تاريخ الميلاد], OFFICERADDRESS AS [العنوان], OFFICERPHONE AS [التليفون], OFFICERCRTIFICATE AS [المؤهل], OFFICERDEPARTMENT AS [الادارة], OFFICERWORKBEGIN AS [تاريخ بدء العمل], OFFICERPOSITION AS [الوظيفة] FROM EMPLOYEES WHERE OFFICERNAME = ? ORDER BY OFFICERCODE", con)
        da.SelectCommand.Parameters.AddWithValue("OFFICERNAME", ComboBox1.Text)
        da.Fill(dt)
        DataGridView1.DataSource = dt
        da.Dispose()
    End Sub
End Class
