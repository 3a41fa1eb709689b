''' <summary>
''' The program's shared state: the connection to MOHASEB.mdb, read from the settings, and the
''' signed-in user's name and rights, which frmLOGIN sets from USERS. mnu1 to mnu8 enable the main
''' menus; BUTTONADD, BUTTONEDIT, BUTTONDELETE and BUTTONREVIEWER the screens' buttons.
''' </summary>
Module Module1
    Public constring As String = Global.My.Settings.MOHASEBConnectionString
    Public USERNAME As String

    Public mnu1 As Boolean
    Public mnu2 As Boolean
    Public mnu3 As Boolean
    Public mnu4 As Boolean
    Public mnu5 As Boolean
    Public mnu6 As Boolean
    Public mnu7 As Boolean
    Public mnu8 As Boolean

    Public BUTTONADD As Boolean
    Public BUTTONEDIT As Boolean
    Public BUTTONDELETE As Boolean
    Public BUTTONREVIEWER As Boolean

    ''' <summary>
    ''' Works out the value of each line in LINES of a purchase or sales invoice as MohasebS's invoice
    ''' screens do, price × quantity less its discount percent (50 × 4 less 10 is 180), and returns the
    ''' lines' sum, the invoice's SUBTOTAL. A value is written only if it changed.
    ''' </summary>
    Public Function LINESTOTAL(ByVal LINES As DataView) As Double
        Dim LINE As DataRowView
        Dim VALUE As Double
        For Each LINE In LINES
            VALUE = Val(LINE("UNITPRICE").ToString) * Val(LINE("QUANTITY").ToString) * (100 - Val(LINE("DISCOUNT").ToString)) / 100
            If Not VALUE.Equals(LINE("SUBTOTALS")) Then LINE("SUBTOTALS") = VALUE
            LINESTOTAL += VALUE
        Next
    End Function

    ''' <summary>
    ''' Works out an invoice's totals in its boxes FIELDS, each bound to the column of its name, by the
    ''' rules of MohasebS's purchase and sales screens (frmSupplies2, frmCustomers5): the discount
    ''' rate gives the net, and each rate (per hundred, PEGCABBOX per thousand) gives its amount of the
    ''' net. Their captions take ADDITIONTAX off a purchase and add COMINDSTAX, and the other way
    ''' round for a sale (SALE). E.g. 1000 less 10 % is 900; PEGCABBOX 5 takes 4.50 off, PSALES 14
    ''' adds 126: 1021.50, also written in words.
    ''' </summary>
    Public Sub INVOICETOTALS(ByVal FIELDS() As Control, ByVal SALE As Boolean)
        On Error Resume Next
        Dim BOX As New Dictionary(Of String, Control)
        Dim FIELD As Control
        For Each FIELD In FIELDS
            BOX(FIELD.DataBindings(0).BindingMemberInfo.BindingField) = FIELD
        Next
        BOX("VPDISCOUNT").Text = Format(Val(BOX("SUBTOTAL").Text) * Val(BOX("PDISCOUNT").Text) / 100, "Fixed")
        BOX("NETINVOICE").Text = Format(Val(BOX("SUBTOTAL").Text) - Val(BOX("VPDISCOUNT").Text), "Fixed")
        Dim NET As Double = Val(BOX("NETINVOICE").Text)
        BOX("EGCABBOX").Text = Format(NET * Val(BOX("PEGCABBOX").Text) / 1000, "Fixed")
        BOX("SALESTAX").Text = Format(NET * Val(BOX("PSALES").Text) / 100, "Fixed")
        BOX("ADDITIONTAX").Text = Format(NET * Val(BOX("PADDITION").Text) / 100, "Fixed")
        BOX("COMINDSTAX").Text = Format(NET * Val(BOX("PDISCOUNTTAX").Text) / 100, "Fixed")
        BOX("OTHERADDITION").Text = Format(NET * Val(BOX("POTHERADDITION").Text) / 100, "Fixed")
        BOX("SUMTOTALS").Text = Format(NET - Val(BOX("EGCABBOX").Text) + Val(BOX("SALESTAX").Text) + Val(BOX("STAMP").Text) _
            + If(SALE, 1, -1) * (Val(BOX("ADDITIONTAX").Text) - Val(BOX("COMINDSTAX").Text)) + Val(BOX("OTHERADDITION").Text), "Fixed")
        BOX("WORDCHR").Text = MohasebS.WORDS.CALSATRO(Val(BOX("SUMTOTALS").Text), "EGYPT")
    End Sub
End Module
