''' <summary>
''' The report classes of MohasebA's print jobs: each loads the .rpt template of its class's name
''' and gives its first section, as MohasebS's PRINTREPORT does.
''' </summary>
Public Class rpCustomers3
    Inherits MohasebS.PRINTREPORT
End Class

''' <summary>
''' Like every class in this file it only inherits MohasebS.PRINTREPORT and declares nothing, so its
''' behavior comes wholly from that base; the class name is the one thing to keep matching its
''' template.
''' </summary>
Public Class rptAccounts1
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptAccounts2
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptAccounts3
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptAssets
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptBanks2
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptBanks3
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptBanks4
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptBanks5
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptCustomers2
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptCustomers4
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptCustomers5
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptCustomers6
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptEmployees2
    Inherits MohasebS.PRINTREPORT
End Class

''' <summary>
''' The name is used as it stands; renaming the class would need its template renamed with it.
''' </summary>
Public Class rptIAccounts4
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptStocks2
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptSuppliers1
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptSuppliers2
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptSuppliers3
    Inherits MohasebS.PRINTREPORT
End Class

Public Class rptSuppliers4
    Inherits MohasebS.PRINTREPORT
End Class

''' <summary>
''' A new report is added the same way: an empty class inheriting MohasebS.PRINTREPORT, named as its
''' template.
''' </summary>
Public Class rptSuppliers5
    Inherits MohasebS.PRINTREPORT
End Class
