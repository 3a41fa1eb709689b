''' <summary>
''' Employees' records: the EMPLOYEES table, in the way of the suppliers' screen (frmSupplies1).
''' FIELDS(i) shows column EMP(i + 1): EMP1 the code, EMP2 the name, EMP4 the birth date, EMP10 and
''' EMP11 the first and last day of work (stored as dates).
''' </summary>
Public Class frmEmployees1
    Public Sub New()
        MyBase.New("EMPLOYEES", "EMP", "EMP2", False)
        InitializeComponent()
    End Sub
End Class
