''' <summary>
''' Stores' records: the STOCKS table, one row per store order, in bound boxes in the way of the
''' items' screen (frmStocks2), signed by the user who saved it and its reviewer. The adapter's
''' commands are built in InitializeComponent.
''' </summary>
Public Class frmStocks1
    Public Sub New()
        MyBase.New("STOCKS", True)

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
End Class
