Imports System.Data.SqlClient

''' <summary>
''' Employees search: the EMPLOYEES rows of one name (EMP2), listed in the grid and printed
''' (rptEmployees13).
''' </summary>
Public Class frmEmployees2
    Dim rpt As New rptEmployees13

    Private Sub frmEmployees2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        FILLCOMBOBOX("EMPLOYEES", "EMP2", ComboBox1)
    End Sub

    Private Sub SEARCHBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHBUTTON.Click
        On Error Resume Next
        If Len(ComboBox1.Text) = 0 Then
            MessageBox.Show("من فضلك ادخل اسم الموظف  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            ComboBox1.Focus()
            Exit Sub
        End If
        Dim DT As New DataTable
        Dim DA As New SqlDataAdapter("SELECT EMP1 AS [مسلسل], EMP3 AS [الجنسية], EMP4 AS [تاريخ الميلاد], EMP6 AS [العنوان], EMP7 AS [التليفون], EMP8 AS [المؤهل], EMP9 AS [الادارة], EMP10 AS [تاريخ بدء العمل], EMP12 AS [الوظيفة] FROM EMPLOYEES WHERE EMP2 = @EMP2 ORDER BY EMP1", constring)
        DA.SelectCommand.Parameters.Add("@EMP2", SqlDbType.NVarChar).Value = ComboBox1.Text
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
        rpt.RecordSelectionFormula = "{EMPLOYEES.EMP2} like '" & Replace(ComboBox1.Text, "'", "''") & "'"
        frm.CrystalReportViewer1.ReportSource = rpt
        frm.CrystalReportViewer1.Zoom(65)
        frm.CrystalReportViewer1.RefreshReport()
        frm.Show()
    End Sub
End Class
