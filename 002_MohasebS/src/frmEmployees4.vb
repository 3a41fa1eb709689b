Imports System.Data.SqlClient

''' <summary>
''' Salaries: the SALARIES table, in the way of the employees' screen (frmEmployees1). FIELDS(i)
''' shows column SAL(i + 1): SAL2 the employee (from EMPLOYEES), SAL3 the month, SAL4 to SAL24 the
''' amounts (SAL24 the net), SAL25 the user who saved it and SAL26, SAL27 its reviewer and review
''' date.
''' </summary>
Public Class frmEmployees4
    Dim WithEvents BS As New BindingSource
    Dim DSSALARIES As New DataSet

    Private Sub frmEmployees4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        SqlConnection1.Open()
        SqlDataAdapter1 = New SqlDataAdapter("SELECT * FROM SALARIES ORDER BY SAL1", SqlConnection1)
        DSSALARIES.Clear()
        SqlDataAdapter1.Fill(DSSALARIES, "SALARIES")
        BS.DataSource = DSSALARIES
        BS.DataMember = "SALARIES"
        LISTBOX.DataSource = BS
        LISTBOX.DisplayMember = "SAL2"
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        FILLCOMBOBOXITEMS("EMPLOYEES", "EMP2", FIELDS(1))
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
            FIELDS(i).Text = CType(BS.Current, DataRowView).Item("SAL" & (i + 1)).ToString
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
    ''' Overtime is basic / 210 an hour, bonus and incentive are percents of basic; the variable pay
    ''' adds them to SAL11 to SAL15, insurance is 14% of basic plus 11% of the variable pay, and the
    ''' net is basic plus variable pay less insurance and SAL18 to SAL23. Basic 2100 with 10 hours,
    ''' 10% bonus and 50 tax: 100 + 210 = 310, insurance 328.10, net 2031.90.
    ''' </summary>
    Private Sub CALCULATOR()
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
    ''' Clears the boxes and proposes the highest SAL1 plus one; an empty table gives 1.
    ''' </summary>
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        Dim i As Integer
        Dim CMD As New SqlCommand("SELECT MAX(SAL1) FROM SALARIES", SqlConnection1)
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
        FIELDS(24).Text = USERNAME
        SAVERECORD("INSERT INTO SALARIES(SAL1, SAL2, SAL3, SAL4, SAL5, SAL6, SAL7, SAL8, SAL9, SAL10, SAL11, SAL12, SAL13, SAL14, SAL15, SAL16, SAL17, SAL18, SAL19, SAL20, SAL21, SAL22, SAL23, SAL24, SAL25, SAL26, SAL27) VALUES (@SAL1, @SAL2, @SAL3, @SAL4, @SAL5, @SAL6, @SAL7, @SAL8, @SAL9, @SAL10, @SAL11, @SAL12, @SAL13, @SAL14, @SAL15, @SAL16, @SAL17, @SAL18, @SAL19, @SAL20, @SAL21, @SAL22, @SAL23, @SAL24, @SAL25, @SAL26, @SAL27)")
        frmEmployees4_Load(sender, e)
        BS.Position = X
        RecordCount()
    End Sub

    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        Dim P As Integer = BS.Position
        SAVERECORD("UPDATE SALARIES SET SAL2 = @SAL2, SAL3 = @SAL3, SAL4 = @SAL4, SAL5 = @SAL5, SAL6 = @SAL6, SAL7 = @SAL7, SAL8 = @SAL8, SAL9 = @SAL9, SAL10 = @SAL10, SAL11 = @SAL11, SAL12 = @SAL12, SAL13 = @SAL13, SAL14 = @SAL14, SAL15 = @SAL15, SAL16 = @SAL16, SAL17 = @SAL17, SAL18 = @SAL18, SAL19 = @SAL19, SAL20 = @SAL20, SAL21 = @SAL21, SAL22 = @SAL22, SAL23 = @SAL23, SAL24 = @SAL24, SAL25 = @SAL25, SAL26 = @SAL26, SAL27 = @SAL27 WHERE SAL1 = @SAL1")
        frmEmployees4_Load(sender, e)
        BS.Position = P
        RecordCount()
    End Sub

    ''' <summary>
    ''' Computes the amounts, then runs the insert or update with @SAL1 to @SAL27 taken from the
    ''' boxes: the amounts as numbers (an empty box as 0), the rest as text.
    ''' </summary>
    Private Sub SAVERECORD(ByVal SQL As String)
        On Error Resume Next
        Dim i As Integer
        Dim CMD As New SqlCommand(SQL, SqlConnection1)
        CALCULATOR()
        For i = 0 To FIELDS.Length - 1
            If i >= 3 And i <= 23 Then
                CMD.Parameters.Add("@SAL" & (i + 1), SqlDbType.Float).Value = Val(FIELDS(i).Text)
            Else
                CMD.Parameters.Add("@SAL" & (i + 1), SqlDbType.NVarChar).Value = FIELDS(i).Text.Trim
            End If
        Next
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        CMD.ExecuteNonQuery()
        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' Signs the current record off with the reviewer's name and today's date and saves it.
    ''' </summary>
    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        FIELDS(25).Text = USERNAME
        FIELDS(26).Text = Format(Now.Date, "dd-MM-yyyy")
        EDITBUTTON_Click(sender, e)
    End Sub

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("SALARIES", "SAL1", FIELDS(0), BS, True)
        frmEmployees4_Load(sender, e)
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
