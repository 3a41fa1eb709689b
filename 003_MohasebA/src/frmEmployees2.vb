Imports System.Data.OleDb

''' <summary>
''' Employees search: the EMPLOYEES rows of one name, listed in the grid. There is no report for
''' this search, so the grid is its result.
''' </summary>
Public Class frmEmployees2
    Public Sub New()
        MyBase.New("EMPLOYEES", "OFFICERNAME", "من فضلك ادخل اسم الموظف  الذى تبحث عنه")

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Protected Overrides Function SEARCHADAPTER(ByVal con As OleDbConnection) As OleDbDataAdapter
        On Error Resume Next
        SEARCHADAPTER = New OleDbDataAdapter("SELECT OFFICERCODE AS [مسلسل], OFFICERNATION AS [الجنسية], OFFICERBIRTH AS [تاريخ الميلاد], OFFICERADDRESS AS [العنوان], OFFICERPHONE AS [التليفون], OFFICERCRTIFICATE AS [المؤهل], OFFICERDEPARTMENT AS [الادارة], OFFICERWORKBEGIN AS [تاريخ بدء العمل], OFFICERPOSITION AS [الوظيفة] FROM EMPLOYEES WHERE OFFICERNAME = ? ORDER BY OFFICERCODE", con)
        SEARCHADAPTER.SelectCommand.Parameters.AddWithValue("OFFICERNAME", ComboBox1.Text)
    End Function
End Class
