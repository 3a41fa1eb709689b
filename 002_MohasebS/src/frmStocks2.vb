Imports System.Data.SqlClient

''' <summary>
''' Stock items: the STOCKSITEMS table, in the way of the stores' screen (frmStocks1). FIELDS(i)
''' shows column SKITM(i + 1): SKITM4 the item code, SKITM5 its name (which the sales, purchase and
''' letter-of-credit lines pick), SKITM6 to SKITM9 quantity, price, discount percent and amount,
''' SKITM12 the user who saved it and SKITM13, SKITM14 its reviewer and review date.
''' </summary>
Public Class frmStocks2
    Dim WithEvents BS As New BindingSource
    Dim DSSTOCKSITEMS As New DataSet

    Private Sub frmStocks2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        SqlConnection1.Open()
        SqlDataAdapter1 = New SqlDataAdapter("SELECT * FROM STOCKSITEMS ORDER BY SKITM1", SqlConnection1)
        DSSTOCKSITEMS.Clear()
        SqlDataAdapter1.Fill(DSSTOCKSITEMS, "STOCKSITEMS")
        BS.DataSource = DSSTOCKSITEMS
        BS.DataMember = "STOCKSITEMS"
        LISTBOX.DataSource = BS
        LISTBOX.DisplayMember = "SKITM5"
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        FILLCOMBOBOXITEMS("STOCKSITEMS", "SKITM3", FIELDS(2))
        SHOWBUTTON()
        RecordCount()
    End Sub

    ''' <summary>
    ''' Shows "n من total" and the current row's fields; position 0 of 5 reads "1 من 5".
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim i As Integer
        RECORDSLABEL.Text = (BS.Position + 1).ToString & " من " & BS.Count.ToString
        FIRSTBUTTON.Enabled = BS.Position > 0
        PREVIOUSBUTTON.Enabled = BS.Position > 0
        NEXTBUTTON.Enabled = BS.Position < BS.Count - 1
        LASTBUTTON.Enabled = BS.Position < BS.Count - 1
        For i = 0 To FIELDS.Length - 1
            FIELDS(i).Text = CType(BS.Current, DataRowView).Item("SKITM" & (i + 1)).ToString
        Next
    End Sub

    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub

    Private Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3
        REVIEWERBUTTON.Enabled = BUTTON4
    End Sub

    ''' <summary>
    ''' The amount after the discount percent: quantity 10, price 25 and discount 20 give 200.00.
    ''' </summary>
    Private Sub CALCULATOR()
        On Error Resume Next
        FIELDS(8).Text = Format(Val(FIELDS(5).Text) * Val(FIELDS(6).Text) * (100 - Val(FIELDS(7).Text)) / 100, "Fixed")
    End Sub

    ''' <summary>
    ''' Clears the boxes and proposes the highest SKITM1 plus one; an empty table gives 1.
    ''' </summary>
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        Dim i As Integer
        Dim CMD As New SqlCommand("SELECT MAX(SKITM1) FROM STOCKSITEMS", SqlConnection1)
        For i = 0 To FIELDS.Length - 1
            FIELDS(i).Text = ""
        Next
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        i = 0
        i = CMD.ExecuteScalar
        FIELDS(0).Text = Val(i) + 1
        SqlConnection1.Close()
        FIELDS(1).Focus()
    End Sub

    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next
        Dim X As Integer = BS.Count
        If SEARCHITEM() Then Exit Sub
        FIELDS(11).Text = USERNAME
        SAVERECORD("INSERT INTO STOCKSITEMS(SKITM1, SKITM2, SKITM3, SKITM4, SKITM5, SKITM6, SKITM7, SKITM8, SKITM9, SKITM10, SKITM11, SKITM12, SKITM13, SKITM14) VALUES (@SKITM1, @SKITM2, @SKITM3, @SKITM4, @SKITM5, @SKITM6, @SKITM7, @SKITM8, @SKITM9, @SKITM10, @SKITM11, @SKITM12, @SKITM13, @SKITM14)")
        frmStocks2_Load(sender, e)
        BS.Position = X
        RecordCount()
    End Sub

    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        Dim P As Integer = BS.Position
        SAVERECORD("UPDATE STOCKSITEMS SET SKITM2 = @SKITM2, SKITM3 = @SKITM3, SKITM4 = @SKITM4, SKITM5 = @SKITM5, SKITM6 = @SKITM6, SKITM7 = @SKITM7, SKITM8 = @SKITM8, SKITM9 = @SKITM9, SKITM10 = @SKITM10, SKITM11 = @SKITM11, SKITM12 = @SKITM12, SKITM13 = @SKITM13, SKITM14 = @SKITM14 WHERE SKITM1 = @SKITM1")
        frmStocks2_Load(sender, e)
        BS.Position = P
        RecordCount()
    End Sub

    ''' <summary>
    ''' True, after saying so, when the item code is stored already: a new item takes a code of its own.
    ''' </summary>
    Private Function SEARCHITEM() As Boolean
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
    ''' Computes the amount, then runs the insert or update with @SKITM1 to @SKITM14 taken from the
    ''' boxes: the number columns as numbers (an empty box as 0), the rest as text.
    ''' </summary>
    Private Sub SAVERECORD(ByVal SQL As String)
        On Error Resume Next
        Dim i As Integer
        Dim CMD As New SqlCommand(SQL, SqlConnection1)
        CALCULATOR()
        For i = 0 To FIELDS.Length - 1
            If i = 1 Or i = 3 Or (i >= 5 And i <= 9) Then
                CMD.Parameters.Add("@SKITM" & (i + 1), SqlDbType.Float).Value = Val(FIELDS(i).Text)
            Else
                CMD.Parameters.Add("@SKITM" & (i + 1), SqlDbType.NVarChar).Value = FIELDS(i).Text.Trim
            End If
        Next
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        CMD.ExecuteNonQuery()
        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' Signs the current item off with the reviewer's name and today's date and saves it.
    ''' </summary>
    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        FIELDS(12).Text = USERNAME
        FIELDS(13).Text = Format(Now.Date, "dd-MM-yyyy")
        EDITBUTTON_Click(sender, e)
    End Sub

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("STOCKSITEMS", "SKITM1", FIELDS(0), BS, True)
        frmStocks2_Load(sender, e)
    End Sub

    Private Sub BUTTONCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUTTONCANCEL.Click
        On Error Resume Next
        RecordCount()
    End Sub

    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        BS.Position = 0
    End Sub

    Private Sub PREVIOUSBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PREVIOUSBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position - 1
    End Sub

    Private Sub NEXTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEXTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position + 1
    End Sub

    Private Sub LASTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LASTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Count - 1
    End Sub
End Class
