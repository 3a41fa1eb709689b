Imports System.Data.SqlClient

''' <summary>
''' Stock items: the STOCKSITEMS table, in the way of the stores' screen (frmStocks1). FIELDS(i)
''' shows column SKITM(i + 1): SKITM4 the item code, SKITM5 its name (which the sales, purchase and
''' letter-of-credit lines pick), SKITM6 to SKITM9 quantity, price, discount percent and amount,
''' SKITM12 the user who saved it and SKITM13, SKITM14 its reviewer and review date.
''' </summary>
Public Class frmStocks2
    Public Sub New()
        MyBase.New("STOCKSITEMS", "SKITM", "SKITM5", True)
        InitializeComponent()
    End Sub

    Protected Overrides Sub LOADCOMBOS()
        On Error Resume Next
        FILLCOMBOBOXITEMS("STOCKSITEMS", "SKITM3", FIELDS(2))
    End Sub

    ''' <summary>
    ''' The amount after the discount percent: quantity 10, price 25 and discount 20 give 200.00.
    ''' </summary>
    Protected Overrides Sub CALCULATOR()
        On Error Resume Next
        FIELDS(8).Text = Format(Val(FIELDS(5).Text) * Val(FIELDS(6).Text) * (100 - Val(FIELDS(7).Text)) / 100, "Fixed")
    End Sub

    ''' <summary>
    ''' True, after saying so, when the item code is stored already: a new item takes a code of its own.
    ''' </summary>
    Protected Overrides Function SEARCHITEM() As Boolean
        On Error Resume Next
        Dim FOUND As Integer
        Dim CMD As New SqlCommand("SELECT COUNT(*) FROM STOCKSITEMS WHERE SKITM4 = @SKITM4", SqlConnection1)
        CMD.Parameters.Add("@SKITM4", SqlDbType.Float).Value = Val(FIELDS(3).Text)
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        FOUND = CMD.ExecuteScalar
        If FOUND > 0 Then
            MessageBox.Show("تم تسجيل بيانات الصنف سابقاً", "تكرار الصنف", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            FIELDS(3).Focus()
            SEARCHITEM = True
        End If
        SqlConnection1.Close()
    End Function

    ''' <summary>
    ''' The group and item codes, quantity, price, discount, amount and order limit go as numbers.
    ''' </summary>
    Protected Overrides Function ISNUMBER(ByVal i As Integer) As Boolean
        ISNUMBER = (i = 1 Or i = 3 Or (i >= 5 And i <= 9))
    End Function
End Class
