Imports System.Data.SqlClient

''' <summary>
''' Overtime: the EXTRAWORK table, in the way of the employees' screen (frmEmployees1). FIELDS(i)
''' shows column EXW(i + 1): EXW2 the employee (from EMPLOYEES), EXW3 the month, EXW4 and EXW5 the
''' times in and out, EXW6 the basic hours and EXW7 the overtime hours, EXW8 the user who saved it
''' and EXW9, EXW10 its reviewer and review date. The print lists a month's overtime (rptEmployees14).
''' </summary>
Public Class frmEmployees3
    Dim WithEvents BS As New BindingSource
    Dim DSEXTRAWORK As New DataSet
    Dim rpt As New rptEmployees14

    Private Sub frmEmployees3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        SqlConnection1.Open()
        SqlDataAdapter1 = New SqlDataAdapter("SELECT * FROM EXTRAWORK ORDER BY EXW1", SqlConnection1)
        DSEXTRAWORK.Clear()
        SqlDataAdapter1.Fill(DSEXTRAWORK, "EXTRAWORK")
        BS.DataSource = DSEXTRAWORK
        BS.DataMember = "EXTRAWORK"
        LISTBOX.DataSource = BS
        LISTBOX.DisplayMember = "EXW2"
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        FILLCOMBOBOXITEMS("EMPLOYEES", "EMP2", FIELDS(1))
        FILLCOMBOBOXITEMS("EXTRAWORK", "EXW2", ComboBox1)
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
            VALUE = CType(BS.Current, DataRowView).Item("EXW" & (i + 1))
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
    ''' The hours between time in and time out less the basic hours: 08:00 AM to 04:30 PM with 8
    ''' basic hours gives 0.50.
    ''' </summary>
    Private Sub CALCULATOR()
        On Error Resume Next
        FIELDS(6).Text = Format(DateDiff(DateInterval.Minute, CType(FIELDS(3), DateTimePicker).Value, CType(FIELDS(4), DateTimePicker).Value) / 60 - Val(FIELDS(5).Text), "Fixed")
    End Sub

    ''' <summary>
    ''' Clears the boxes, proposes the highest EXW1 plus one (an empty table gives 1) and a day from
    ''' 08:00 AM to 04:00 PM.
    ''' </summary>
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        Dim i As Integer
        Dim CMD As New SqlCommand("SELECT MAX(EXW1) FROM EXTRAWORK", SqlConnection1)
        For i = 0 To FIELDS.Length - 1
            FIELDS(i).Text = ""
        Next
        CType(FIELDS(3), DateTimePicker).Value = Today.AddHours(8)
        CType(FIELDS(4), DateTimePicker).Value = Today.AddHours(16)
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
        FIELDS(7).Text = USERNAME
        SAVERECORD("INSERT INTO EXTRAWORK(EXW1, EXW2, EXW3, EXW4, EXW5, EXW6, EXW7, EXW8, EXW9, EXW10) VALUES (@EXW1, @EXW2, @EXW3, @EXW4, @EXW5, @EXW6, @EXW7, @EXW8, @EXW9, @EXW10)")
        frmEmployees3_Load(sender, e)
        BS.Position = X
        RecordCount()
    End Sub

    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        Dim P As Integer = BS.Position
        SAVERECORD("UPDATE EXTRAWORK SET EXW2 = @EXW2, EXW3 = @EXW3, EXW4 = @EXW4, EXW5 = @EXW5, EXW6 = @EXW6, EXW7 = @EXW7, EXW8 = @EXW8, EXW9 = @EXW9, EXW10 = @EXW10 WHERE EXW1 = @EXW1")
        frmEmployees3_Load(sender, e)
        BS.Position = P
        RecordCount()
    End Sub

    ''' <summary>
    ''' Computes the overtime, then runs the insert or update with @EXW1 to @EXW10 taken from the
    ''' boxes: the times as date and time, the hours as numbers (an empty box as 0), the rest as text.
    ''' </summary>
    Private Sub SAVERECORD(ByVal SQL As String)
        On Error Resume Next
        Dim i As Integer
        Dim CMD As New SqlCommand(SQL, SqlConnection1)
        CALCULATOR()
        For i = 0 To FIELDS.Length - 1
            If TypeOf FIELDS(i) Is DateTimePicker Then
                CMD.Parameters.Add("@EXW" & (i + 1), SqlDbType.DateTime).Value = CType(FIELDS(i), DateTimePicker).Value
            ElseIf i = 5 Or i = 6 Then
                CMD.Parameters.Add("@EXW" & (i + 1), SqlDbType.Float).Value = Val(FIELDS(i).Text)
            Else
                CMD.Parameters.Add("@EXW" & (i + 1), SqlDbType.NVarChar).Value = FIELDS(i).Text.Trim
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
        FIELDS(8).Text = USERNAME
        FIELDS(9).Text = Format(Now.Date, "dd-MM-yyyy")
        EDITBUTTON_Click(sender, e)
    End Sub

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("EXTRAWORK", "EXW1", FIELDS(0), BS, True)
        frmEmployees3_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Prints the month's overtime, of the one employee when one is chosen.
    ''' </summary>
    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        Dim frm As New frmPrint
        On Error Resume Next
        If Len(COMBOMONTHSEARCH.Text) = 0 Then
            MessageBox.Show("من فضلك ادخل اسم الشهر", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            COMBOMONTHSEARCH.Focus()
            Exit Sub
        End If
        GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
        rpt.RecordSelectionFormula = "{EXTRAWORK.EXW3} like '" & Replace(COMBOMONTHSEARCH.Text, "'", "''") & "'"
        If Len(ComboBox1.Text) > 0 Then rpt.RecordSelectionFormula &= " AND {EXTRAWORK.EXW2} like '" & Replace(ComboBox1.Text, "'", "''") & "'"
        frm.CrystalReportViewer1.ReportSource = rpt
        frm.CrystalReportViewer1.Zoom(65)
        frm.CrystalReportViewer1.RefreshReport()
        frm.Show()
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
