''' <summary>
''' Purchase invoice form. The BUYS table holds one row per invoice header, and BUYSITEMS holds its
''' item lines, linked by the invoice number BUY2. Every handler uses On Error Resume Next, so a
''' failing step is skipped silently and the steps after it still run; only a failed header write
''' is shown, and it stops the save, edit or review, or the reload after the number is left.
''' </summary>
Public Class frmSupplies2

    ''' <summary>
    ''' Binding source over the BUYS table. Its Position is the current invoice that DISPLAYRECORD
    ''' shows and that the grid follows through REL1, and the save, edit and review handlers restore
    ''' it after reloading.
    ''' </summary>
    Private WithEvents BS As New BindingSource
    ''' <summary>
    ''' SaveBUYS and UPDATEBUYS set this from the error state after their header command. Callers
    ''' read it straight afterwards to stop before they touch lines or reload.
    ''' </summary>
    Private writeFailed As Boolean

    ''' <summary>
    ''' Loads both tables into ds, sets up the bindings and refreshes the display. It also serves as
    ''' the reload after every write, so the tables are emptied first and filled fresh from the
    ''' database.
    ''' </summary>
    Private Sub frmSupplies2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        ' Constraints stay off while the two tables fill and REL1 is added, then are switched back
        ' on, so lines can load before the relation exists.
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim MYSELECT1 As String = "SELECT * FROM BUYS ORDER BY BUY1"
        ' BITM8 is not stored; each line computes it as BITM5 times BITM6, reduced by BITM7
        ' percent. For example, BITM5 = 4, BITM6 = 25 and BITM7 = 10 give 100 * 90 / 100 = 90.
        ' SumAmount sums the same expression.
        Dim MYSELECT2 As String = "SELECT BITM1, BITM2, BITM3, BITM4, BITM5, BITM6, BITM7, ([BITM5] * [BITM6]) * (100 - [BITM7]) / 100 AS BITM8, BUY2 FROM BUYSITEMS ORDER BY BITM2"
        SqlDataAdapter1 = New SqlClient.SqlDataAdapter(MYSELECT1, SqlConnection1)

        SqlDataAdapter2 = New SqlClient.SqlDataAdapter(MYSELECT2, SqlConnection1)
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "BUYS")
        SqlDataAdapter2.Fill(ds, "BUYSITEMS")
        ' REL1 links each line to the header with the same BUY2, and the last argument True adds
        ' the matching constraints. On a reload the relation already exists, so this Add raises an
        ' error that Resume Next skips, and the first relation stays in use.
        ds.Relations.Add("REL1", ds.Tables("BUYS").Columns("BUY2"), ds.Tables("BUYSITEMS").Columns("BUY2"), True)

        ds.EnforceConstraints = True
        ' The lookup in DataGridView1_CellValueChanged matches against SKITM5, the same
        ' STOCKSITEMS column passed here.
        FILLCOMBOBOXITEMS("STOCKSITEMS", "SKITM5", Me.BITM3)
        BS.DataSource = ds
        BS.DataMember = "BUYS"
        Me.DataGridView1.DataSource = BS
        ' With the grid bound to BS through REL1, it lists only the lines of the current header,
        ' and a line added in the grid takes that header's BUY2.
        Me.DataGridView1.DataMember = "REL1"
        ' SqlDataAdapter2 stays in its field with the SELECT above, and SaveBUYSITEMS and
        ' UPDATEBUYSITEMS later attach their write commands to it.
        SqlDataAdapter1.Dispose()
        SqlDataAdapter2.Dispose()
        SqlConnection1.Close()
        ' RecordCount refreshes the label, buttons and fields for whatever position BS has after
        ' the fill. Callers that want the earlier record set BS.Position afterwards.
        RecordCount()
        SHOWBUTTON()
        FILLCOMBOBOX("SUPPLIERS", "SPLY2", ComboBox1)

    End Sub
    ''' <summary>
    ''' Recomputes the invoice amount in TEXT4 from the stored lines of the invoice number in TEXT2,
    ''' using its own connection, which Fill opens and closes. It counts only lines already written
    ''' to the database, not unsaved grid rows. Writing TEXT4 fires TEXT4_TextChanged, so all
    ''' derived totals follow.
    ''' </summary>
    Private Sub SumAmount()
        On Error Resume Next
        Dim sql As String = "SELECT Sum((BITM5 * BITM6) * (100 - BITM7) / 100 ) AS SUMSUBTOTALS" & _
           " FROM BUYSITEMS WHERE BUY2 = @BUY2 GROUP BY BUY2"


        Dim con As New SqlClient.SqlConnection(constring)
        Dim ds1 As New DataSet, da1 As New SqlClient.SqlDataAdapter(sql, con)
        da1.SelectCommand.Parameters.AddWithValue("@BUY2", TEXT2.Text)
        ds1.Clear()
        da1.Fill(ds1)
        ' GROUP BY BUY2 yields no row when the invoice has no stored lines, and TEXT4 then keeps
        ' its previous value instead of becoming zero.
        If (ds1.Tables(0).Rows.Count > 0) Then
            TEXT4.Text = ds1.Tables(0).Rows(0).Item(0)
        End If
        da1.Dispose()
        con.Close()
    End Sub

    ''' <summary>
    ''' Copies the current header, BUY1 to BUY25, into the boxes. Rows is indexed by BS.Position,
    ''' which matches while the binding source lists BUYS in table order. A row just added by AddNew
    ''' and not yet ended lies past the end of Rows, so each line fails and is skipped.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            .TEXT1.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY1").ToString
            .TEXT2.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY2").ToString
            .DATETIMEPICKER.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY3").ToString
            .TEXT3.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY4").ToString
            .ComboBox1.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY5").ToString
            ' Each assignment from TEXT4 onwards fires the totals handler, so the derived boxes
            ' are recalculated from whatever inputs have loaded so far. The SumAmount that
            ' RecordCount runs afterwards replaces TEXT4 with the sum of the stored lines.
            .TEXT4.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY6").ToString
            .TEXT5.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY7").ToString
            .TEXT6.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY8").ToString
            .TEXT7.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY9").ToString
            .TEXT8.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY10").ToString
            .TEXT9.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY11").ToString
            .TEXT10.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY12").ToString
            .TEXT11.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY13").ToString
            .TEXT12.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY14").ToString
            .TEXT13.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY15").ToString
            .TEXT14.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY16").ToString
            .TEXT15.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY17").ToString
            .TEXT16.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY18").ToString
            .TEXT17.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY19").ToString
            .TEXT18.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY20").ToString
            .TEXT19.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY21").ToString
            .TEXT20.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY22").ToString
            .TEXT21.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY23").ToString
            .TEXT22.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY24").ToString
            .TEXT23.Text = ds.Tables("BUYS").Rows(BS.Position).Item("BUY25").ToString
        End With
    End Sub

    ''' <summary>
    ''' Refreshes the position label and navigation buttons, then the fields and the amount. It is
    ''' the common step after any move or reload.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim FirstRecord As Boolean = False
        Dim LastRecord As Boolean = False
        Dim ROW1 As Integer
        Dim TOTAL As Integer = BS.Count
        ROW1 = BS.Position + 1
        ' Position is zero-based, so the first of five headers reads "1 من 5".
        RECORDSLABEL.Text = ROW1.ToString & " من " & TOTAL.ToString
        ' FirstRecord is True when a record comes before this one, and LastRecord when one comes
        ' after. At position 0 of 5, First and Previous are off and Next and Last are on; at
        ' position 4 it is the reverse. With no headers, Position is -1 and all four stay off.
        If BS.Position > 0 Then FirstRecord = True
        If BS.Position < ds.Tables("BUYS").Rows.Count - 1 Then LastRecord = True
        FIRSTBUTTON.Enabled = FirstRecord
        PREVIOUSBUTTON.Enabled = FirstRecord
        NEXTBUTTON.Enabled = LastRecord
        LASTBUTTON.Enabled = LastRecord
        DISPLAYRECORD()
        SumAmount()
    End Sub
 

    ''' <summary>
    ''' This also fires when the totals handler rewrites TEXT19, so TEXT20 follows every change of
    ''' the net total; CALSATRO gets the number read by Val and a fixed second argument.
    ''' </summary>
    Private Sub TEXT19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXT19.TextChanged
        On Error Resume Next


        TEXT20.Text = CALSATRO(Val(TEXT19.Text), "EGYPT")
    End Sub

    ''' <summary>
    ''' Recalculates the whole totals chain whenever an input or result box changes. Because it also
    ''' listens to the boxes it writes, each assignment below re-enters it and runs the chain again
    ''' from the values set so far.
    ''' </summary>
    Private Sub TEXT4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXT4.TextChanged, _
        TEXT5.TextChanged, TEXT6.TextChanged, TEXT7.TextChanged, TEXT8.TextChanged, TEXT9.TextChanged, TEXT10.TextChanged, _
        TEXT11.TextChanged, TEXT12.TextChanged, TEXT13.TextChanged, TEXT14.TextChanged, TEXT15.TextChanged, TEXT16.TextChanged, _
        TEXT17.TextChanged, TEXT18.TextChanged

        On Error Resume Next

        ' Val reads the leading number of each box and gives 0 for a blank or non-numeric one, so
        ' missing inputs count as zero. "Fixed" gives two decimals and no thousands separators,
        ' which lets later lines read the results back with Val.
        TEXT6.Text = Format(Val(TEXT4.Text) * Val(TEXT5.Text) / 100, "Fixed")

        TEXT7.Text = Format(Val(TEXT4.Text) - Val(TEXT6.Text), "Fixed")

        ' Worked chain: TEXT4 = 1000 and TEXT5 = 10 give TEXT6 = 100.00 and TEXT7 = 900.00. TEXT8
        ' = 5 then gives TEXT9 = 900 * 5 / 1000 = 4.50, a per-thousand rate, while the rates below
        ' are per hundred.
        TEXT9.Text = Format((Val(TEXT7.Text) * Val(TEXT8.Text)) / 1000, "Fixed")

        TEXT11.Text = Format(Val(TEXT7.Text) * Val(TEXT10.Text) / 100, "Fixed")

        TEXT14.Text = Format(Val(TEXT7.Text) * Val(TEXT13.Text) / 100, "Fixed")

        TEXT16.Text = Format(Val(TEXT7.Text) * Val(TEXT15.Text) / 100, "Fixed")

        TEXT18.Text = Format(Val(TEXT7.Text) * Val(TEXT17.Text) / 100, "Fixed")

        ' The net total subtracts TEXT9 and TEXT14, adds TEXT11, TEXT16 and TEXT18, and adds
        ' TEXT12 as entered, since nothing here computes TEXT12. With TEXT7 = 900, TEXT9 = 4.50,
        ' TEXT10 = 14 (giving TEXT11 = 126.00) and the rest zero, TEXT19 = 1021.50.
        TEXT19.Text = Format(Val(TEXT7.Text) - Val(TEXT9.Text) + Val(TEXT11.Text) + Val(TEXT12.Text) - Val(TEXT14.Text) _
        + Val(TEXT16.Text) + Val(TEXT18.Text), "Fixed")

    End Sub

    ''' <summary>
    ''' Inserts a new header row from the form's boxes. TEXT2_LostFocus calls it while the serial is
    ''' not yet in the loaded table.
    ''' </summary>
    Private Sub SaveBUYS()
        On Error Resume Next

        Dim MYINSERTQUERY1 As String

        MYINSERTQUERY1 = "INSERT INTO BUYS(BUY1, BUY2, BUY3, BUY4, BUY5, BUY6, BUY7, BUY8, BUY9, BUY10, BUY11, BUY12, BUY13, BUY14, BUY15, BUY16, BUY17, BUY18, BUY19, BUY20, BUY21, BUY22, BUY23, BUY24, BUY25) VALUES (@BUY1, @BUY2, @BUY3, @BUY4, @BUY5, @BUY6, @BUY7, @BUY8, @BUY9, @BUY10, @BUY11, @BUY12, @BUY13, @BUY14, @BUY15, @BUY16, @BUY17, @BUY18, @BUY19, @BUY20, @BUY21, @BUY22, @BUY23, @BUY24, @BUY25)"

        Dim ISCOMMAND1 As New SqlClient.SqlCommand
        With ISCOMMAND1
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            ' The values are passed as text, and the provider converts them to Int and DateTime
            ' when the command executes. A non-numeric serial or an unreadable date therefore
            ' fails at ExecuteNonQuery and sets writeFailed.
            .Parameters.Add("@BUY1", SqlDbType.Int).Value = TEXT1.Text.Trim
            .Parameters.Add("@BUY2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@BUY3", SqlDbType.DateTime).Value = DATETIMEPICKER.Text.Trim
            .Parameters.Add("@BUY4", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@BUY5", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@BUY6", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@BUY7", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@BUY8", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@BUY9", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@BUY10", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@BUY11", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@BUY12", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
            .Parameters.Add("@BUY13", SqlDbType.NVarChar).Value = TEXT11.Text.Trim
            .Parameters.Add("@BUY14", SqlDbType.NVarChar).Value = TEXT12.Text.Trim
            .Parameters.Add("@BUY15", SqlDbType.NVarChar).Value = TEXT13.Text.Trim
            .Parameters.Add("@BUY16", SqlDbType.NVarChar).Value = TEXT14.Text.Trim
            .Parameters.Add("@BUY17", SqlDbType.NVarChar).Value = TEXT15.Text.Trim
            .Parameters.Add("@BUY18", SqlDbType.NVarChar).Value = TEXT16.Text.Trim
            .Parameters.Add("@BUY19", SqlDbType.NVarChar).Value = TEXT17.Text.Trim
            .Parameters.Add("@BUY20", SqlDbType.NVarChar).Value = TEXT18.Text.Trim
            .Parameters.Add("@BUY21", SqlDbType.NVarChar).Value = TEXT19.Text.Trim
            .Parameters.Add("@BUY22", SqlDbType.NVarChar).Value = TEXT20.Text.Trim
            ' BUY23 takes USERNAME. BUY24 and BUY25 start blank, and REVIEWERBUTTON_Click later
            ' writes them through UPDATEBUYS.
            .Parameters.Add("@BUY23", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@BUY24", SqlDbType.NVarChar).Value = ""
            .Parameters.Add("@BUY25", SqlDbType.NVarChar).Value = ""

            .CommandText = MYINSERTQUERY1
        End With

        ' Closing first lets Open succeed even if an earlier step left the shared connection open,
        ' because opening an already open connection raises an error.
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        ISCOMMAND1.ExecuteNonQuery()
        ' On Error Resume Next at entry cleared Err, so this reads the last error raised anywhere
        ' in this method. A failure in any earlier step here therefore counts as a failed write
        ' too.
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()

    End Sub

    ''' <summary>
    ''' Inserts the BUYSITEMS rows in the Added state and deletes those removed. Each parameter takes
    ''' its value from the same-named column of each row, and BITM1 and BITM8 are not written.
    ''' </summary>
    Private Sub SaveBUYSITEMS()

        On Error Resume Next

        Dim MYINSERTQUERY2 As String

        MYINSERTQUERY2 = "INSERT INTO BUYSITEMS (BITM2, BITM3, BITM4, BITM5, BITM6, BITM7, BUY2) VALUES " & _
        "    (@BITM2, @BITM3, @BITM4, @BITM5, @BITM6, @BITM7, @BUY2)"

        Dim ISCOMMAND2 As New SqlClient.SqlCommand

        With ISCOMMAND2
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            ' BUY2 comes from the line row itself, which the grid's REL1 binding filled with the
            ' current header's number.
            .Parameters.Add("@BITM2", SqlDbType.Int, 4, "BITM2")
            .Parameters.Add("@BITM3", SqlDbType.NVarChar, 255, "BITM3")
            .Parameters.Add("@BITM4", SqlDbType.NVarChar, 255, "BITM4")
            .Parameters.Add("@BITM5", SqlDbType.Float, 8, "BITM5")
            .Parameters.Add("@BITM6", SqlDbType.Float, 8, "BITM6")
            .Parameters.Add("@BITM7", SqlDbType.Float, 8, "BITM7")
            .Parameters.Add("@BUY2", SqlDbType.Int, 4, "BUY2")

            .CommandText = MYINSERTQUERY2

        End With


        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()

        ' Maps the source table "Table" and each of its columns to the same names in BUYSITEMS.
        SqlDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "BUYSITEMS", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("BITM1", "BITM1"), New System.Data.Common.DataColumnMapping("BITM2", "BITM2"), New System.Data.Common.DataColumnMapping("BITM3", "BITM3"), New System.Data.Common.DataColumnMapping("BITM4", "BITM4"), New System.Data.Common.DataColumnMapping("BITM5", "BITM5"), New System.Data.Common.DataColumnMapping("BITM6", "BITM6"), New System.Data.Common.DataColumnMapping("BITM7", "BITM7"), New System.Data.Common.DataColumnMapping("BITM8", "BITM8"), New System.Data.Common.DataColumnMapping("BUY2", "BUY2")})})

        SqlDataAdapter2.InsertCommand = ISCOMMAND2
        SqlDataAdapter2.DeleteCommand = New SqlClient.SqlCommand("DELETE FROM BUYSITEMS WHERE BITM1 = @BITM1", SqlConnection1)
        ' Deleted rows have no current version, so the key is read from the Original version, and
        ' each removed line is deleted by its BITM1.
        SqlDataAdapter2.DeleteCommand.Parameters.Add("@BITM1", SqlDbType.Int, 4, "BITM1").SourceVersion = DataRowVersion.Original
        ' Update sends Added rows to InsertCommand and Deleted rows to DeleteCommand, then accepts
        ' them. Modified lines are normally already unchanged by this point, because both callers
        ' run UPDATEBUYSITEMS first.
        SqlDataAdapter2.Update(ds, "BUYSITEMS")
        SqlConnection1.Close()

    End Sub

    ''' <summary>
    ''' Covers position changes made outside the navigation buttons, such as AddNew or a reload. The
    ''' buttons also call RecordCount themselves, so a button move refreshes twice.
    ''' </summary>
    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub

    ''' <summary>
    ''' Runs on every load, so Save, Delete and Review follow BUTTON1, BUTTON3 and BUTTON4 again
    ''' after each reload.
    ''' </summary>
    Private Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        DELETEBUTTON.Enabled = BUTTON3
        REVIEWERBUTTON.Enabled = BUTTON4
    End Sub

    ''' <summary>
    ''' Writes the header of a new invoice (its serial set and not yet stored) as soon as its number
    ''' is left. The reload then picks the header up, so new lines can relate to it. The position is
    ''' saved first because the reload resets it.
    ''' </summary>
    Private Sub TEXT2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TEXT2.LostFocus
        On Error Resume Next

        Static MYPOSITION As Integer

        ' Val makes the filter numeric, so "08" and "8" both test BUY1 = 8. A serial already in
        ' the loaded headers, as when an existing invoice is only viewed, returns early, so only a
        ' new serial is inserted.
        If TEXT1.Text.Trim = "" Or ds.Tables("BUYS").Select("BUY1 = " & Val(TEXT1.Text.Trim)).Length > 0 Then Exit Sub
        MYPOSITION = BS.Position
        SaveBUYS()
        ' After a failed insert the form is not reloaded and keeps the unsaved row, so leaving
        ' TEXT2 again retries the insert.
        If writeFailed Then Exit Sub
        frmSupplies2_Load(sender, e)
        BS.Position = MYPOSITION
    End Sub

    Private Sub TEXT2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT2.KeyDown, _
   TEXT3.KeyDown, TEXT1.KeyDown, DATETIMEPICKER.KeyDown, TEXT4.KeyDown, TEXT5.KeyDown, TEXT6.KeyDown, TEXT7.KeyDown, TEXT8.KeyDown, _
   TEXT9.KeyDown, TEXT10.KeyDown, TEXT11.KeyDown, TEXT12.KeyDown, TEXT13.KeyDown, TEXT14.KeyDown, TEXT15.KeyDown, TEXT16.KeyDown, _
   TEXT17.KeyDown, TEXT18.KeyDown, TEXT19.KeyDown, TEXT20.KeyDown, TEXT21.KeyDown, TEXT22.KeyDown, TEXT23.KeyDown, ComboBox1.KeyDown

        On Error Resume Next

        ' Shared by all the header fields: Enter is turned into Tab, which moves to the next
        ' control in tab order, and SendWait waits until the Tab is processed. Leaving TEXT2 this
        ' way also triggers the header insert in TEXT2_LostFocus.
        Select Case e.KeyCode
            Case Keys.Enter
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub

    Private Sub ADDBUTTON_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        Dim X As Double

        On Error Resume Next

        ' The highest BUY1 is read before AddNew, so the new serial is that + 1. For example, a
        ' highest BUY1 of 7 gives 8.
        X = Val(ds.Tables("BUYS").Compute("MAX(BUY1)", "").ToString)

        ' EndEdit commits the pending edit of the current row before the new row starts.
        BS.EndEdit()
        BS.AddNew()
        CLEARDATA1(Me)
        ' With no headers, MAX gives DBNull, Val reads its text as 0, and the first serial becomes
        ' 1.
        If X = 0 Then
            TEXT1.Text = 1
        Else
            TEXT1.Text = Val(X) + 1

        End If
        ' Focus starts at the serial, so the user then moves through TEXT2, and leaving it writes
        ' the header before any lines are entered.
        TEXT1.Focus()
    End Sub

    ''' <summary>
    ''' Saves an invoice whose header TEXT2_LostFocus has already inserted, so the header is written
    ''' with UPDATEBUYS and then the lines are written.
    ''' </summary>
    Private Sub SAVEBUTTON_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next

        Static MYPOSITION5 As Integer

        ' TEXT21 only shows the name; UPDATEBUYS takes the stored BUY23 from USERNAME directly.
        TEXT21.Text = USERNAME
        MYPOSITION5 = BS.Position
        ' This first SumAmount sees only lines already in the database, so TEXT4 may not yet
        ' include lines entered in the grid.
        SumAmount()
        UPDATEBUYS()
        If writeFailed Then Exit Sub
        ' UPDATEBUYSITEMS writes edited lines first, then SaveBUYSITEMS inserts new lines and
        ' deletes removed ones.
        UPDATEBUYSITEMS()
        SaveBUYSITEMS()
        RecordCount()
        ' The reload resets the current record, so the saved position is put back before the
        ' second pass.
        frmSupplies2_Load(sender, e)
        BS.Position = MYPOSITION5
        ' Second pass: with the new lines now stored, SumAmount includes them, the totals chain
        ' reruns from the new TEXT4, and UPDATEBUYS writes the updated header. The final
        ' SaveBUYSITEMS runs on freshly loaded lines, which have no pending changes.
        SumAmount()
        UPDATEBUYS()
        SaveBUYSITEMS()
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this one has no On Error Resume Next, so an exception from
    ''' MYDELETERECORD is not skipped here. The header is matched by BUY1 from TEXT1 and the lines
    ''' by BUY2 from TEXT2, each read when its call runs.
    ''' </summary>
    Private Sub DELETEBUTTON_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("BUYS", "BUY1", Me.TEXT1, Me.BS, True)
        MYDELETERECORD("BUYSITEMS", "BUY2", Me.TEXT2, Me.BS, True)
        ' The reload refreshes the grid, the count and the navigation after the removal.
        frmSupplies2_Load(sender, e)
    End Sub

    ''' <summary>
    ''' TEXT22 and TEXT23 receive USERNAME and today's date, which UPDATEBUYS stores as BUY24 and
    ''' BUY25; the lines are not written.
    ''' </summary>
    Private Sub REVIEWERBUTTON_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        Static MYPOSITION1 As Integer
        MYPOSITION1 = BS.Position
        TEXT22.Text = USERNAME
        ' Now.Date drops the time, and the pattern gives a two-digit day and month and a
        ' four-digit year separated by dashes. The value is stored as text.
        TEXT23.Text = Format(Now.Date, "dd-MM-yyyy")
        UPDATEBUYS()
        If writeFailed Then Exit Sub
        frmSupplies2_Load(sender, e)
        BS.Position = MYPOSITION1
        ' After the position is restored, RecordCount redraws, which also recomputes the amount
        ' from the stored lines.
        RecordCount()

    End Sub

    Private Sub FIRSTBUTTON_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next

        ' Each move sets Position and then refreshes. RecordCount disables the buttons at the
        ' ends, so Previous and Next are not offered past the first or last header.
        BS.Position = 0
        RecordCount()
    End Sub

    Private Sub PREVIOUSBUTTON_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PREVIOUSBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position - 1
        RecordCount()
    End Sub

    Private Sub NEXTBUTTON_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NEXTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position + 1

        RecordCount()
    End Sub

    Private Sub LASTBUTTON_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LASTBUTTON.Click

        On Error Resume Next


        BS.Position = BS.Count - 1

        RecordCount()
    End Sub

    ''' <summary>
    ''' Writes the header and changed lines in place, matched by BITM1, then the added and removed
    ''' lines.
    ''' </summary>
    Private Sub EDITBUTTON_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click

        On Error Resume Next

        Static POSITION_EDIT As Integer

        TEXT21.Text = USERNAME
        POSITION_EDIT = BS.Position
        SumAmount()
        UPDATEBUYS()
        If writeFailed Then Exit Sub
        UPDATEBUYSITEMS()
        SaveBUYSITEMS()
        RecordCount()
        ' Same pattern as SAVEBUTTON_Click, but the second pass after the reload ends with
        ' UPDATEBUYSITEMS, which finds no pending edits on the freshly loaded lines.
        frmSupplies2_Load(sender, e)
        BS.Position = POSITION_EDIT
        SumAmount()
        UPDATEBUYS()
        UPDATEBUYSITEMS()
    End Sub

    ''' <summary>
    ''' Rewrites every column of the current header, matched by the serial in TEXT1. BUY1 is both
    ''' set and matched from the same value, so the serial itself never changes here. If no stored
    ''' header has that serial, no row is affected and the command raises no error.
    ''' </summary>
    Private Sub UPDATEBUYS()
        On Error Resume Next
        Dim MyUpdate1 As String

        MyUpdate1 = " Update BUYS SET " & _
"  BUY1 = @BUY1, BUY2 = @BUY2, BUY3 = @BUY3, BUY4 = @BUY4, BUY5 = @BUY5, BUY6 = @BUY6, BUY7 = @BUY7, BUY8 = @BUY8, BUY9 = @BUY9," & _
" BUY10 = @BUY10, BUY11 = @BUY11, BUY12 = @BUY12, BUY13 = @BUY13, BUY14 = @BUY14, BUY15 = @BUY15, BUY16 = @BUY16, BUY17 = @BUY17, " & _
"BUY18 = @BUY18, BUY19 = @BUY19, BUY20 = @BUY20, BUY21 = @BUY21, BUY22 = @BUY22, BUY23 = @BUY23, BUY24 = @BUY24, BUY25 = @BUY25 WHERE  BUY1 = @BUY1"

        Dim UpdateCommand1 As New SqlClient.SqlCommand

        With UpdateCommand1
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@BUY1", SqlDbType.Int).Value = TEXT1.Text.Trim
            .Parameters.Add("@BUY2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@BUY3", SqlDbType.DateTime).Value = DATETIMEPICKER.Text.Trim
            .Parameters.Add("@BUY4", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@BUY5", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@BUY6", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@BUY7", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@BUY8", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@BUY9", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@BUY10", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@BUY11", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@BUY12", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
            .Parameters.Add("@BUY13", SqlDbType.NVarChar).Value = TEXT11.Text.Trim
            .Parameters.Add("@BUY14", SqlDbType.NVarChar).Value = TEXT12.Text.Trim
            .Parameters.Add("@BUY15", SqlDbType.NVarChar).Value = TEXT13.Text.Trim
            .Parameters.Add("@BUY16", SqlDbType.NVarChar).Value = TEXT14.Text.Trim
            .Parameters.Add("@BUY17", SqlDbType.NVarChar).Value = TEXT15.Text.Trim
            .Parameters.Add("@BUY18", SqlDbType.NVarChar).Value = TEXT16.Text.Trim
            .Parameters.Add("@BUY19", SqlDbType.NVarChar).Value = TEXT17.Text.Trim
            .Parameters.Add("@BUY20", SqlDbType.NVarChar).Value = TEXT18.Text.Trim
            .Parameters.Add("@BUY21", SqlDbType.NVarChar).Value = TEXT19.Text.Trim
            .Parameters.Add("@BUY22", SqlDbType.NVarChar).Value = TEXT20.Text.Trim
            ' BUY23 takes USERNAME on every update, so it holds whoever last saved, edited or
            ' reviewed the invoice. BUY24 and BUY25 come from TEXT22 and TEXT23, either as loaded
            ' or as set by the review.
            .Parameters.Add("@BUY23", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@BUY24", SqlDbType.NVarChar).Value = TEXT22.Text.Trim
            .Parameters.Add("@BUY25", SqlDbType.NVarChar).Value = TEXT23.Text.Trim


            .CommandText = MyUpdate1

        End With


        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        UpdateCommand1.ExecuteNonQuery()
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' Writes the grid's edited lines back by BITM1 through SqlDataAdapter2. Its UpdateCommand
    ''' stays on the adapter until the next load replaces the adapter.
    ''' </summary>
    Private Sub UPDATEBUYSITEMS()

        On Error Resume Next
        Dim MyUpdate2 As String

        MyUpdate2 = "Update BUYSITEMS SET " & _
        "  BITM2 = @BITM2, BITM3 = @BITM3, BITM4 = @BITM4, BITM5 = @BITM5, BITM6 = @BITM6, BITM7 = @BITM7, BUY2 = @BUY2 WHERE" & _
        "   BITM1 = @BITM1"

        Dim UpdateCommand2 As New SqlClient.SqlCommand

        With UpdateCommand2
            .CommandType = CommandType.Text
            .Connection = SqlConnection1

            .Parameters.Add("@BITM1", SqlDbType.Int, 4, "BITM1")
            .Parameters.Add("@BITM2", SqlDbType.NVarChar, 255, "BITM2")
            .Parameters.Add("@BITM3", SqlDbType.NVarChar, 255, "BITM3")
            .Parameters.Add("@BITM4", SqlDbType.NVarChar, 255, "BITM4")
            .Parameters.Add("@BITM5", SqlDbType.Float, 8, "BITM5")
            .Parameters.Add("@BITM6", SqlDbType.Float, 8, "BITM6")
            .Parameters.Add("@BITM7", SqlDbType.Float, 8, "BITM7")
            .Parameters.Add("@BUY2", SqlDbType.Int, 4, "BUY2")

            .CommandText = MyUpdate2
        End With

        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()


        SqlDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "BUYSITEMS", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("BITM1", "BITM1"), New System.Data.Common.DataColumnMapping("BITM2", "BITM2"), New System.Data.Common.DataColumnMapping("BITM3", "BITM3"), New System.Data.Common.DataColumnMapping("BITM4", "BITM4"), New System.Data.Common.DataColumnMapping("BITM5", "BITM5"), New System.Data.Common.DataColumnMapping("BITM6", "BITM6"), New System.Data.Common.DataColumnMapping("BITM7", "BITM7"), New System.Data.Common.DataColumnMapping("BITM8", "BITM8"), New System.Data.Common.DataColumnMapping("BUY2", "BUY2")})})

        SqlDataAdapter2.UpdateCommand = UpdateCommand2
        ' Only rows in the ModifiedCurrent state are passed, so added and deleted lines are left
        ' for SaveBUYSITEMS. The updated rows are accepted and count as unchanged afterwards.
        SqlDataAdapter2.Update(ds.Tables("BUYSITEMS").Select("", "", DataViewRowState.ModifiedCurrent))
        SqlConnection1.Close()

    End Sub

    ''' <summary>
    ''' Fills two more cells of a line from STOCKSITEMS when its item cell changes. The lookup runs
    ''' on every cell change, but its result is applied only when the current cell is in column 2.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        On Error Resume Next

        Dim sql As String = "SELECT DISTINCT SKITM4,SKITM8,SKITM5 FROM STOCKSITEMS WHERE SKITM5 = @SKITM5"

        Dim con As New SqlClient.SqlConnection(constring)
        Dim ds2 As New DataSet, da1 As New SqlClient.SqlDataAdapter(sql, con)
        ' The appended space does not affect the match, because SQL Server ignores trailing spaces
        ' when it compares strings with =. The concatenation also turns the cell value into a
        ' string.
        da1.SelectCommand.Parameters.AddWithValue("@SKITM5", CStr(DataGridView1.CurrentRow.Cells(2).Value & " "))
        ds2.Clear()
        da1.Fill(ds2)
        If DataGridView1.CurrentCell.ColumnIndex = 2 Then

            If (ds2.Tables(0).Rows.Count > 0) Then
                ' Only the first returned row is used, with SKITM4 going into cell 3 and SKITM8
                ' into cell 4. If nothing matches, both cells keep their values.
                DataGridView1.CurrentRow.Cells(3).Value = ds2.Tables(0).Rows(0).Item(0)
                DataGridView1.CurrentRow.Cells(4).Value = ds2.Tables(0).Rows(0).Item(1)

            End If
        End If
        da1.Dispose()
        con.Close()
    End Sub

    ''' <summary>
    ''' A DataError handler with no body keeps the grid from showing its default error dialog for
    ''' conversion or constraint errors.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        On Error Resume Next

    End Sub
End Class
