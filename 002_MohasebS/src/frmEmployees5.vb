Imports System.Data.SqlClient

''' <summary>
''' Salaries search: the monthly salaries (SALARIES) of one employee (SAL2), listed in the grid and
''' printed (rptEmployees15).
''' </summary>
Public Class frmEmployees5
    Dim rpt As New rptEmployees15

    Private Sub frmEmployees5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        FILLCOMBOBOX("SALARIES", "SAL2", ComboBox1)
    End Sub

    Private Sub SEARCHBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHBUTTON.Click
        On Error Resume Next
        If Len(ComboBox1.Text) = 0 Then
            MessageBox.Show("من فضلك ادخل اسم الموظف  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            ComboBox1.Focus()
            Exit Sub
        End If
        Dim DT As New DataTable
        Dim DA As New SqlDataAdapter("SELECT SAL1 AS [مسلسل], SAL3 AS [الشهر], SAL4 AS [المرتب الاساسى], SAL6 AS [قيمة العلاوة], SAL8 AS [قيمة الحافز], SAL10 AS [قيمة الاضافى], SAL16 AS [الاجر المتغير], SAL17 AS [التأمينات], SAL18 AS [ضريبة كسب عمل], SAL19 AS [سلفة], SAL24 AS [صافى المرتب] FROM SALARIES WHERE SAL2 = @SAL2 ORDER BY SAL1", constring)
        DA.SelectCommand.Parameters.Add("@SAL2", SqlDbType.NVarChar).Value = ComboBox1.Text
        DA.Fill(DT)
        DataGridView1.DataSource = DT
        DA.Dispose()
    End Sub

    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        Dim frm As New frmPrint
        On Error Resume Next
        If Len(ComboBox1.Text) = 0 Then
            MessageBox.Show("من فضلك ادخل اسم الموظف  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            ComboBox1.Focus()
            Exit Sub
        End If
        GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
        rpt.RecordSelectionFormula = "{SALARIES.SAL2} like '" & Replace(ComboBox1.Text, "'", "''") & "'"
        frm.CrystalReportViewer1.ReportSource = rpt
        frm.CrystalReportViewer1.Zoom(65)
        frm.CrystalReportViewer1.RefreshReport()
        frm.Show()
    End Sub
End Class
