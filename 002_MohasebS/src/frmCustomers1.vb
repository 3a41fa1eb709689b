Imports System.Data.SqlClient

''' <summary>
''' Customers' records: the CUSTOMERS table, in the way of the suppliers' screen (frmSupplies1).
''' FIELDS(i) shows column CMS(i + 1): CMS1 the code, CMS2 the name and CMS10 the balance. The rows
''' are held in this screen's own data set, so a reload here leaves the shared ds of the other open
''' screens alone.
''' </summary>
Public Class frmCustomers1
    Dim WithEvents BS As New BindingSource
    Dim DSCUSTOMERS As New DataSet

    Private Sub frmCustomers1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        SqlConnection1.Open()
        SqlDataAdapter1 = New SqlDataAdapter("SELECT * FROM CUSTOMERS ORDER BY CMS1", SqlConnection1)
        DSCUSTOMERS.Clear()
        SqlDataAdapter1.Fill(DSCUSTOMERS, "CUSTOMERS")
        BS.DataSource = DSCUSTOMERS
        BS.DataMember = "CUSTOMERS"
        LISTBOX.DataSource = BS
        LISTBOX.DisplayMember = "CMS2"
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
        RECORDSLABEL.Text = (BS.Position + 1).ToString & " من " & BS.Count.ToString
        FIRSTBUTTON.Enabled = BS.Position > 0
        PREVIOUSBUTTON.Enabled = BS.Position > 0
        NEXTBUTTON.Enabled = BS.Position < BS.Count - 1
        LASTBUTTON.Enabled = BS.Position < BS.Count - 1
        For i = 0 To FIELDS.Length - 1
            FIELDS(i).Text = CType(BS.Current, DataRowView).Item("CMS" & (i + 1)).ToString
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
    End Sub

    ''' <summary>
    ''' Clears the boxes and proposes the highest CMS1 plus one; an empty table gives 1.
    ''' </summary>
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        Dim i As Integer
        Dim CMD As New SqlCommand("SELECT MAX(CMS1) FROM CUSTOMERS", SqlConnection1)
        For i = 0 To FIELDS.Length - 1
            FIELDS(i).Text = ""
        Next
        FIELDS(9).Text = "0"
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
        SAVERECORD("INSERT INTO CUSTOMERS(CMS1, CMS2, CMS3, CMS4, CMS5, CMS6, CMS7, CMS8, CMS9, CMS10) VALUES (@CMS1, @CMS2, @CMS3, @CMS4, @CMS5, @CMS6, @CMS7, @CMS8, @CMS9, @CMS10)")
        frmCustomers1_Load(sender, e)
        BS.Position = X
        RecordCount()
    End Sub

    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        Dim P As Integer = BS.Position
        SAVERECORD("UPDATE CUSTOMERS SET CMS2 = @CMS2, CMS3 = @CMS3, CMS4 = @CMS4, CMS5 = @CMS5, CMS6 = @CMS6, CMS7 = @CMS7, CMS8 = @CMS8, CMS9 = @CMS9, CMS10 = @CMS10 WHERE CMS1 = @CMS1")
        frmCustomers1_Load(sender, e)
        BS.Position = P
        RecordCount()
    End Sub

    ''' <summary>
    ''' Runs the insert or update with @CMS1 to @CMS10 taken from the boxes.
    ''' </summary>
    Private Sub SAVERECORD(ByVal SQL As String)
        On Error Resume Next
        Dim i As Integer
        Dim CMD As New SqlCommand(SQL, SqlConnection1)
        For i = 0 To FIELDS.Length - 1
            CMD.Parameters.Add("@CMS" & (i + 1), SqlDbType.NVarChar).Value = FIELDS(i).Text.Trim
        Next
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        CMD.ExecuteNonQuery()
        SqlConnection1.Close()
    End Sub

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("CUSTOMERS", "CMS1", FIELDS(0), BS, True)
        frmCustomers1_Load(sender, e)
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
