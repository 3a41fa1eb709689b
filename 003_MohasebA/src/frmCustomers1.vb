''' <summary>
''' Customers' records: the CUSTOMERS table in bound boxes, in the way of the suppliers' screen
''' (frmSuppliers3). The adapter's commands are built in InitializeComponent.
''' </summary>
Public Class frmCustomers1
    Public Sub New()
        MyBase.New("CUSTOMERS", False)

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The balance box is read-only, so a new customer's balance is set here to 0.
    ''' </summary>
    Protected Overrides Sub NEWRECORD()
        FIELDS(9).Text = "0"
    End Sub
End Class
