Imports System.Data.SqlClient

''' <summary>
''' Employees search: the EMPLOYEES rows of one name (EMP2), listed in the grid and printed
''' (rptEmployees13).
''' </summary>
Public Class frmEmployees2
    Public Sub New()
        MyBase.New("EMPLOYEES", "EMP2", "من فضلك ادخل اسم الموظف  الذى تبحث عنه", New rptEmployees13)
        InitializeComponent()
    End Sub

    Protected Overrides Function SEARCHADAPTER() As SqlDataAdapter
        On Error Resume Next
        SEARCHADAPTER = New SqlDataAdapter("SELECT EMP1 AS [مسلسل], EMP3 AS [الجنسية], EMP4 AS [تاريخ الميلاد], EMP6 AS [العنوان], EMP7 AS [التليفون], EMP8 AS [المؤهل], EMP9 AS [الادارة], EMP10 AS [تاريخ بدء العمل], EMP12 AS [الوظيفة] FROM EMPLOYEES WHERE EMP2 = @EMP2 ORDER BY EMP1", constring)
        SEARCHADAPTER.SelectCommand.Parameters.Add("@EMP2", SqlDbType.NVarChar).Value = ComboBox1.Text
    End Function
End Class
