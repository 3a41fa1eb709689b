Imports System.Data.SqlClient

''' <summary>
''' Employees' records: the EMPLOYEES table, in the way of the suppliers' screen (frmSupplies1).
''' FIELDS(i) shows column EMP(i + 1): EMP1 the code, EMP2 the name, EMP4 the birth date, EMP10 and
''' EMP11 the first and last day of work. The rows are held in this screen's own data set, so a
''' reload here leaves the shared ds of the other open screens alone.
''' </summary>
Public Class frmEmployees1
    Dim WithEvents BS As New BindingSource
    Dim DSEMPLOYEES As New DataSet

    Private Sub frmEmployees1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        SqlConnection1.Open()
        SqlDataAdapter1 = New SqlDataAdapter("SELECT * FROM EMPLOYEES ORDER BY EMP1", SqlConnection1)
        DSEMPLOYEES.Clear()
        SqlDataAdapter1.Fill(DSEMPLOYEES, "EMPLOYEES")
        BS.DataSource = DSEMPLOYEES
        BS.DataMember = "EMPLOYEES"
        LISTBOX.DataSource = BS
        LISTBOX.DisplayMember = "EMP2"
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
            VALUE = CType(BS.Current, DataRowView).Item("EMP" & (i + 1))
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
    End Sub

    ''' <summary>
    ''' Clears the boxes and proposes the highest EMP1 plus one; an empty table gives 1.
    ''' </summary>
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        Dim i As Integer
        Dim CMD As New SqlCommand("SELECT MAX(EMP1) FROM EMPLOYEES", SqlConnection1)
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
        SAVERECORD("INSERT INTO EMPLOYEES(EMP1, EMP2, EMP3, EMP4, EMP5, EMP6, EMP7, EMP8, EMP9, EMP10, EMP11, EMP12, EMP13, EMP14, EMP15, EMP16, EMP17, EMP18, EMP19, EMP20) VALUES (@EMP1, @EMP2, @EMP3, @EMP4, @EMP5, @EMP6, @EMP7, @EMP8, @EMP9, @EMP10, @EMP11, @EMP12, @EMP13, @EMP14, @EMP15, @EMP16, @EMP17, @EMP18, @EMP19, @EMP20)")
        frmEmployees1_Load(sender, e)
        BS.Position = X
        RecordCount()
    End Sub

    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        Dim P As Integer = BS.Position
        SAVERECORD("UPDATE EMPLOYEES SET EMP2 = @EMP2, EMP3 = @EMP3, EMP4 = @EMP4, EMP5 = @EMP5, EMP6 = @EMP6, EMP7 = @EMP7, EMP8 = @EMP8, EMP9 = @EMP9, EMP10 = @EMP10, EMP11 = @EMP11, EMP12 = @EMP12, EMP13 = @EMP13, EMP14 = @EMP14, EMP15 = @EMP15, EMP16 = @EMP16, EMP17 = @EMP17, EMP18 = @EMP18, EMP19 = @EMP19, EMP20 = @EMP20 WHERE EMP1 = @EMP1")
        frmEmployees1_Load(sender, e)
        BS.Position = P
        RecordCount()
    End Sub

    ''' <summary>
    ''' Runs the insert or update with @EMP1 to @EMP20 taken from the boxes; the three dates go as
    ''' dates, the rest as text.
    ''' </summary>
    Private Sub SAVERECORD(ByVal SQL As String)
        On Error Resume Next
        Dim i As Integer
        Dim CMD As New SqlCommand(SQL, SqlConnection1)
        For i = 0 To FIELDS.Length - 1
            If TypeOf FIELDS(i) Is DateTimePicker Then
                CMD.Parameters.Add("@EMP" & (i + 1), SqlDbType.DateTime).Value = CType(FIELDS(i), DateTimePicker).Value.Date
            Else
                CMD.Parameters.Add("@EMP" & (i + 1), SqlDbType.NVarChar).Value = FIELDS(i).Text.Trim
            End If
        Next
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        CMD.ExecuteNonQuery()
        SqlConnection1.Close()
    End Sub

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("EMPLOYEES", "EMP1", FIELDS(0), BS, True)
        frmEmployees1_Load(sender, e)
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
