''' <summary>
''' Customers' records: the CUSTOMERS table, in the way of the suppliers' screen (frmSupplies1).
''' FIELDS(i) shows column CMS(i + 1): CMS1 the code, CMS2 the name and CMS10 the balance.
''' </summary>
Public Class frmCustomers1
    Public Sub New()
        MyBase.New("CUSTOMERS", "CMS", "CMS2", False)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' A new customer's balance starts at 0.
    ''' </summary>
    Protected Overrides Sub NEWRECORD()
        On Error Resume Next
        FIELDS(9).Text = "0"
    End Sub
End Class
