' Keeps supplier movement rows from the SUPPLIERSMOVE table. The load handler fills the dataset ds
' and binds it to BS. Each change of BS.Position runs RecordCount, which updates the counter and
' the navigation buttons, and then DISPLAYRECORD copies the current row into text boxes and combo
' boxes that are not data-bound. Save, edit and delete write straight to the database through the
' shared SqlConnection1 and then rerun the load handler, so callers must restore the position
' afterwards. A row's running balance TEXT6 is the previous balance TEXT3 plus TEXT5 minus TEXT4,
' and it is also copied into the supplier's SPLY10.
Imports System.Data.SqlClient
Public Class frmSupplies4
    ''' <summary>
    ''' WithEvents lets BS_PositionChanged redisplay a row whenever navigation or a reload moves the
    ''' current position.
    ''' </summary>
    Private WithEvents BS As New BindingSource
    Private rpt As New rptSupplies28
    ''' <summary>
    ''' Set by SAVERECORD so that SAVEBUTTON_Click can skip the reload when the insert raised an
    ''' error.
    ''' </summary>
    Private writeFailed As Boolean

    Private Sub frmSupplies4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        ' Constraints are off while ds is cleared and refilled and are switched back on once the
        ' rows are in place.
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim query As String

        query = "SELECT * FROM SUPPLIERSMOVE ORDER BY SMOV1"
        SqlDataAdapter1 = New SqlClient.SqlDataAdapter(query, SqlConnection1)
        ' Clearing first makes each reload, including those after save, edit and delete, replace
        ' the rows instead of appending to them.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "SUPPLIERSMOVE")
        BS.DataSource = ds
        BS.DataMember = "SUPPLIERSMOVE"
        ds.EnforceConstraints = True
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        SHOWBUTTON()
        FILLCOMBOBOX("SUPPLIERS", "SPLY2", ComboBox1)
        FILLCOMBOBOX("BANKS", "BNK12", ComboBox4)
        FILLCOMBOBOX("SUPPLIERSMOVE", "SMOV2", ComboBox5)

        ' Shows the counter and the row at the position BS holds after the rebinding; callers that
        ' need a particular row set BS.Position afterwards.
        RecordCount()
    End Sub

    ''' <summary>
    ''' Builds the "position من count" label, for example "1 من 5" at position 0 of 5 rows. At
    ''' position 0, First and Previous are disabled. At position 4 of 5, Next and Last are disabled.
    ''' It finishes by redisplaying the row.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim bFirst As Boolean = False
        Dim bLast As Boolean = False
        Dim iPosition, iCount As Integer
        iCount = BS.Count
        iPosition = BS.Position + 1
        RECORDSLABEL.Text = iPosition.ToString & " " & "من" & " " & iCount.ToString
        If BS.Position > 0 Then bFirst = True
        ' Compares against the table's row count, which matches BS.Count while BS has no filter.
        If (BS.Position) < ds.Tables("SUPPLIERSMOVE").Rows.Count - 1 Then bLast = True
        FIRSTBUTTON.Enabled = bFirst
        PREVIOUSBUTTON.Enabled = bFirst
        NEXTBUTTON.Enabled = bLast
        LASTBUTTON.Enabled = bLast
        DISPLAYRECORD()
    End Sub

    ''' <summary>
    ''' Explicit RecordCount calls in the navigation handlers still matter, because this event does
    ''' not fire when the position stays the same, such as First at row 0.
    ''' </summary>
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
    ''' Picking a supplier recomputes that supplier's previous balance for the movement number
    ''' currently in TEXT1.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        On Error Resume Next
        SEARCHPREVIOUSBALANCEVENDERS()
    End Sub

    ''' <summary>
    ''' Stores TEXT6 as the current balance SPLY10 of the supplier whose SPLY2 equals ComboBox1. The
    ''' shared connection is closed first because opening an already open SqlConnection throws.
    ''' </summary>
    Private Sub UPDATENOWBALANCEVENDERS()
        On Error Resume Next
        Dim mysql As String = "UPDATE SUPPLIERS SET SPLY10 = @VENDARNOWBALANCE " & _
                "WHERE SPLY2=@SPLY2"
        Dim mycom As New SqlCommand(mysql, SqlConnection1)
        mycom.Parameters.Add("@VENDARNOWBALANCE", SqlDbType.Float).Value = TEXT6.Text
        mycom.Parameters.Add("@SPLY2", SqlDbType.NVarChar).Value = ComboBox1.Text

        If SqlConnection1.State = ConnectionState.Open Then _
        SqlConnection1.Close()
        SqlConnection1.Open()
        mycom.ExecuteNonQuery()
        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' Sums SMOV10 and SMOV11 over this supplier's rows with SMOV1 below Val(TEXT1) and sets TEXT3
    ''' to the SMOV11 sum minus the SMOV10 sum. For example, earlier SMOV11 totals of 500 and SMOV10
    ''' totals of 200 give 300.
    ''' </summary>
    Private Sub SEARCHPREVIOUSBALANCEVENDERS()
        On Error Resume Next
        Dim myadapt1 As SqlDataAdapter
        ' Uses its own connection, so SqlConnection1 is left as it is.
        Dim myconn As SqlConnection = New SqlConnection(constring)
        Dim myds As DataSet
        Dim mysql As String

        mysql = "SELECT Sum(SUPPLIERSMOVE.SMOV10) AS SumDEBIT,Sum(SUPPLIERSMOVE.SMOV11) AS SumCREDIT " & _
                "FROM SUPPLIERSMOVE  WHERE (SUPPLIERSMOVE.SMOV2)=@SMOV2 AND SUPPLIERSMOVE.SMOV1 <'" & Val(TEXT1.Text) & "'"

        myds = New DataSet
        myadapt1 = New SqlDataAdapter(mysql, myconn)
        myadapt1.SelectCommand.Parameters.Add("@SMOV2", SqlDbType.NVarChar).Value = ComboBox1.Text
        myds.Clear()
        myadapt1.Fill(myds, "SUPPLIERSMOVE")
        ' An aggregate without GROUP BY returns one row even when nothing matches. The sums are
        ' then NULL, ToString gives an empty string, Val gives 0, and TEXT3 becomes 0.
        If myds.Tables(0).Rows.Count > 0 Then

            TEXT3.Text = Val(myds.Tables(0).Rows(0).Item(1).ToString) - Val(myds.Tables(0).Rows(0).Item(0).ToString)

        Else
            TEXT3.Text = "0"

        End If


        myadapt1.Dispose()
        myconn.Close()
    End Sub

    ''' <summary>
    ''' Recomputes the balance when any of its three inputs changes, formatted with two decimals.
    ''' With TEXT3 = 300, TEXT5 = 100 and TEXT4 = 50, TEXT6 becomes 350.00.
    ''' </summary>
    Private Sub TEXT3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXT3.TextChanged, TEXT4.TextChanged, TEXT5.TextChanged
        On Error Resume Next
        TEXT6.Text = Format((Val(TEXT3.Text) + Val(TEXT5.Text) - Val(TEXT4.Text)), "Fixed")


    End Sub


    ''' <summary>
    ''' Enter acts as Tab, so the listed fields can be filled in order from the keyboard.
    ''' </summary>
    Private Sub TEXT2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT2.KeyDown, TEXT3.KeyDown, TEXT4.KeyDown, TEXT5.KeyDown, TEXT6.KeyDown, TEXT7.KeyDown, TEXT8.KeyDown, TEXT9.KeyDown, ComboBox1.KeyDown, ComboBox2.KeyDown, ComboBox3.KeyDown, ComboBox4.KeyDown, DateTimePicker1.KeyDown, DateTimePicker2.KeyDown
        On Error Resume Next

        Select Case e.KeyCode
            Case Keys.Enter
                SendKeys.SendWait("{TAB}")

        End Select
    End Sub

    ''' <summary>
    ''' Prepares a new entry: clears the fields, proposes the next movement number in TEXT1, and
    ''' puts the cursor in TEXT2.
    ''' </summary>
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next

        CLEARDATA()
        MAXRECORD()
        TEXT2.Focus()
    End Sub

    'ROUTINES REQUIRED BY YOUR BUTTONS
    Private Sub CLEARDATA()
        ' Only the form's direct children are cleared; text boxes or combo boxes inside container
        ' controls keep their text.
        On Error Resume Next
        For Each ctl As Control In Me.Controls
            If TypeOf ctl Is TextBox Or TypeOf ctl Is ComboBox Then
                ctl.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Proposes MAX(SMOV1) + 1, so a maximum of 41 gives 42. On an empty table MAX returns NULL,
    ''' the conversion to Integer fails and is resumed, tname stays 0, and TEXT1 becomes 1.
    ''' </summary>
    Private Sub MAXRECORD()
        On Error Resume Next
        Dim myscalar As String, tname As Integer
        Dim mycom As SqlCommand

        myscalar = "SELECT MAX(SMOV1) FROM SUPPLIERSMOVE"
        mycom = New SqlCommand
        With mycom
            .CommandType = CommandType.Text
            .Connection = SqlConnection1

            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            SqlConnection1.Open()

            .CommandText = myscalar
            tname = .ExecuteScalar
        End With
        TEXT1.Text = Val(tname) + 1
        SqlConnection1.Close()
    End Sub

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("SUPPLIERSMOVE", "SMOV1", TEXT1, BS, True)
        ' Reloads the dataset so BS and the display reflect the table after the delete.
        frmSupplies4_Load(sender, e)
    End Sub


    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        Dim frm As New frmPrint
        rpt = New rptSupplies28
        ' Both strings are arguments for the report formula's DateTime(year, month, day, hour,
        ' minute, second), with the time given as zeros.
        Dim str1 As String = Format(Me.DateTimePicker3.Value, "yyy, MM, dd, 00, 00, 000")
        Dim str2 As String = Format(Me.DateTimePicker4.Value, "yyy, MM, dd, 00, 00, 00")
        Dim ttext As CrystalDecisions.CrystalReports.Engine.TextObject
        On Error Resume Next
        If RadioButton1.Checked Then


            ' The prompt appears only when both date pickers are unchecked; one checked picker is
            ' enough to continue.
            If Me.DateTimePicker3.Checked = False And DateTimePicker4.Checked = False Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            ElseIf Len(Me.ComboBox5.Text) = 0 Then
                MessageBox.Show("من فضلك حدد اسم المورد  ", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox5.Focus()
                Exit Sub
            End If

            GETSERVERNAMEANDDATABASENAME(rpt, "AQSA", "", "")
            ' Restricts the report to rows whose SMOV4 falls in the date range and whose SMOV2
            ' matches ComboBox5. Single quotes in the name are doubled so the literal stays intact
            ' inside the formula.
            rpt.RecordSelectionFormula = "{SUPPLIERSMOVE.SMOV4} in DateTime (" & str1 & _
            ") to DateTime (" & str2 & ")AND {SUPPLIERSMOVE.SMOV2} " & _
            "like '" & Replace(ComboBox5.Text, "'", "''") & "'"

        ElseIf RadioButton2.Checked Then


            If Me.DateTimePicker3.Checked = False And DateTimePicker4.Checked = False Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            End If

            GETSERVERNAMEANDDATABASENAME(rpt, "AQSA", "", "")
            rpt.RecordSelectionFormula = "{SUPPLIERSMOVE.SMOV4} in DateTime (" & str1 & _
            ") to DateTime (" & str2 & ")"

        End If


        ' Fills the report's Text3 heading with the chosen period, both dates in dd - MM - yyyy
        ' form.
        ttext = rpt.Section1.ReportObjects("Text3")
        ttext.Text = "خلال الفترة من" & Format(Me.DateTimePicker3.Value, "dd - MM - yyyy") & " الى " & _
        Format(Me.DateTimePicker4.Value, "dd - MM - yyyy")

        frm.CrystalReportViewer1.ReportSource = rpt
        frm.CrystalReportViewer1.Zoom(65)
        frm.CrystalReportViewer1.RefreshReport()
        frm.Show()

    End Sub


    Dim reviewrecord As Integer
    ''' <summary>
    ''' Stamps the current row with the user in TEXT8 and today's date in TEXT9, saves it through
    ''' the edit path, and returns to the same row after the reload.
    ''' </summary>
    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        reviewrecord = BS.Position
        TEXT8.Text = USERNAME
        TEXT9.Text = Format(Now.Date, "dd-MM-yyyy")
        EDITBUTTON_Click(sender, e)
        BS.Position = reviewrecord
        RecordCount()

    End Sub

    ''' <summary>
    ''' Replays balances for every row in BS order. Setting BS.Position displays the row, the search
    ''' recomputes TEXT3 from the supplier's earlier rows, and the TextChanged handler refreshes
    ''' TEXT6. UPDATERECORD then writes the row back, including SMOV13 set to the current USERNAME.
    ''' The progress bar tracks the row index.
    ''' </summary>
    Private Sub BALANCEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BALANCEBUTTON.Click
        On Error Resume Next
        Cursor = Cursors.WaitCursor
        Dim nextrec As Integer
        For nextrec = 0 To BS.Count - 1
            BS.Position = nextrec
            ProgressBar1.Visible = True
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = BS.Count - 1
            ProgressBar1.Value = nextrec
            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            SEARCHPREVIOUSBALANCEVENDERS()
            ' UPDATENOWBALANCEVENDERS follows each row's update, so each supplier's SPLY10 is left
            ' holding the TEXT6 of the last row handled for that supplier.
            UPDATERECORD()
            UPDATENOWBALANCEVENDERS()
        Next
        ' Returns to the first row once the loop has finished.
        FIRSTBUTTON_Click(sender, e)
        ProgressBar1.Visible = False
        Cursor = Cursors.Default
    End Sub

    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        BS.Position = 0
        RecordCount()


    End Sub

    Private Sub PREVIOUSBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PREVIOUSBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position - 1
        RecordCount()

    End Sub

    Private Sub NEXTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEXTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position + 1
        RecordCount()

    End Sub

    Private Sub LASTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LASTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Count - 1
        RecordCount()

    End Sub

    Private Sub BUTTONCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUTTONCANCEL.Click
        On Error Resume Next
        ' The controls are not bound to BS, so RecordCount redisplaying the stored row is what
        ' discards the typed changes.
        BS.CancelEdit()
        RecordCount()

    End Sub

    Private Sub RadioButton1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        On Error Resume Next
        ' The supplier picker is used only by the per-supplier report mode.
        ComboBox5.Enabled = True
    End Sub

    Private Sub RadioButton2_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        On Error Resume Next
        ComboBox5.Enabled = False
    End Sub

    Dim nextrecord As Integer
    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next
        ' Holds the row count before the insert and is used after the reload to move towards the
        ' end of the list.
        nextrecord = BS.Count
        SAVERECORD()
        If writeFailed Then Exit Sub
        frmSupplies4_Load(sender, e)
        BS.Position = nextrecord + 1
        RecordCount()
    End Sub

    ''' <summary>
    ''' Inserts a new SUPPLIERSMOVE row from the fields and, on success, copies TEXT6 to the
    ''' supplier's SPLY10. Parameters are matched by name, so SMOV5 being added before SMOV4 does
    ''' not matter.
    ''' </summary>
    Private Sub SAVERECORD()
        On Error Resume Next
        Dim mysql As String = "INSERT INTO SUPPLIERSMOVE(SMOV1, SMOV2, SMOV3, SMOV4, SMOV5, SMOV6, SMOV7, SMOV8, SMOV9, " & _
                     "SMOV10, SMOV11, SMOV12, SMOV13, SMOV14, SMOV15) " & _
                     "VALUES     (@SMOV1, @SMOV2, @SMOV3, @SMOV4, @SMOV5, @SMOV6, @SMOV7, @SMOV8, @SMOV9, @SMOV10, @SMOV11, @SMOV12, " & _
                     "@SMOV13, @SMOV14, @SMOV15)"

        Dim mycom As New SqlCommand
        With mycom
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@SMOV1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@SMOV2", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@SMOV3", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@SMOV5", SqlDbType.NVarChar).Value = ComboBox2.Text.Trim
            .Parameters.Add("@SMOV4", SqlDbType.NVarChar).Value = DateTimePicker1.Text.Trim
            .Parameters.Add("@SMOV6", SqlDbType.NVarChar).Value = ComboBox3.Text.Trim
            .Parameters.Add("@SMOV7", SqlDbType.NVarChar).Value = ComboBox4.Text.Trim
            .Parameters.Add("@SMOV8", SqlDbType.NVarChar).Value = DateTimePicker2.Text.Trim
            .Parameters.Add("@SMOV9", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@SMOV10", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@SMOV11", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@SMOV12", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            ' SMOV13 takes the logged-in USERNAME, not the displayed TEXT7.
            .Parameters.Add("@SMOV13", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@SMOV14", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@SMOV15", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .CommandText = mysql
        End With

        If SqlConnection1.State = ConnectionState.Open Then _
        SqlConnection1.Close()
        SqlConnection1.Open()
        mycom.ExecuteNonQuery()
        ' The On Error statement clears Err and later successful lines do not, so a nonzero number
        ' here means a failure anywhere from building the command through executing it.
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MessageBox.Show(Err.Description)
        SqlConnection1.Close()
        If writeFailed Then Exit Sub

        UPDATENOWBALANCEVENDERS()

    End Sub

    ''' <summary>
    ''' Copies the row at BS.Position by indexing the table directly, which assumes BS shows the
    ''' table rows in their own order. With no rows the position is -1, each line's error is
    ''' resumed, and the controls keep their old text.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me

            ' TEXT1 is set first, so a previous-balance lookup triggered by the ComboBox1 change
            ' uses this row's number. Lines below then overwrite TEXT3 and TEXT6 with the stored
            ' values.
            .TEXT1.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV1").ToString
            .ComboBox1.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV2").ToString
            .TEXT2.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV3").ToString
            .ComboBox2.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV5").ToString
            .DateTimePicker1.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV4").ToString
            .ComboBox3.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV6").ToString
            .ComboBox4.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV7").ToString
            .DateTimePicker2.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV8").ToString
            .TEXT3.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV9").ToString
            .TEXT4.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV10").ToString
            .TEXT5.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV11").ToString
            ' Placed after TEXT3 to TEXT5, so the stored balance replaces the value the
            ' TextChanged handler recomputed.
            .TEXT6.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV12").ToString
            .TEXT7.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV13").ToString
            .TEXT8.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV14").ToString
            .TEXT9.Text = ds.Tables("SUPPLIERSMOVE").Rows(BS.Position).Item("SMOV15").ToString
        End With
    End Sub

    Dim editrecord As Integer
    ''' <summary>
    ''' Writes the displayed row back, reloads, and restores the row that was showing.
    ''' </summary>
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        editrecord = BS.Position
        UPDATERECORD()
        frmSupplies4_Load(sender, e)
        BS.Position = editrecord
        RecordCount()
    End Sub

    ''' <summary>
    ''' Rewrites every column except the key from the fields; the WHERE clause matches SMOV1 to
    ''' TEXT1, so a changed TEXT1 updates a different row or none.
    ''' </summary>
    Private Sub UPDATERECORD()
        On Error Resume Next
        Dim mysql As String = " Update SUPPLIERSMOVE SET  SMOV2 = @SMOV2, SMOV3 = @SMOV3, SMOV4 = @SMOV4, SMOV5 = @SMOV5, SMOV6 = @SMOV6, SMOV7 = @SMOV7, SMOV8 = @SMOV8, SMOV9 = @SMOV9, SMOV10 = @SMOV10, SMOV11 = @SMOV11, SMOV12 = @SMOV12, SMOV13 = @SMOV13, SMOV14 = @SMOV14, SMOV15 = @SMOV15 WHERE SMOV1 = @SMOV1"
        Dim mycom As New SqlCommand
        mycom.CommandType = CommandType.Text
        mycom.Connection = SqlConnection1

        With mycom
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@SMOV1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@SMOV2", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@SMOV3", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@SMOV5", SqlDbType.NVarChar).Value = ComboBox2.Text.Trim
            .Parameters.Add("@SMOV4", SqlDbType.NVarChar).Value = DateTimePicker1.Text.Trim
            .Parameters.Add("@SMOV6", SqlDbType.NVarChar).Value = ComboBox3.Text.Trim
            .Parameters.Add("@SMOV7", SqlDbType.NVarChar).Value = ComboBox4.Text.Trim
            .Parameters.Add("@SMOV8", SqlDbType.NVarChar).Value = DateTimePicker2.Text.Trim
            .Parameters.Add("@SMOV9", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@SMOV10", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@SMOV11", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@SMOV12", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@SMOV13", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@SMOV14", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@SMOV15", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .CommandText = mysql
        End With
        ' As in the other write routines, the shared connection is closed first so the Open that
        ' follows does not fail on an open connection.
        If SqlConnection1.State = ConnectionState.Open Then _
        SqlConnection1.Close()
        SqlConnection1.Open()
        mycom.ExecuteNonQuery()
        SqlConnection1.Close()

    End Sub

End Class
