Imports System.Data.SqlClient

''' <summary>
''' Salaries search: the monthly salaries (SALARIES) of one employee (SAL2), listed in the grid and
''' printed (rptEmployees15).
''' </summary>
Public Class frmEmployees5
    Public Sub New()
        MyBase.New("SALARIES", "SAL2", "من فضلك ادخل اسم الموظف  الذى تبحث عنه", New rptEmployees15)
        InitializeComponent()
    End Sub

    Protected Overrides Function SEARCHADAPTER() As SqlDataAdapter
        On Error Resume Next
        SEARCHADAPTER = New SqlDataAdapter("SELECT SAL1 AS [مسلسل], SAL3 AS [الشهر], SAL4 AS [المرتب الاساسى], SAL6 AS [قيمة العلاوة], SAL8 AS [قيمة الحافز], SAL10 AS [قيمة الاضافى], SAL16 AS [الاجر المتغير], SAL17 AS [التأمينات], SAL18 AS [ضريبة كسب عمل], SAL19 AS [سلفة], SAL24 AS [صافى المرتب] FROM SALARIES WHERE SAL2 = @SAL2 ORDER BY SAL1", constring)
        SEARCHADAPTER.SelectCommand.Parameters.Add("@SAL2", SqlDbType.NVarChar).Value = ComboBox1.Text
    End Function
End Class
