''' <summary>
''' Stores' records: the STOCKS table, one row per store order, in the way of the suppliers' screen
''' (frmSupplies1). FIELDS(i) shows column STK(i + 1): STK1 the code, STK3 the order number, STK4
''' its date (stored as a date), STK16 the user who saved it and STK17, STK18 its reviewer and
''' review date.
''' </summary>
Public Class frmStocks1
    Public Sub New()
        MyBase.New("STOCKS", "STK", "STK3", True)
        InitializeComponent()
    End Sub
End Class
