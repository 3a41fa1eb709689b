''' <summary>
''' Salaries: the SALARIES table, in the way of the employees' screen (frmEmployees1). FIELDS(i)
''' shows column SAL(i + 1): SAL2 the employee (from EMPLOYEES), SAL3 the month, SAL4 to SAL24 the
''' amounts (SAL24 the net), SAL25 the user who saved it and SAL26, SAL27 its reviewer and review
''' date.
''' </summary>
Public Class frmEmployees4
    Public Sub New()
        MyBase.New("SALARIES", "SAL", "SAL2", True)
        InitializeComponent()
    End Sub

    Protected Overrides Sub LOADCOMBOS()
        On Error Resume Next
        FILLCOMBOBOXITEMS("EMPLOYEES", "EMP2", FIELDS(1))
    End Sub

    ''' <summary>
    ''' Overtime is basic / 210 an hour, bonus and incentive are percents of basic; the variable pay
    ''' adds them to SAL11 to SAL15, insurance is 14% of basic plus 11% of the variable pay, and the
    ''' net is basic plus variable pay less insurance and SAL18 to SAL23. Basic 2100 with 10 hours,
    ''' 10% bonus and 50 tax: 100 + 210 = 310, insurance 328.10, net 2031.90.
    ''' </summary>
    Protected Overrides Sub CALCULATOR()
        On Error Resume Next
        Dim i As Integer
        Dim BASIC As Double = Val(FIELDS(3).Text)
        Dim AMOUNT As Double
        FIELDS(5).Text = Format(BASIC * Val(FIELDS(4).Text) / 100, "Fixed")
        FIELDS(7).Text = Format(BASIC * Val(FIELDS(6).Text) / 100, "Fixed")
        FIELDS(9).Text = Format(BASIC * Val(FIELDS(8).Text) / 210, "Fixed")
        AMOUNT = Val(FIELDS(5).Text) + Val(FIELDS(7).Text)
        For i = 9 To 14
            AMOUNT = AMOUNT + Val(FIELDS(i).Text)
        Next
        FIELDS(15).Text = Format(AMOUNT, "Fixed")
        FIELDS(16).Text = Format(BASIC * 14 / 100 + Val(FIELDS(15).Text) * 11 / 100, "Fixed")
        AMOUNT = BASIC + Val(FIELDS(15).Text)
        For i = 16 To 22
            AMOUNT = AMOUNT - Val(FIELDS(i).Text)
        Next
        FIELDS(23).Text = Format(AMOUNT, "Fixed")
    End Sub

    ''' <summary>
    ''' The amounts, SAL4 to SAL24, go as numbers.
    ''' </summary>
    Protected Overrides Function ISNUMBER(ByVal i As Integer) As Boolean
        ISNUMBER = (i >= 3 And i <= 23)
    End Function
End Class
