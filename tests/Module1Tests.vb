Imports Xunit

''' <summary>
''' MohasebS's Module1: amounts in Arabic words, as frmCustomers5 and frmSupplies2 show them.
''' </summary>
Public Class Module1Tests
    <Fact>
    Public Sub CALSATRO_SpellsPoundsAndPiastres()
        Assert.Equal("الف ومئتان واربعة وثلاثون جنيها  و ستة وخمسون قرشا فقط لاغير ", MohasebS.Module1.CALSATRO(1234.56D, "EGYPT"))
    End Sub

    <Fact>
    Public Sub CALSATRO_FractionRules()
        ' three to nine piastres take the plural, a whole amount drops the fraction, zero is empty
        Assert.Equal("خمسة قروش فقط لاغير ", MohasebS.Module1.CALSATRO(0.05D, "EGYPT"))
        Assert.Equal("مليونان جنيها فقط لاغير ", MohasebS.Module1.CALSATRO(2000000D, "EGYPT"))
        Assert.Equal("", MohasebS.Module1.CALSATRO(0D, "EGYPT"))
    End Sub

    <Fact>
    Public Sub CALSATRO_OtherUnits()
        Assert.Equal("الف ومئتان واربعة وثلاثون دولار  و خمسون سنتاً فقط لاغير ", MohasebS.Module1.CALSATRO(1234.5D, "USA"))
        Assert.Equal("اثنان طن  و خمسمائة كيلو جرام فقط لاغير ", MohasebS.Module1.CALSATRO(2.5D, "WEIGHT"))
        Assert.Equal("", MohasebS.Module1.CALSATRO(10D, "EURO"))
    End Sub
End Class
