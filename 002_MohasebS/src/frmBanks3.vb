''' <summary>
''' Keeps letters of credit and their item lines in one form. The current letter's fields sit in
''' text boxes and combo boxes, and its items show in a grid bound through relation REL1 on LOC2.
''' Load fills the shared DataSet ds3 from both tables, and each write path then calls Load again,
''' most of them restoring the remembered position. Moving the binding source runs RecordCount,
''' which sets the navigation buttons, copies the row into the boxes and recomputes the items total
''' into TEXT6, whose change cascades through the cost boxes. Letter rows go through hand-built
''' INSERT and UPDATE commands, item rows through the second adapter, and every method except the
''' Delete handler continues past failing statements.
''' </summary>
Public Class frmBanks3
    ''' <summary>
    ''' WithEvents lets bmp_PositionChanged react to each move of the current letter; BS is bound to
    ''' ds3's LETTEROFCREDITS table and drives both the boxes and the item grid.
    ''' </summary>
    Private WithEvents BS As New BindingSource
    Dim rpt As New rptBanks17
    ''' <summary>
    ''' Shared by every method and refilled in place by each reload rather than replaced.
    ''' </summary>
    Dim ds3 As New DataSet
    ''' <summary>
    ''' Set by SaveLETTEROFCREDITS and UPDATELETTEROFCREDITS after each letter write, and read by
    ''' the button and focus handlers to skip their reload when that write raised an error.
    ''' </summary>
    Private writeFailed As Boolean

    Private Sub frmBanks3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        ' Constraints stay off while both tables fill and are turned on only after REL1 exists; if
        ' an item's LOC2 has no letter, turning them on raises and the error is passed over.
        ds3.EnforceConstraints = False
        SqlConnection1.Open()
        ' Letters are ordered by LOC1, and DISPLAYRECORD relies on this order matching the
        ' positions of BS.
        Dim SQLSELECT As String = "SELECT * FROM LETTEROFCREDITS ORDER BY LOC1"
        ' LITM8 is computed, not stored: quantity 10, price 3 and LITM7 of 20 give 10 × 3 × (100 −
        ' 20) / 100 = 24.
        Dim SQLSELECT2 As String = "SELECT LITM1, LITM2, LITM3, LITM4, LITM5, LITM6, LITM7, ([LITM5] * [LITM6]) * (100 - [LITM7]) / 100 AS LITM8, LOC2 FROM LETTEROFCREDITSITEMS ORDER BY LITM2"
        SqlDataAdapter1 = New SqlClient.SqlDataAdapter(SQLSELECT, SqlConnection1)
        SqlDataAdapter2 = New SqlClient.SqlDataAdapter(SQLSELECT2, SqlConnection1)
        ' On a reload ds3 still holds both tables and REL1; Clear empties only their rows, so the
        ' fills below start from nothing.
        ds3.Clear()
        SqlDataAdapter1.Fill(ds3, "LETTEROFCREDITS")
        SqlDataAdapter2.Fill(ds3, "LETTEROFCREDITSITEMS")
        ' With True, REL1 also creates a unique key on the letters' LOC2 and a foreign key on the
        ' items'. On a reload the relation already exists, so this Add fails, the error is passed
        ' over and the first REL1 stays in use.
        ds3.Relations.Add("REL1", ds3.Tables("LETTEROFCREDITS").Columns("LOC2"), ds3.Tables("LETTEROFCREDITSITEMS").Columns("LOC2"), True)
        ds3.EnforceConstraints = True
        FILLCOMBOBOXITEMS("STOCKSITEMS", "SKITM5", LITM3)
        BS.DataSource = ds3
        BS.DataMember = "LETTEROFCREDITS"
        DataGridView1.DataSource = BS
        ' With DataMember REL1 the grid lists only the items whose LOC2 matches the current
        ' letter, switches on each move of BS, and gives new grid rows that letter's LOC2.
        DataGridView1.DataMember = "REL1"
        SqlDataAdapter1.Dispose()
        SqlDataAdapter2.Dispose()
        SqlConnection1.Close()
        ' Runs after binding, so the boxes, navigation buttons and TEXT6 reflect the first letter,
        ' or the letter the caller restores afterwards.
        RecordCount()
        SHOWBUTTON()
        FILLCOMBOBOX("SUPPLIERS", "SPLY2", ComboBox2)
        FILLCOMBOBOX("BANKS", "BNK12", ComboBox3)
    End Sub
    Private Sub TEXT6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXT6.TextChanged, TEXT7.TextChanged, TEXT8.TextChanged, TEXT9.TextChanged, TEXT10.TextChanged, TEXT11.TextChanged, TEXT12.TextChanged, TEXT13.TextChanged, TEXT14.TextChanged, TEXT15.TextChanged, TEXT16.TextChanged, TEXT17.TextChanged, TEXT18.TextChanged, TEXT19.TextChanged
        ' Each assignment below changes a box in the Handles list, so the handler re-enters and
        ' recomputes from the newer values.
        On Error Resume Next
        ' With TEXT6 = 100 and TEXT7 = 2, TEXT8 becomes 200.00; a TEXT15 of 5 gives TEXT16 = 10.00
        ' and a TEXT18 of 1 gives TEXT19 = 2.00. Val reads empty TEXT9 to TEXT14 as 0, so TEXT17 =
        ' 210.00 and TEXT20 = 212.00.
        TEXT8.Text = Format(Val(TEXT6.Text) * Val(TEXT7.Text), "Fixed")
        ' TEXT15 and TEXT18 are percentages of the TEXT8 base.
        TEXT16.Text = Format(Val(TEXT8.Text) * Val(TEXT15.Text) / 100, "Fixed")
        TEXT19.Text = Format(Val(TEXT8.Text) * Val(TEXT18.Text) / 100, "Fixed")
        TEXT17.Text = Format(Val(TEXT8.Text) + Val(TEXT16.Text) + Val(TEXT9.Text) + Val(TEXT10.Text) + Val(TEXT11.Text) + Val(TEXT12.Text) + Val(TEXT13.Text) + Val(TEXT14.Text), "Fixed")
        ' TEXT20 is not in the Handles list, so text typed into it is overwritten at the next
        ' change of any listed box.
        TEXT20.Text = Format(Val(TEXT17.Text) + Val(TEXT19.Text), "Fixed")
    End Sub
    Private Sub SumAmount()
        On Error Resume Next
        ' Sums each item's discounted subtotal, the same formula as LITM8 in the load query, for
        ' the current letter's LOC2; filtering on one LOC2 leaves at most one group, so one row or
        ' none returns.
        Dim SQLSELECT As String = "SELECT Sum((LITM5 * LITM6) * (100 - LITM7) / 100 ) AS SUMSUBTOTALS FROM LETTEROFCREDITSITEMS WHERE LOC2= @LOC2 GROUP BY LOC2"
        Dim DBCONNECT As SqlClient.SqlConnection
        ' A private connection, independent of SqlConnection1; Fill opens it and closes it again
        ' when done.
        DBCONNECT = New SqlClient.SqlConnection(constring)
        Dim DS As DataSet = New DataSet
        Dim DBCOMMAND As SqlClient.SqlDataAdapter
        DBCOMMAND = New SqlClient.SqlDataAdapter(SQLSELECT, DBCONNECT)
        DBCOMMAND.SelectCommand.Parameters.AddWithValue("@LOC2", TEXT2.Text)
        DS.Clear()
        DBCOMMAND.Fill(DS)
        ' With no items for this LOC2 no row returns and TEXT6 keeps the LOC10 value DISPLAYRECORD
        ' put there; otherwise writing TEXT6 sets off the totals chain in TEXT6_TextChanged.
        If DS.Tables(0).Rows.Count > 0 Then
            TEXT6.Text = DS.Tables(0).Rows(0)(0)
        End If
        DBCOMMAND.Dispose()
        DBCONNECT.Close()
    End Sub
    Private Sub RecordCount()
        On Error Resume Next
        Dim firstON As Boolean = False
        Dim lastON As Boolean = False
        Dim n As Integer = BS.Count
        Dim m As Integer = BS.Position + 1
        ' Shows position and count, so the third of ten letters reads 3 من 10; an empty table
        ' leaves Position at -1 and shows 0 من 0.
        RECORDSLABEL.Text = m.ToString & " من " & n.ToString
        ' Back buttons are on unless at the first letter, forward buttons unless at the table's
        ' last row; with 5 letters, Position 4 turns Next and Last off.
        If BS.Position > 0 Then firstON = True
        If BS.Position < (ds3.Tables("LETTEROFCREDITS").Rows.Count - 1) Then lastON = True
        FIRSTBUTTON.Enabled = firstON
        PREVIOUSBUTTON.Enabled = firstON
        NEXTBUTTON.Enabled = lastON
        LASTBUTTON.Enabled = lastON
        ' Boxes are filled before SumAmount, so the stored LOC10 in TEXT6 is then replaced by the
        ' live item total when items exist.
        DISPLAYRECORD()
        SumAmount()
    End Sub
    ''' <summary>
    ''' Indexes the table directly by BS.Position, which matches BS's order because BS has no sort
    ''' or filter. When Position is -1 or points at a row not yet in the table, such as one just
    ''' made by AddNew, each line fails and the boxes keep their previous text.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            ' The insert and update use these same box-to-column pairs, except that LOC25 is
            ' written from USERNAME and the insert writes no reviewer values for LOC26 and LOC27.
            .TEXT1.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC1").ToString()
            .TEXT2.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC2").ToString()
            .TEXT3.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC7").ToString()
            .TEXT4.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC8").ToString()
            .TEXT5.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC9").ToString()
            .TEXT6.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC10").ToString()
            .TEXT7.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC11").ToString()
            .TEXT8.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC12").ToString()
            .TEXT9.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC13").ToString()
            .TEXT10.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC14").ToString()
            .TEXT11.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC15").ToString()
            .TEXT12.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC16").ToString()
            .TEXT13.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC17").ToString()
            .TEXT14.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC18").ToString()
            .TEXT15.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC19").ToString()
            .TEXT16.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC20").ToString()
            .TEXT17.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC21").ToString()
            .TEXT18.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC22").ToString()
            .TEXT19.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC23").ToString()
            .TEXT20.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC24").ToString()
            .TEXT21.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC25").ToString()
            .TEXT22.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC26").ToString()
            .TEXT23.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC27").ToString()
            .DATETIMEPICKER.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC3").ToString
            .ComboBox1.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC4").ToString
            .ComboBox2.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC5").ToString
            .ComboBox3.Text = ds3.Tables("LETTEROFCREDITS").Rows(BS.Position)("LOC6").ToString
        End With
    End Sub
    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        ' Runs on each real move, including those made by AddNew and by callers restoring a
        ' position after a reload.
        RecordCount()
    End Sub
    Private Sub SHOWBUTTON()
        On Error Resume Next
        ' Only Save, Delete and Reviewer are gated here, by the flags BUTTON1, BUTTON3 and
        ' BUTTON4; other buttons are left as they are.
        SAVEBUTTON.Enabled = BUTTON1
        DELETEBUTTON.Enabled = BUTTON3
        REVIEWERBUTTON.Enabled = BUTTON4
    End Sub
    Private Sub TEXT2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT2.KeyDown, TEXT3.KeyDown, TEXT4.KeyDown, TEXT5.KeyDown, TEXT6.KeyDown, TEXT7.KeyDown, TEXT8.KeyDown, TEXT9.KeyDown, TEXT10.KeyDown, TEXT11.KeyDown, TEXT12.KeyDown, TEXT13.KeyDown, TEXT14.KeyDown, TEXT15.KeyDown, TEXT16.KeyDown, TEXT17.KeyDown, TEXT18.KeyDown, TEXT19.KeyDown, TEXT20.KeyDown, TEXT21.KeyDown, TEXT22.KeyDown, TEXT23.KeyDown, DATETIMEPICKER.KeyDown, ComboBox1.KeyDown, ComboBox2.KeyDown, ComboBox3.KeyDown, TEXT1.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter acts as Tab and moves to the next control in tab order; leaving TEXT2 this
                ' way also fires TEXT2_LostFocus.
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        ' This is read before AddNew, so the new row is not counted. With a highest LOC1 of 4 the
        ' new serial is 5. The serial comes from the highest LOC1, not from the count.
        On Error Resume Next
        Dim ID As Double = Val(ds3.Tables("LETTEROFCREDITS").Compute("MAX(LOC1)", "").ToString)
        ' Commits any pending edit on the current letter before the new row is added.
        BS.EndEdit()
        ' AddNew appends an uncommitted row and moves Position to it, which fires RecordCount;
        ' that row is not yet in the table, so DISPLAYRECORD copies nothing for it.
        BS.AddNew()
        CLEARDATA1(Me)
        ' On an empty table MAX yields no value, Val turns it into 0, and the first letter is
        ' numbered 1.
        If ID = 0 Then
            TEXT1.Text = 1
        Else
            TEXT1.Text = Val(ID) + 1
        End If
        ' The new letter is inserted only by TEXT2_LostFocus; the save and edit buttons issue
        ' UPDATEs, which change no row for a LOC1 not yet stored.
        TEXT1.Focus()
    End Sub
    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        ' Holds the position to restore, because the reload empties and refills ds3, which moves
        ' BS.
        Static y As Integer
        On Error Resume Next
        ' Puts the saving user in the box for LOC25; the update itself writes USERNAME to that
        ' column.
        TEXT21.Text = USERNAME
        y = BS.Position
        ' Refreshes TEXT6 and the totals chain from the stored items, so the header written next
        ' carries current totals.
        SumAmount()
        UPDATELETTEROFCREDITS()
        ' A failed letter update stops here, leaving the item edits in ds3 unsent.
        If writeFailed Then Exit Sub
        ' Modified item rows go first, then added and deleted ones, all through SqlDataAdapter2
        ' and ds3's item table.
        UPDATELETTEROFCREDITSITEMS()
        SaveLETTEROFCREDITSITEMS()
        RecordCount()
        ' The reload drops every pending change and refetches both tables.
        frmBanks3_Load(sender, e)
        BS.Position = y
        ' The first update ran before new items were inserted: with 24 stored and a new grid item
        ' worth 6, it wrote totals from 24, and this pass recomputes 30 from the database and
        ' writes the letter again.
        SumAmount()
        UPDATELETTEROFCREDITS()
        SaveLETTEROFCREDITSITEMS()
    End Sub
    ''' <summary>
    ''' Inserts the letter in the boxes as a new row. Values are passed as strings and converted to
    ''' the declared Int and DateTime types when the command runs, so a TEXT1 that is not a number
    ''' makes ExecuteNonQuery fail and sets writeFailed.
    ''' </summary>
    Private Sub SaveLETTEROFCREDITS()
        On Error Resume Next
        ' A letter whose LOC1 is already loaded is stored, so it is not inserted again.
        Dim n As Integer = ds3.Tables("LETTEROFCREDITS").Select("LOC1 = " & Val(TEXT1.Text.Trim)).Length
        If n > 0 Then Exit Sub
        Dim q As String = "INSERT INTO LETTEROFCREDITS (LOC1, LOC2, LOC3, LOC4, LOC5, LOC6, LOC7, LOC8, LOC9, LOC10, LOC11, LOC12, LOC13, LOC14, LOC15, LOC16, LOC17, LOC18, LOC19, LOC20, LOC21, LOC22, LOC23, LOC24, LOC25, LOC26, LOC27) VALUES     (@LOC1, @LOC2, @LOC3, @LOC4, @LOC5, @LOC6, @LOC7, @LOC8, @LOC9, @LOC10, @LOC11, @LOC12, @LOC13, @LOC14, @LOC15, @LOC16, @LOC17, @LOC18, @LOC19, @LOC20, @LOC21, @LOC22, @LOC23, @LOC24, @LOC25, @LOC26, @LOC27)"
        Dim SqlCommand1 As New SqlClient.SqlCommand()
        With SqlCommand1
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@LOC1", SqlDbType.Int).Value = TEXT1.Text.Trim
            .Parameters.Add("@LOC2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@LOC3", SqlDbType.DateTime).Value = DATETIMEPICKER.Text.Trim
            .Parameters.Add("@LOC4", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@LOC5", SqlDbType.NVarChar).Value = ComboBox2.Text.Trim
            .Parameters.Add("@LOC6", SqlDbType.NVarChar).Value = ComboBox3.Text.Trim
            .Parameters.Add("@LOC7", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@LOC8", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@LOC9", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@LOC10", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@LOC11", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@LOC12", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@LOC13", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@LOC14", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
            .Parameters.Add("@LOC15", SqlDbType.NVarChar).Value = TEXT11.Text.Trim
            .Parameters.Add("@LOC16", SqlDbType.NVarChar).Value = TEXT12.Text.Trim
            .Parameters.Add("@LOC17", SqlDbType.NVarChar).Value = TEXT13.Text.Trim
            .Parameters.Add("@LOC18", SqlDbType.NVarChar).Value = TEXT14.Text.Trim
            .Parameters.Add("@LOC19", SqlDbType.NVarChar).Value = TEXT15.Text.Trim
            .Parameters.Add("@LOC20", SqlDbType.NVarChar).Value = TEXT16.Text.Trim
            .Parameters.Add("@LOC21", SqlDbType.NVarChar).Value = TEXT17.Text.Trim
            .Parameters.Add("@LOC22", SqlDbType.NVarChar).Value = TEXT18.Text.Trim
            .Parameters.Add("@LOC23", SqlDbType.NVarChar).Value = TEXT19.Text.Trim
            .Parameters.Add("@LOC24", SqlDbType.NVarChar).Value = TEXT20.Text.Trim
            ' LOC26 and LOC27, filled later by the Reviewer button with the reviewer and date,
            ' start without values.
            .Parameters.Add("@LOC25", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@LOC26", SqlDbType.NVarChar).Value = ""
            .Parameters.Add("@LOC27", SqlDbType.NVarChar).Value = ""
            .CommandText = q
        End With
        ' Closing first lets the Open below run whatever state an earlier caller left the shared
        ' connection in, since Open on an open connection raises.
        If (SqlConnection1.State = ConnectionState.Open) Then SqlConnection1.Close()
        SqlConnection1.Open()
        SqlCommand1.ExecuteNonQuery()
        ' Err still holds any error raised earlier in this method, so a failed Open also counts as
        ' a failed write; callers read writeFailed to skip their reload.
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()
    End Sub
    ''' <summary>
    ''' Sends the item table's added rows as INSERTs and its deleted rows as DELETEs. Parameters
    ''' name source columns, so the adapter fills them from each row; LITM1 and the computed LITM8
    ''' are not inserted.
    ''' </summary>
    Private Sub SaveLETTEROFCREDITSITEMS()
        On Error Resume Next
        Dim q As String = "INSERT INTO LETTEROFCREDITSITEMS (LITM2, LITM3, LITM4, LITM5, LITM6, LITM7, LOC2) VALUES     (@LITM2, @LITM3, @LITM4, @LITM5, @LITM6, @LITM7, @LOC2)"
        Dim SqlCommand1 As New SqlClient.SqlCommand()
        With SqlCommand1
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@LITM2", SqlDbType.Int, 4, "LITM2")
            .Parameters.Add("@LITM3", SqlDbType.NVarChar, 255, "LITM3")
            .Parameters.Add("@LITM4", SqlDbType.NVarChar, 255, "LITM4")
            .Parameters.Add("@LITM5", SqlDbType.Float, 8, "LITM5")
            .Parameters.Add("@LITM6", SqlDbType.Float, 8, "LITM6")
            .Parameters.Add("@LITM7", SqlDbType.Float, 8, "LITM7")
            .Parameters.Add("@LOC2", SqlDbType.Int, 4, "LOC2")
            .CommandText = q
        End With
        If (SqlConnection1.State = ConnectionState.Open) Then SqlConnection1.Close()
        SqlConnection1.Open()
        SqlDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "LETTEROFCREDITSITEMS", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("LITM1", "LITM1"), New System.Data.Common.DataColumnMapping("LITM2", "LITM2"), New System.Data.Common.DataColumnMapping("LITM3", "LITM3"), New System.Data.Common.DataColumnMapping("LITM4", "LITM4"), New System.Data.Common.DataColumnMapping("LITM5", "LITM5"), New System.Data.Common.DataColumnMapping("LITM6", "LITM6"), New System.Data.Common.DataColumnMapping("LITM7", "LITM7"), New System.Data.Common.DataColumnMapping("LITM8", "LITM8"), New System.Data.Common.DataColumnMapping("LOC2", "LOC2")})})
        SqlDataAdapter2.InsertCommand = SqlCommand1
        SqlDataAdapter2.DeleteCommand = New SqlClient.SqlCommand("DELETE FROM LETTEROFCREDITSITEMS WHERE LITM1 = @LITM1", SqlConnection1)
        ' Deleted rows keep only original values, so the key is read from DataRowVersion.Original.
        SqlDataAdapter2.DeleteCommand.Parameters.Add("@LITM1", SqlDbType.Int, 4, "LITM1").SourceVersion = DataRowVersion.Original
        ' Callers run UPDATELETTEROFCREDITSITEMS first: its Update accepts the modified rows, so
        ' this call meets only added and deleted ones, and after a reload it finds none.
        SqlDataAdapter2.Update(ds3, "LETTEROFCREDITSITEMS")
        SqlConnection1.Close()
    End Sub
    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        ' The letter is passed by TEXT1 and LOC1, its items by TEXT2 and LOC2, the column REL1
        ' links them on; this handler has no On Error Resume Next, and the reload afterwards shows
        ' the first letter.
        MYDELETERECORD("LETTEROFCREDITS", "LOC1", TEXT1, BS, True)
        MYDELETERECORD("LETTEROFCREDITSITEMS", "LOC2", TEXT2, BS, True)
        frmBanks3_Load(sender, e)
    End Sub
    Private Sub REVIEWERBUTTON_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        Static x As Integer
        On Error Resume Next
        x = BS.Position
        TEXT22.Text = USERNAME
        ' Stamps the reviewer and today's date, day-month-year with dashes, into the boxes for
        ' LOC26 and LOC27; only the letter is written, and item edits pending in the grid are
        ' dropped by the reload.
        TEXT23.Text = Format(Now.Date, "dd-MM-yyyy")
        UPDATELETTEROFCREDITS()
        If writeFailed Then Exit Sub
        frmBanks3_Load(sender, e)
        BS.Position = x
        ' Refreshes boxes and buttons for the restored letter even when setting x caused no move.
        RecordCount()
    End Sub
    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        ' Setting Position fires RecordCount through PositionChanged only when it changes; the
        ' explicit call refreshes the form when it does not.
        BS.Position = 0
        RecordCount()
    End Sub
    Private Sub PREVIOUSBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PREVIOUSBUTTON.Click
        On Error Resume Next
        ' RecordCount disables Previous at Position 0, so from the button this step stays in
        ' range.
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
        ' Count includes a row added by AddNew and not yet saved, so Last can land on it.
        BS.Position = BS.Count - 1
        RecordCount()
    End Sub
    ''' <summary>
    ''' Leaving the LOC2 box inserts a letter row not yet stored at once and reloads, so that the new LOC2 exists
    ''' in ds3 before item rows are entered under REL1.
    ''' </summary>
    Private Sub TEXT2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TEXT2.LostFocus
        Static w As Integer
        On Error Resume Next
        ' Nothing happens when TEXT1 is empty or its LOC1 is already loaded, so changing LOC2 on a
        ' stored letter is left to the save or edit button.
        If TEXT1.Text.Trim = "" Or ds3.Tables("LETTEROFCREDITS").Select("LOC1 = " & Val(TEXT1.Text.Trim)).Length > 0 Then Exit Sub
        w = BS.Position
        SaveLETTEROFCREDITS()
        If writeFailed Then Exit Sub
        frmBanks3_Load(sender, e)
        ' With four letters, AddNew put the new row at Position 4; after the reload the inserted
        ' letter, having the highest LOC1, sorts last and is again at index 4.
        BS.Position = w
    End Sub
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        Static z As Integer
        On Error Resume Next
        z = BS.Position
        ' Same write order as SAVEBUTTON, without stamping TEXT21, recomputing TEXT6 or the second
        ' pass: letter, modified items, added and deleted items, then reload.
        UPDATELETTEROFCREDITS()
        If writeFailed Then Exit Sub
        UPDATELETTEROFCREDITSITEMS()
        SaveLETTEROFCREDITSITEMS()
        RecordCount()
        frmBanks3_Load(sender, e)
        BS.Position = z
    End Sub
    ''' <summary>
    ''' Overwrites every column of the stored letter whose LOC1 equals TEXT1. LOC1 is both set and
    ''' matched, so a letter is never renumbered here; a TEXT1 with no stored row updates nothing
    ''' and raises no error, so writeFailed stays False.
    ''' </summary>
    Private Sub UPDATELETTEROFCREDITS()
        On Error Resume Next
        Dim q As String = "Update LETTEROFCREDITS SET   LOC1 = @LOC1, LOC2 = @LOC2, LOC3 = @LOC3, LOC4 = @LOC4, LOC5 = @LOC5, LOC6 = @LOC6, LOC7 = @LOC7, LOC8 = @LOC8, LOC9 = @LOC9, LOC10 = @LOC10, LOC11 = @LOC11, LOC12 = @LOC12, LOC13 = @LOC13, LOC14 = @LOC14, LOC15 = @LOC15, LOC16 = @LOC16, LOC17 = @LOC17, LOC18 = @LOC18, LOC19 = @LOC19, LOC20 = @LOC20, LOC21 = @LOC21, LOC22 = @LOC22, LOC23 = @LOC23, LOC24 = @LOC24, LOC25 = @LOC25, LOC26 = @LOC26, LOC27 = @LOC27 WHERE  LOC1 = @LOC1"
        Dim SqlCommand1 As New SqlClient.SqlCommand()
        With SqlCommand1
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@LOC1", SqlDbType.Int).Value = TEXT1.Text.Trim
            .Parameters.Add("@LOC2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@LOC3", SqlDbType.DateTime).Value = DATETIMEPICKER.Text.Trim
            .Parameters.Add("@LOC4", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@LOC5", SqlDbType.NVarChar).Value = ComboBox2.Text.Trim
            .Parameters.Add("@LOC6", SqlDbType.NVarChar).Value = ComboBox3.Text.Trim
            .Parameters.Add("@LOC7", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@LOC8", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@LOC9", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@LOC10", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@LOC11", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@LOC12", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@LOC13", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@LOC14", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
            .Parameters.Add("@LOC15", SqlDbType.NVarChar).Value = TEXT11.Text.Trim
            .Parameters.Add("@LOC16", SqlDbType.NVarChar).Value = TEXT12.Text.Trim
            .Parameters.Add("@LOC17", SqlDbType.NVarChar).Value = TEXT13.Text.Trim
            .Parameters.Add("@LOC18", SqlDbType.NVarChar).Value = TEXT14.Text.Trim
            .Parameters.Add("@LOC19", SqlDbType.NVarChar).Value = TEXT15.Text.Trim
            .Parameters.Add("@LOC20", SqlDbType.NVarChar).Value = TEXT16.Text.Trim
            .Parameters.Add("@LOC21", SqlDbType.NVarChar).Value = TEXT17.Text.Trim
            .Parameters.Add("@LOC22", SqlDbType.NVarChar).Value = TEXT18.Text.Trim
            .Parameters.Add("@LOC23", SqlDbType.NVarChar).Value = TEXT19.Text.Trim
            .Parameters.Add("@LOC24", SqlDbType.NVarChar).Value = TEXT20.Text.Trim
            ' LOC25 takes the current USERNAME on each update; LOC26 and LOC27 keep what the
            ' Reviewer button put in TEXT22 and TEXT23.
            .Parameters.Add("@LOC25", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@LOC26", SqlDbType.NVarChar).Value = TEXT22.Text.Trim
            .Parameters.Add("@LOC27", SqlDbType.NVarChar).Value = TEXT23.Text.Trim
            .CommandText = q
        End With
        If (SqlConnection1.State = ConnectionState.Open) Then SqlConnection1.Close()
        SqlConnection1.Open()
        SqlCommand1.ExecuteNonQuery()
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()
    End Sub
    ''' <summary>
    ''' Writes back grid-edited item rows matched on LITM1, with each parameter read from the row's
    ''' current value.
    ''' </summary>
    Private Sub UPDATELETTEROFCREDITSITEMS()
        On Error Resume Next
        Dim q As String = "Update LETTEROFCREDITSITEMS SET   LITM2 = @LITM2, LITM3 = @LITM3, LITM4 = @LITM4, LITM5 = @LITM5, LITM6 = @LITM6, LITM7 = @LITM7, LOC2 = @LOC2 WHERE   LITM1 = @LITM1"
        Dim SqlCommand1 As New SqlClient.SqlCommand()
        With SqlCommand1
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@LITM1", SqlDbType.Int, 4, "LITM1")
            .Parameters.Add("@LITM2", SqlDbType.Int, 4, "LITM2")
            .Parameters.Add("@LITM3", SqlDbType.NVarChar, 255, "LITM3")
            .Parameters.Add("@LITM4", SqlDbType.NVarChar, 255, "LITM4")
            .Parameters.Add("@LITM5", SqlDbType.Float, 8, "LITM5")
            .Parameters.Add("@LITM6", SqlDbType.Float, 8, "LITM6")
            .Parameters.Add("@LITM7", SqlDbType.Float, 8, "LITM7")
            .Parameters.Add("@LOC2", SqlDbType.Int, 4, "LOC2")
            .CommandText = q
        End With
        If (SqlConnection1.State = ConnectionState.Open) Then SqlConnection1.Close()
        SqlConnection1.Open()
        SqlDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "LETTEROFCREDITSITEMS", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("LITM1", "LITM1"), New System.Data.Common.DataColumnMapping("LITM2", "LITM2"), New System.Data.Common.DataColumnMapping("LITM3", "LITM3"), New System.Data.Common.DataColumnMapping("LITM4", "LITM4"), New System.Data.Common.DataColumnMapping("LITM5", "LITM5"), New System.Data.Common.DataColumnMapping("LITM6", "LITM6"), New System.Data.Common.DataColumnMapping("LITM7", "LITM7"), New System.Data.Common.DataColumnMapping("LITM8", "LITM8"), New System.Data.Common.DataColumnMapping("LOC2", "LOC2")})})
        SqlDataAdapter2.UpdateCommand = SqlCommand1
        ' Selecting DataViewRowState.ModifiedCurrent passes only modified rows, so no insert or
        ' delete command is needed for this Update.
        SqlDataAdapter2.Update(ds3.Tables("LETTEROFCREDITSITEMS").Select("", "", DataViewRowState.ModifiedCurrent))
        SqlConnection1.Close()
    End Sub
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        On Error Resume Next
        Dim SQLSELECT As String = "SELECT DISTINCT SKITM4,SKITM8,SKITM5 FROM STOCKSITEMS WHERE SKITM5 = @SKITM5"
        Dim DBCONNECT As SqlClient.SqlConnection
        DBCONNECT = New SqlClient.SqlConnection(constring)
        Dim DS As DataSet = New DataSet
        Dim DBCOMMAND As SqlClient.SqlDataAdapter
        DBCOMMAND = New SqlClient.SqlDataAdapter(SQLSELECT, DBCONNECT)
        ' SQL Server ignores trailing spaces when comparing strings with =, so the appended space
        ' does not change which stock rows match.
        DBCOMMAND.SelectCommand.Parameters.AddWithValue("@SKITM5", Me.DataGridView1.CurrentRow.Cells(2).Value & " ")
        DS.Clear()
        DBCOMMAND.Fill(DS)
        ' The lookup runs for a change in any cell, but its result is used only when the current
        ' cell is in column index 2: the first match's SKITM4 and SKITM8 go into columns 3 and 4
        ' of that row, and no match leaves them unchanged.
        If Me.DataGridView1.CurrentCell.ColumnIndex = 2 Then
            If DS.Tables(0).Rows.Count > 0 Then
                Me.DataGridView1.CurrentRow.Cells(3).Value = DS.Tables(0).Rows(0)(0)
                Me.DataGridView1.CurrentRow.Cells(4).Value = DS.Tables(0).Rows(0)(1)
            End If
        End If
        DBCOMMAND.Dispose()
        DBCONNECT.Close()
    End Sub
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Handling the event, even with an empty body, keeps the grid from showing its default
        ' error dialog when a cell value cannot be converted or committed.
        On Error Resume Next
    End Sub
End Class
