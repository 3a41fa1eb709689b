' Keeps a ledger of deposit and withdrawal movements with a running balance in the CASHIER table.
' Load fills the shared dataset ds and binds it to BS. Each change of BS position goes through
' RecordCount into DISPLAYRECORD, which copies the current row's CSH1–CSH15 into the form's
' controls. Writes read the controls, not the bound row: SAVERECORD inserts, UPDATERECORD updates
' by CSH1, and each successful write reloads the table and restores a position. TEXT6 is derived
' from TEXT3, TEXT4 and TEXT5, and the balance button re-chains it through every row in order.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports
Public Class frmBanks5
    ''' <summary>
    ''' Declared WithEvents so that BS_PositionChanged can redisplay the row whenever the position
    ''' moves.
    ''' </summary>
    Private WithEvents BS As New BindingSource
    ''' <summary>
    ''' A fresh report is created on each print, so this first instance only serves until then.
    ''' </summary>
    Dim rpt As New rptBanks20
    ''' <summary>
    ''' Set by SAVERECORD and UPDATERECORD after their command runs. Save, edit and the balance loop
    ''' check it to stop before reloading or continuing.
    ''' </summary>
    Dim writeFailed As Boolean

    Private Sub frmBanks5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        ' Constraints are relaxed while filling and turned back on afterwards, so a partial schema
        ' does not reject rows during the fill.
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim selectcommand As String = "SELECT * FROM CASHIER ORDER BY CSH1"
        SqlDataAdapter1 = New SqlDataAdapter(selectcommand, SqlConnection1)

        ' Clearing first lets this handler also serve as the refresh after save, edit and delete
        ' without duplicating rows.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "CASHIER")
        BS.DataSource = ds
        BS.DataMember = "CASHIER"
        ds.EnforceConstraints = True
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        ' Gating, the combo list and the first display are refreshed only after the table is
        ' bound, because RecordCount reads BS and ds.
        SHOWBUTTON()
        FILLCOMBOBOX("CASHIER", "CSH11", ComboBox3)
        Call RecordCount()
    End Sub
    Private Sub TEXT3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TEXT3.TextChanged, TEXT4.TextChanged, TEXT5.TextChanged
        On Error Resume Next
        ' Opening balance plus deposit minus withdrawal, formatted with two decimals; Val treats
        ' empty text as 0. Example: TEXT3 100, TEXT4 50, TEXT5 30 gives "120.00".
        TEXT6.Text = Format(Val(TEXT3.Text) - Val(TEXT5.Text) + Val(TEXT4.Text), "Fixed")
    End Sub
    ''' <summary>
    ''' Shows "position من count" and enables the navigation buttons, then displays the row.
    ''' Example: 3 rows at position 0 gives "1 من 3", with first/previous disabled and next/last
    ''' enabled.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim MOVE_PREVIOUS, MOVE_NEXT As Boolean
        MOVE_PREVIOUS = False : MOVE_NEXT = False
        Dim RECORDCOUNTER, REDORDNUMBER As Integer
        RECORDCOUNTER = BS.Count
        REDORDNUMBER = BS.Position + 1
        RECORDSLABEL.Text = REDORDNUMBER.ToString & " من " & RECORDCOUNTER.ToString
        If BS.Position > 0 Then MOVE_PREVIOUS = True ''''You can move to previous record
        ' The upper bound uses the table's row count, which matches BS.Count because BS is bound
        ' straight to the table with no filter.
        If BS.Position < ds.Tables("CASHIER").Rows.Count - 1 Then MOVE_NEXT = True ''''You can move to next record
        FIRSTBUTTON.Enabled = MOVE_PREVIOUS : PREVIOUSBUTTON.Enabled = MOVE_PREVIOUS ''''First and Previous buttons
        NEXTBUTTON.Enabled = MOVE_NEXT : LASTBUTTON.Enabled = MOVE_NEXT ''''Next and Last buttons

        Call DISPLAYRECORD()

    End Sub

    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        Call RecordCount()
    End Sub
    ''' <summary>
    ''' Only save, edit, delete and reviewer follow the shared BUTTON1–BUTTON4 flags; add,
    ''' navigation and print are not gated here.
    ''' </summary>
    Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3
        REVIEWERBUTTON.Enabled = BUTTON4
    End Sub

    ''' <summary>
    ''' Sets TEXT3 to the previous row's closing balance. Stepping back fires PositionChanged, so
    ''' DISPLAYRECORD puts that row's stored CSH9 into TEXT6. Stepping forward reloads the current
    ''' row. Setting TEXT3 then recomputes TEXT6 through TEXT3_TextChanged. The first row opens at
    ''' 0.
    ''' </summary>
    Private Sub GETBANKNOWBALANCE()
        On Error Resume Next
        Dim NOWBALANCE, I As Double
        I = BS.Position
        BS.EndEdit()
        If BS.Position = 0 Then
            TEXT3.Text = 0
        ElseIf BS.Position > 0 Then
            NOWBALANCE = 0
            BS.Position = BS.Position - 1
            NOWBALANCE = Val(TEXT6.Text)
            BS.Position = BS.Position + 1
            TEXT3.Text = NOWBALANCE
        End If

    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        On Error Resume Next
        ' A deposit ("ايداع") allows only TEXT4 (added), and a withdrawal ("صرف") allows only
        ' TEXT5 (subtracted). Any other text leaves both enable states as they were.
        Select Case Me.ComboBox1.Text '''''OPERATIONTYPE

            Case "ايداع"
                Me.TEXT5.Enabled = False
                Me.TEXT4.Enabled = True
            Case "صرف"
                Me.TEXT5.Enabled = True
                Me.TEXT4.Enabled = False
        End Select
    End Sub
    Private Sub TEXT2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT2.KeyDown, TEXT7.KeyDown, TEXT3.KeyDown, TEXT4.KeyDown, TEXT5.KeyDown, TEXT6.KeyDown, TEXT8.KeyDown, TEXT9.KeyDown, TEXT10.KeyDown, ComboBox1.KeyDown, ComboBox2.KeyDown, ComboBox3.KeyDown, DateTimePicker1.KeyDown, DateTimePicker2.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter acts as Tab, so data entry moves through the fields in tab order.
                Call System.Windows.Forms.SendKeys.SendWait("{TAB}")
        End Select

    End Sub
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        Dim RECORDNUMBER As Integer
        Dim NOWBALANCE As Double
        ' Count is taken first so that an empty table can be told apart later; with no rows, the
        ' position and TEXT6 read below carry nothing.
        RECORDNUMBER = BS.Count
        ' Moving to the last row displays it, so TEXT6 then holds the latest closing balance,
        ' which becomes the new entry's opening balance.
        BS.Position = BS.Count - 1
        NOWBALANCE = Val(TEXT6.Text)
        BS.EndEdit()
        ' CLEARDATA wipes TEXT6 too, which is why the balance was saved beforehand.
        CLEARDATA()
        MAXRECORD()
        If RECORDNUMBER = 0 Then
            TEXT3.Text = 0
        Else
            ' TEXT3 is set after MAXRECORD so the cleared form ends with both the next code and
            ' the carried balance.
            TEXT3.Text = NOWBALANCE
        End If
        DateTimePicker1.Focus()

    End Sub
    Private Sub CLEARDATA()
        On Error Resume Next
        Dim MYOBJECT As Control
        ' Only direct children of the form are visited, so boxes inside containers keep their
        ' text.
        For Each MYOBJECT In Me.Controls
            If TypeOf MYOBJECT Is TextBox Or TypeOf MYOBJECT Is ComboBox Then
                MYOBJECT.Text = ""

            End If
        Next
    End Sub
    ''' <summary>
    ''' Proposes the next key as MAX(CSH1)+1, e.g. 41 gives "42". On an empty table, MAX returns
    ''' DBNull and the Integer conversion errors. The error is skipped, so MAXCODE stays 0 and TEXT1
    ''' becomes 1.
    ''' </summary>
    Private Sub MAXRECORD()
        On Error Resume Next

        Dim INSERTCOMMAND As String

        Dim SQLCOMMAND As New SqlCommand
        Dim MAXCODE As Integer
        INSERTCOMMAND = "SELECT MAX(CSH1) FROM CASHIER"
        With SQLCOMMAND
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            ' SqlConnection.Open throws if the connection is already open, so it is closed first;
            ' the same pattern recurs before each command.
            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            SqlConnection1.Open()
            .CommandText = INSERTCOMMAND
            MAXCODE = .ExecuteScalar()
        End With
        TEXT1.Text = Val(MAXCODE) + 1
        SqlConnection1.Close()

    End Sub

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("CASHIER", "CSH1", TEXT1, BS, True)
        ' Reloading refreshes ds and BS after the delete, and the view returns to the first row.
        Call frmBanks5_Load(sender, e)

    End Sub

    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        ' X is reassigned on every call, so being Static carries no value between clicks.
        Static X As Integer
        X = BS.Position
        ' Stamps the reviewer name and today's date into TEXT9/TEXT10, which UPDATERECORD writes
        ' as CSH14/CSH15 through the edit below.
        TEXT9.Text = USERNAME
        TEXT10.Text = Format(Now.Date, "dd-MM-yyyy")
        EDITBUTTON_Click(sender, e)

        BS.Position = X
        Call RecordCount()
    End Sub

    ''' <summary>
    ''' Recomputes the running balance row by row in position order. Each row takes its opening
    ''' balance from the previous row. The edit saves it and reloads the table, so the next row
    ''' reads the updated value. Example: row 0 opens 0 with a deposit of 100 and closes "100.00".
    ''' Row 1 then opens 100 with a withdrawal of 20 and closes "80.00".
    ''' </summary>
    Private Sub BALANCEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BALANCEBUTTON.Click
        On Error Resume Next
        Me.Cursor = Cursors.WaitCursor
        Dim i As Integer
        For i = 0 To BS.Count - 1
            ' The position must be set again each pass, because the edit's reload restores it only
            ' through its own saved index.
            BS.Position = i
            ProgressBar1.Visible = (True)
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = BS.Count - 1
            ProgressBar1.Value = (i)
            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            GETBANKNOWBALANCE()
            EDITBUTTON_Click(sender, e)
            ' A failed write stops the chain, since later rows would build on a balance that was
            ' not stored.
            If writeFailed Then Exit For
        Next
        ProgressBar1.Visible = (False)
        BS.Position = (0)
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        ' Setting Position raises PositionChanged only when it changes; the explicit call also
        ' refreshes the view when it does not.
        BS.Position = 0    '''''''''''''''GO TO FIRST RECORD
        Call RecordCount()
    End Sub

    Private Sub PREVIOUSBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PREVIOUSBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position - 1   '''''''''''''''GO TO PREVIOUS RECORD
        Call RecordCount()
    End Sub

    Private Sub NEXTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEXTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position + 1     '''''''''''''''GO TO NEXT RECORD
        Call RecordCount()
    End Sub

    Private Sub LASTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LASTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Count - 1     '''''''''''''''GO TO LAST RECORD
        Call RecordCount()
    End Sub

    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        Dim FRM1 As New frmPrint
        rpt = New rptBanks20
        Dim LASTDATE, STARTDATE As String
        ' Builds "year, month, day, 0, 0, 0" argument lists for Crystal's DateTime function, so
        ' both bounds fall at midnight.
        STARTDATE = Format(DateTimePicker3.Value, "yyy, MM, dd, 00, 00, 000")
        LASTDATE = Format(DateTimePicker4.Value, "yyy, MM, dd, 00, 00, 00")
        On Error Resume Next
        ' The date prompt appears only when both pickers are unchecked; with one checked, the
        ' report still runs using both values.
        If DateTimePicker3.Checked = False And DateTimePicker4.Checked = False Then
            MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            Exit Sub
        Else
            GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
            ' Filters the report on CSH2 between the two picker dates.
            rpt.RecordSelectionFormula = "{CASHIER.CSH2} in DateTime (" & STARTDATE & ") to DateTime (" & LASTDATE & ")"
            FRM1.CrystalReportViewer1.ReportSource = rpt
            ' The Text8 object in Section1 serves as the header showing the chosen period.
            Dim text8 As CrystalDecisions.CrystalReports.Engine.TextObject = rpt.Section1.ReportObjects("Text8")
            text8.Text = "خلال الفترة من" & Format(DateTimePicker3.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker4.Value, "dd - MM - yyyy")
            FRM1.CrystalReportViewer1.Zoom(65)
            FRM1.CrystalReportViewer1.RefreshReport()
            FRM1.Show()

        End If

    End Sub

    Private Sub BUTTONCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUTTONCANCEL.Click
        On Error Resume Next
        ' DISPLAYRECORD then rewrites every control from ds, discarding whatever was typed.
        BS.CancelEdit()
        Call RecordCount()
    End Sub

    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next
        Static X As Integer
        ' The row count before the insert is the base for the position chosen after the reload.
        X = BS.Count

        SAVERECORD()
        If writeFailed Then Exit Sub
        Call frmBanks5_Load(sender, e)

        BS.Position = X + 1

        Call RecordCount()
    End Sub
    ''' <summary>
    ''' Inserts a new row built from the controls' trimmed text, with every column sent as NVarChar.
    ''' CSH13 takes the current USERNAME, while CSH14/CSH15 start empty until a review fills them.
    ''' </summary>
    Private Sub SAVERECORD()
        On Error Resume Next

        Dim INSERTCOMMAND As String
        INSERTCOMMAND = "INSERT INTO CASHIER(CSH1, CSH2, CSH3, CSH4, CSH5, CSH6, CSH7, CSH8, CSH9, CSH10, CSH11, CSH12, CSH13, CSH14, CSH15) VALUES     (@CSH1, @CSH2, @CSH3, @CSH4, @CSH5, @CSH6, @CSH7, @CSH8, @CSH9, @CSH10, @CSH11, @CSH12, @CSH13, @CSH14, @CSH15)"
        Dim SQLCOMMAND As New SqlCommand

        With SQLCOMMAND
            .CommandType = CommandType.Text
            .Connection = SqlConnection1

            .Parameters.Add("@CSH1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@CSH2", SqlDbType.NVarChar).Value = DateTimePicker1.Text.Trim
            .Parameters.Add("@CSH3", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@CSH4", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@CSH5", SqlDbType.NVarChar).Value = ComboBox2.Text.Trim
            .Parameters.Add("@CSH6", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@CSH7", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@CSH8", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@CSH9", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@CSH10", SqlDbType.NVarChar).Value = DateTimePicker2.Text.Trim
            .Parameters.Add("@CSH11", SqlDbType.NVarChar).Value = ComboBox3.Text.Trim
            .Parameters.Add("@CSH12", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@CSH13", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@CSH14", SqlDbType.NVarChar).Value = ""
            .Parameters.Add("@CSH15", SqlDbType.NVarChar).Value = ""
            .CommandText = INSERTCOMMAND
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        SQLCOMMAND.ExecuteNonQuery()
        ' Err.Number is nonzero if any step in this sub raised an error, including opening the
        ' connection or the insert itself.
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MessageBox.Show(Err.Description)
        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' Reads the row by BS.Position straight from the table, which lines up because BS has no sort
    ''' or filter. TEXT8–TEXT10 show CSH13–CSH15 as read-only context for edits.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            .TEXT1.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH1").ToString
            .DateTimePicker1.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH2").ToString
            .ComboBox1.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH3").ToString
            .TEXT2.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH4").ToString
            .ComboBox2.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH5").ToString
            .TEXT3.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH6").ToString
            .TEXT4.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH7").ToString
            .TEXT5.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH8").ToString
            .TEXT6.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH9").ToString
            .DateTimePicker2.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH10").ToString
            .ComboBox3.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH11").ToString
            .TEXT7.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH12").ToString
            .TEXT8.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH13").ToString
            .TEXT9.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH14").ToString
            .TEXT10.Text = ds.Tables("CASHIER").Rows(BS.Position)("CSH15").ToString
        End With
    End Sub

    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        Static X As Integer
        ' Kept because the reload resets the list, so the same index is restored afterwards.
        X = BS.Position 'your position you want to keep

        UPDATERECORD()
        If writeFailed Then Exit Sub
        Call frmBanks5_Load(sender, e)

        BS.Position = X
        Call RecordCount()
    End Sub
    ''' <summary>
    ''' Updates every column except the key CSH1, matched from TEXT1. CSH13 is overwritten with the
    ''' current USERNAME, while CSH14/CSH15 come from TEXT9/TEXT10 as displayed or stamped by the
    ''' reviewer button.
    ''' </summary>
    Private Sub UPDATERECORD()
        On Error Resume Next

        Dim UPDATECOMMAND As String
        UPDATECOMMAND = " Update CASHIER SET  CSH2 = @CSH2, CSH3 = @CSH3, CSH4 = @CSH4, CSH5 = @CSH5, CSH6 = @CSH6, CSH7 = @CSH7, CSH8 = @CSH8, CSH9 = @CSH9, CSH10 = @CSH10, CSH11 = @CSH11, CSH12 = @CSH12, CSH13 = @CSH13, CSH14 = @CSH14, CSH15 = @CSH15 WHERE CSH1 = @CSH1"

        Dim SQLCOMMAND As New SqlCommand
        SQLCOMMAND.CommandType = CommandType.Text
        SQLCOMMAND.Connection = SqlConnection1
        With SQLCOMMAND
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@CSH1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@CSH2", SqlDbType.NVarChar).Value = DateTimePicker1.Text.Trim
            .Parameters.Add("@CSH3", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@CSH4", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@CSH5", SqlDbType.NVarChar).Value = ComboBox2.Text.Trim
            .Parameters.Add("@CSH6", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@CSH7", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@CSH8", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@CSH9", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@CSH10", SqlDbType.NVarChar).Value = DateTimePicker2.Text.Trim
            .Parameters.Add("@CSH11", SqlDbType.NVarChar).Value = ComboBox3.Text.Trim
            .Parameters.Add("@CSH12", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@CSH13", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@CSH14", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@CSH15", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
            .CommandText = UPDATECOMMAND
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()

        SqlConnection1.Open()
        SQLCOMMAND.ExecuteNonQuery()
        ' Set the same way as in SAVERECORD, so callers treat insert and update failures alike.
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MessageBox.Show(Err.Description)
        SqlConnection1.Close()

    End Sub

End Class
