Imports System.Data.OleDb

''' <summary>
''' Salaries search: the monthly salaries (SALARIES) of one employee, listed in the grid. There is
''' no report for this search, so the grid is its result.
''' </summary>
Public Class frmEmployees5
    Public Sub New()
        MyBase.New("SALARIES", "OFFICERNAME", "من فضلك ادخل اسم الموظف  الذى تبحث عنه")

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Protected Overrides Function SEARCHADAPTER(ByVal con As OleDbConnection) As OleDbDataAdapter
        On Error Resume Next
        SEARCHADAPTER = New OleDbDataAdapter("SELECT CODE AS [مسلسل], SALARYMONTH AS [الشهر], BASICSALARY AS [المرتب الاساسى], BONUSAMOUNT AS [قيمة العلاوة], INDUCEMENTAMOUNT AS [قيمة الحافز], EXTRAAMOUNT AS [قيمة الاضافى], CHANGEDSALARY AS [الاجر المتغير], INSURANCEAMOUNT AS [التأمينات], WORKTAX AS [ضريبة كسب عمل], ADVANCEDPAYMENT AS [سلفة], NETSALARY AS [صافى المرتب] FROM SALARIES WHERE OFFICERNAME = ? ORDER BY CODE", con)
        SEARCHADAPTER.SelectCommand.Parameters.AddWithValue("OFFICERNAME", ComboBox1.Text)
    End Function
End Class
