''' <summary>
''' The report classes of MohasebS's print jobs, laid out like rptEmployees13: each names the .rpt
''' template of its class's name that the engine loads and gives its first section, whose text
''' objects the screens fill. MohasebA's report classes are PRINTREPORTs too.
''' </summary>
Public Class PRINTREPORT
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return Me.GetType().Name & ".rpt"
        End Get
        Set(ByVal value As String)
            ' do nothing
        End Set
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
End Class

Public Class rptAccounts1
    Inherits PRINTREPORT
End Class

Public Class rptAccounts2
    Inherits PRINTREPORT
End Class

Public Class rptAccounts3
    Inherits PRINTREPORT
End Class

Public Class rptAccounts4
    Inherits PRINTREPORT
End Class

Public Class rptAccounts5
    Inherits PRINTREPORT
End Class

Public Class rptAssets
    Inherits PRINTREPORT
End Class

Public Class rptBanks17
    Inherits PRINTREPORT
End Class

Public Class rptBanks18
    Inherits PRINTREPORT
End Class

Public Class rptBanks19
    Inherits PRINTREPORT
End Class

Public Class rptBanks20
    Inherits PRINTREPORT
End Class

Public Class rptCall
    Inherits PRINTREPORT
End Class

Public Class rptCustomers12
    Inherits PRINTREPORT
End Class

Public Class rptCustomers7
    Inherits PRINTREPORT
End Class

Public Class rptCustomers9
    Inherits PRINTREPORT
End Class

Public Class rptSupplies24
    Inherits PRINTREPORT
End Class

Public Class rptSupplies28
    Inherits PRINTREPORT
End Class
