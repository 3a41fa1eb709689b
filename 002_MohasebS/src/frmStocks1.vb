Imports System.Data.SqlClient

''' <summary>
''' Stores' records: the STOCKS table, one row per store order, in the way of the suppliers' screen
''' (frmSupplies1). FIELDS(i) shows column STK(i + 1): STK1 the code, STK3 the order number, STK4
''' its date, STK16 the user who saved it and STK17, STK18 its reviewer and review date. The rows are
''' held in this screen's own data set, so a reload here leaves the shared ds of the other open
''' screens alone.
''' </summary>
Public Class frmStocks1
    Dim WithEvents BS As New BindingSource
    Dim DSSTOCKS As New DataSet

    Private Sub frmStocks1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        SqlConnection1.Open()
        SqlDataAdapter1 = New SqlDataAdapter("SELECT * FROM STOCKS ORDER BY STK1", SqlConnection1)
        DSSTOCKS.Clear()
        SqlDataAdapter1.Fill(DSSTOCKS, "STOCKS")
        BS.DataSource = DSSTOCKS
        BS.DataMember = "STOCKS"
        LISTBOX.DataSource = BS
        LISTBOX.DisplayMember = "STK3"
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        SHOWBUTTON()
        RecordCount()
    End Sub

    ''' <summary>
    ''' Shows "n من total" and the current row's fields; position 0 of 5 reads "1 من 5".
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim i As Integer
        Dim VALUE As Object
        RECORDSLABEL.Text = (BS.Position + 1).ToString & " من " & BS.Count.ToString
        FIRSTBUTTON.Enabled = BS.Position > 0
        PREVIOUSBUTTON.Enabled = BS.Position > 0
        NEXTBUTTON.Enabled = BS.Position < BS.Count - 1
        LASTBUTTON.Enabled = BS.Position < BS.Count - 1
        For i = 0 To FIELDS.Length - 1
            VALUE = CType(BS.Current, DataRowView).Item("STK" & (i + 1))
            If TypeOf FIELDS(i) Is DateTimePicker Then
                If IsDate(VALUE) Then CType(FIELDS(i), DateTimePicker).Value = VALUE
            Else
                FIELDS(i).Text = VALUE.ToString
            End If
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
    ''' Clears the boxes and proposes the highest STK1 plus one; an empty table gives 1.
    ''' </summary>
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        Dim i As Integer
        Dim CMD As New SqlCommand("SELECT MAX(STK1) FROM STOCKS", SqlConnection1)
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
        FIELDS(15).Text = USERNAME
        SAVERECORD("INSERT INTO STOCKS(STK1, STK2, STK3, STK4, STK5, STK6, STK7, STK8, STK9, STK10, STK11, STK12, STK13, STK14, STK15, STK16, STK17, STK18) VALUES (@STK1, @STK2, @STK3, @STK4, @STK5, @STK6, @STK7, @STK8, @STK9, @STK10, @STK11, @STK12, @STK13, @STK14, @STK15, @STK16, @STK17, @STK18)")
        frmStocks1_Load(sender, e)
        BS.Position = X
        RecordCount()
    End Sub

    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        Dim P As Integer = BS.Position
        SAVERECORD("UPDATE STOCKS SET STK2 = @STK2, STK3 = @STK3, STK4 = @STK4, STK5 = @STK5, STK6 = @STK6, STK7 = @STK7, STK8 = @STK8, STK9 = @STK9, STK10 = @STK10, STK11 = @STK11, STK12 = @STK12, STK13 = @STK13, STK14 = @STK14, STK15 = @STK15, STK16 = @STK16, STK17 = @STK17, STK18 = @STK18 WHERE STK1 = @STK1")
        frmStocks1_Load(sender, e)
        BS.Position = P
        RecordCount()
    End Sub

    ''' <summary>
    ''' Runs the insert or update with @STK1 to @STK18 taken from the boxes; the order date goes as
    ''' a date, the rest as text.
    ''' </summary>
    Private Sub SAVERECORD(ByVal SQL As String)
        On Error Resume Next
        Dim i As Integer
        Dim CMD As New SqlCommand(SQL, SqlConnection1)
        For i = 0 To FIELDS.Length - 1
            If TypeOf FIELDS(i) Is DateTimePicker Then
                CMD.Parameters.Add("@STK" & (i + 1), SqlDbType.DateTime).Value = CType(FIELDS(i), DateTimePicker).Value.Date
            Else
                CMD.Parameters.Add("@STK" & (i + 1), SqlDbType.NVarChar).Value = FIELDS(i).Text.Trim
            End If
        Next
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        CMD.ExecuteNonQuery()
        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' Signs the current order off with the reviewer's name and today's date and saves it.
    ''' </summary>
    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        FIELDS(16).Text = USERNAME
        FIELDS(17).Text = Format(Now.Date, "dd-MM-yyyy")
        EDITBUTTON_Click(sender, e)
    End Sub

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("STOCKS", "STK1", FIELDS(0), BS, True)
        frmStocks1_Load(sender, e)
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
