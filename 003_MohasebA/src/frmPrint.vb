''' <summary>
''' The print preview of MohasebA's print jobs: MohasebS's frmPrint.
''' </summary>
Public Class frmPrint
    Inherits MohasebS.frmPrint
End Class
