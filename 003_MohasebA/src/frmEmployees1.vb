''' <summary>
''' Employees' records: the EMPLOYEES table in bound boxes, in the way of the suppliers' screen
''' (frmSuppliers3). The adapter's commands are built in InitializeComponent.
''' </summary>
Public Class frmEmployees1
    Public Sub New()
        MyBase.New("EMPLOYEES", False)

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
End Class
