' Edits sales invoices: each header row lives in SALES and its item lines live in SALESITEMS. Both
' tables are loaded into ds2 and joined by relation REL1 on SLS2, so the grid shows only the lines
' of the header at BS's current position. Moving BS.Position raises PositionChanged, which runs
' RecordCount. RecordCount updates the counter and buttons, then copies the current SALES row into
' the text boxes through DISPLAYRECORD. Header writes go through SaveSALES (insert) and
' UPDATESALES (update), built from the text boxes, while line writes go through SqlDataAdapter2
' with commands set in SaveSALESITEMS and UPDATESALESITEMS. After a write the Load handler is
' called again to refill ds2, and the remembered position is restored.
Imports System.Data.SqlClient
Public Class frmCustomers5

    ''' <summary>
    ''' Single cursor over ds2's SALES table, shared by the grid (through REL1), the text boxes and
    ''' the navigation buttons. DISPLAYRECORD reads SALES.Rows at BS.Position, so the two stay
    ''' aligned only while BS has no sort or filter.
    ''' </summary>
    Private WithEvents BS As New System.Windows.Forms.BindingSource
    Private rpt As New rptCustomers9
    ''' <summary>
    ''' Holds SALES, SALESITEMS and REL1 for the life of the form. The Load handler empties and
    ''' refills it after every write, so any uncommitted grid edits are lost on reload.
    ''' </summary>
    Private ds2 As New DataSet
    ''' <summary>
    ''' Set by SaveSALES and UPDATESALES after each run; callers check it and skip the reload when
    ''' the header write raised an error.
    ''' </summary>
    Private writeFailed As Boolean

    ''' <summary>
    ''' Runs on form open and is also called directly after each save, edit, delete, review and
    ''' first header insert to reload everything from the database.
    ''' </summary>
    Private Sub frmCustomers5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        SqlConnection1.ConnectionString = constring
        ' Constraints stay off while the tables are filled, so that lines and headers can arrive
        ' in any order; REL1's constraints are checked only when enforcement is turned back on
        ' after binding.
        ds2.EnforceConstraints = False
        SqlConnection1.Open()

        Dim str As String,
           str2 As String

        str = "SELECT * FROM SALES ORDER BY SLS1"
        ' SITM8 is computed by the server for display only, e.g. SITM5 3, SITM6 10 and SITM7 20
        ' give 3 * 10 * 80 / 100 = 24. SumAmount sums the same formula per invoice.
        str2 =
            "SELECT SITM1, SITM2, SITM3, SITM4, SITM5, SITM6, SITM7, (([SITM5] * [SITM6]) * (100 - [SITM7])) / 100 AS SITM8, SLS2 FROM SALESITEMS ORDER BY SITM2"
        SqlDataAdapter1 = New SqlClient.SqlDataAdapter(str, SqlConnection1)
        SqlDataAdapter2 = New SqlClient.SqlDataAdapter(str2, SqlConnection1)

        ' On a reload the tables and REL1 already exist. Clear empties their rows so Fill refills
        ' them, and the repeated Relations.Add raises an error that On Error Resume Next skips,
        ' keeping the existing relation.
        ds2.Clear()
        SqlDataAdapter1.Fill(ds2, "SALES")
        SqlDataAdapter2.Fill(ds2, "SALESITEMS")

        Dim pkColumn As DataColumn = ds2.Tables("SALES").Columns("SLS2")
        Dim fkColumn As DataColumn = ds2.Tables("SALESITEMS").Columns("SLS2")
        ' The final True makes REL1 add a unique constraint on SALES.SLS2 and a foreign key on
        ' SALESITEMS.SLS2, so each line must point at an existing header.
        ds2.Relations.Add("REL1", pkColumn, fkColumn, True)

        BS.DataSource = ds2
        BS.DataMember = "SALES"
        ds2.EnforceConstraints = True
        FILLCOMBOBOXITEMS("STOCKSITEMS", "SKITM5", SITM3)

        DataGridView1.DataSource = BS
        ' Binding the grid to BS with member REL1 shows the child rows of the current SALES row;
        ' rows added in the grid take their SLS2 from that parent.
        DataGridView1.DataMember = "REL1"

        SqlDataAdapter1.Dispose()
        SqlDataAdapter2.Dispose()
        SqlConnection1.Close()

        ' RecordCount comes first because DISPLAYRECORD fills TEXT2, which SumAmount uses as its
        ' filter. SumAmount then overwrites TEXT4, and that change recalculates the derived boxes.
        RecordCount()
        SumAmount()
        SHOWBUTTON()
        FILLCOMBOBOX("CUSTOMERS", "CMS2", ComboBox1)
        FILLCOMBOBOX("SALESEMPLOYEES", "SEMP2", ComboBox3)


    End Sub

    ''' <summary>
    ''' Recomputes the invoice figures from the typed inputs whenever any of them changes. Several
    ''' boxes it writes (TEXT6, TEXT7, TEXT9, TEXT11, TEXT14, TEXT16, TEXT18) are also among its
    ''' triggers, so it re-enters while running; each pass derives them from the same inputs in the
    ''' same order.
    ''' </summary>
    Private Sub TEXT4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        TEXT11.TextChanged, TEXT4.TextChanged, TEXT5.TextChanged, TEXT6.TextChanged, TEXT7.TextChanged, _
        TEXT8.TextChanged, TEXT9.TextChanged, TEXT10.TextChanged, TEXT12.TextChanged, TEXT13.TextChanged, _
        TEXT14.TextChanged, TEXT15.TextChanged, TEXT16.TextChanged, TEXT17.TextChanged, TEXT18.TextChanged

        On Error Resume Next

        ' Val reads leading digits and gives 0 for blank or non-numeric text. Example: TEXT4 1000
        ' and TEXT5 10 give TEXT6 100.00 and TEXT7 900.00.
        TEXT6.Text = Format(Val(TEXT4.Text) * Val(TEXT5.Text) / 100, "Fixed")
        TEXT7.Text = Format(Val(TEXT4.Text) - Val(TEXT6.Text), "Fixed")
        ' This figure is per thousand, while the ones below are per hundred: TEXT7 900 with TEXT8
        ' 5 gives 4.50, and TEXT7 900 with TEXT10 14 gives TEXT11 126.00.
        TEXT9.Text = Format(Val(TEXT7.Text) * Val(TEXT8.Text) / 1000, "Fixed")
        TEXT11.Text = Format(Val(TEXT7.Text) * Val(TEXT10.Text) / 100, "Fixed")
        TEXT14.Text = Format(Val(TEXT7.Text) * Val(TEXT13.Text) / 100, "Fixed")
        TEXT16.Text = Format(Val(TEXT7.Text) * Val(TEXT15.Text) / 100, "Fixed")
        TEXT18.Text = Format(Val(TEXT7.Text) * Val(TEXT17.Text) / 100, "Fixed")
        ' Continuing the example with every other input 0: 900 - 4.50 + 126 + 0 - 0 + 0 + 0 gives
        ' TEXT19 1021.50. "Fixed" formats with two decimals.
        TEXT19.Text =
            Format(
                Val(TEXT7.Text) - Val(TEXT9.Text) + Val(TEXT11.Text) + Val(TEXT12.Text) - Val(TEXT14.Text) +
                Val(TEXT16.Text) + Val(TEXT18.Text), "Fixed")
    End Sub


    Private Sub SumAmount()
        On Error Resume Next

        Dim StrQ As String
        StrQ = "SELECT Sum((SITM5 * SITM6) * (100 - SITM7) / 100 ) AS SUMSUBTOTALS FROM SALESITEMS WHERE SLS2 = @SLS2 GROUP BY SLS2"

        Dim mycn As SqlConnection
        Dim da As SqlDataAdapter
        Dim ds As DataSet

        mycn = New SqlConnection(constring)
        ds = New DataSet
        da = New SqlDataAdapter(StrQ, mycn)
        ' TEXT2 is passed as a string parameter, so SQL Server converts it when comparing with
        ' SLS2.
        da.SelectCommand.Parameters.AddWithValue("@SLS2", TEXT2.Text)
        ds.Clear()
        da.Fill(ds)

        If ds.Tables(0).Rows.Count > 0 Then

            TEXT4.Text = ds.Tables(0).Rows(0).Item(0)

        End If

        da.Dispose()
        mycn.Close()

    End Sub

    Private Sub TEXT19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXT19.TextChanged
        On Error Resume Next

        ' TEXT20 is derived from TEXT19 alone; non-numeric text reaches CALSATRO as 0.
        TEXT20.Text = CALSATRO(CDec(Val(TEXT19.Text)), "EGYPT")
    End Sub

    ''' <summary>
    ''' Refreshes the position label, for example "3 من 10" for the third of ten rows. First and
    ''' Previous are enabled only above position 0, and Next and Last only below the last SALES
    ''' index, so with 10 rows position 9 disables Next and Last. It ends by redisplaying the
    ''' record.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim _MoveFirst As Boolean = False
        Dim _MoveLast As Boolean = False

        Dim count As Integer = BS.Count
        Dim pos As Integer = BS.Position + 1

        RECORDSLABEL.Text = pos.ToString & " من " & count.ToString

        If BS.Position > 0 Then _MoveFirst = True
        If BS.Position < ds2.Tables("SALES").Rows.Count - 1 Then _MoveLast = True

        FIRSTBUTTON.Enabled = _MoveFirst
        PREVIOUSBUTTON.Enabled = _MoveFirst
        NEXTBUTTON.Enabled = _MoveLast
        LASTBUTTON.Enabled = _MoveLast

        DISPLAYRECORD()
    End Sub


    ''' <summary>
    ''' Copies every header column of the SALES row at BS.Position into its control. When that index
    ''' has no row (empty table, or a new row not yet committed) each line errors and is skipped,
    ''' leaving the old text. Each assignment into TEXT4–TEXT18 fires TEXT4_TextChanged, so derived
    ''' boxes are recalculated as the inputs arrive.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me


            .TEXT1.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS1").ToString
            .TEXT2.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS2").ToString
            .TEXT3.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS4").ToString
            .TEXT4.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS6").ToString
            .TEXT5.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS7").ToString
            .TEXT6.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS8").ToString
            .TEXT7.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS9").ToString
            .TEXT8.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS10").ToString
            .TEXT9.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS11").ToString
            .TEXT10.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS12").ToString()
            .TEXT11.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS13").ToString()
            .TEXT12.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS14").ToString()
            .TEXT13.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS15").ToString()
            .TEXT14.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS16").ToString()
            .TEXT15.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS17").ToString()
            .TEXT16.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS18").ToString()
            .TEXT17.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS19").ToString()
            .TEXT18.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS20").ToString()
            .TEXT19.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS21").ToString()
            .TEXT20.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS22").ToString()
            .TEXT21.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS24").ToString
            .TEXT22.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS25").ToString()
            .TEXT23.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS26").ToString()
            .ComboBox1.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS5").ToString
            .ComboBox3.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS23").ToString

            .DATETIMEPICKER.Text = ds2.Tables("SALES").Rows(BS.Position).Item("SLS3").ToString

        End With

    End Sub

    ''' <summary>
    ''' Position changes from the grid, from AddNew or from code all reach RecordCount here.
    ''' </summary>
    Private Sub bmp_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next

        RecordCount()
    End Sub


    ''' <summary>
    ''' Only the Save, Delete and Reviewer buttons depend on the flags BUTTON1, BUTTON3 and BUTTON4;
    ''' the other buttons stay as they are.
    ''' </summary>
    Private Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        DELETEBUTTON.Enabled = BUTTON3
        REVIEWERBUTTON.Enabled = BUTTON4


    End Sub

    Private Sub TEXT2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles TEXT13.KeyDown, TEXT12.KeyDown, TEXT11.KeyDown, TEXT10.KeyDown, TEXT9.KeyDown, TEXT8.KeyDown, _
        TEXT7.KeyDown, TEXT6.KeyDown, TEXT5.KeyDown, TEXT4.KeyDown, TEXT3.KeyDown, TEXT20.KeyDown, TEXT2.KeyDown, _
        TEXT19.KeyDown, TEXT18.KeyDown, TEXT17.KeyDown, TEXT16.KeyDown, TEXT15.KeyDown, TEXT14.KeyDown, TEXT23.KeyDown _
        , TEXT22.KeyDown, TEXT21.KeyDown, TEXT1.KeyDown, DATETIMEPICKER.KeyDown, ComboBox3.KeyDown, ComboBox1.KeyDown

        On Error Resume Next

        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter acts as Tab in every listed field; SendWait blocks until the Tab keystroke
                ' is processed, so focus has moved before the handler returns.
                SendKeys.SendWait("{TAB}")

        End Select
    End Sub

    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ADDBUTTON.Click
        On Error Resume Next
        ' The highest SLS1 is read before AddNew, so the new row is not included.
        Dim ID As Double = Val(ds2.Tables("SALES").Compute("MAX(SLS1)", "").ToString)

        ' EndEdit commits any pending change to the current row before AddNew moves BS onto a
        ' fresh uncommitted row. CLEARDATA1 then empties the form, and the header reaches the
        ' database only when TEXT2 loses focus.
        BS.EndEdit()
        BS.AddNew()
        CLEARDATA1(Me)

        ' The new SLS1 is the largest stored SLS1 plus one, e.g. a largest SLS1 of 5 gives 6.
        If ID = 0.0 Then
            ' An empty SALES table makes MAX return DBNull, whose text Val reads as 0, so the
            ' first invoice is numbered 1.
            TEXT1.Text = 1
        Else
            TEXT1.Text = Val(ID) + 1.0
        End If
        TEXT1.Focus()
    End Sub

    ''' <summary>
    ''' Position saved before the reload in SAVEBUTTON_Click and restored afterwards, since the
    ''' reload rebinds BS.
    ''' </summary>
    Dim FALLPOSITION As Integer

    ''' <summary>
    ''' UPDATESALES matches on SLS1, so the header must already exist, normally inserted by
    ''' TEXT2_LostFocus. A header that is not yet stored is updated in no rows, without error.
    ''' UPDATESALESITEMS runs before SaveSALESITEMS so that edited lines are sent while the adapter
    ''' has an update command.
    ''' </summary>
    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next

        ' The same USERNAME is written to SLS24 directly, whatever TEXT21 holds.
        TEXT21.Text = USERNAME

        FALLPOSITION = BS.Position

        ' The header is written again after the lines are stored and reloaded, so that SLS6
        ' holds their total.
        SumAmount()
        UPDATESALES()
        If writeFailed Then Exit Sub
        UPDATESALESITEMS()
        SaveSALESITEMS()

        RecordCount()
        frmCustomers5_Load(sender, e)
        BS.Position = FALLPOSITION

        ' After the reload TEXT2 belongs to the restored row, so this total includes the lines
        ' just inserted. It is then written to SLS6.
        SumAmount()
        UPDATESALES()
        SaveSALESITEMS()

    End Sub

    ''' <summary>
    ''' Inserts a new header from the form. Numeric amounts travel as NVarChar text; SLS1 and SLS3
    ''' are converted to Int and DateTime at execution, and text that cannot convert sets
    ''' writeFailed. SLS25 and SLS26 start empty and are filled later by the reviewer through
    ''' UPDATESALES.
    ''' </summary>
    Private Sub SaveSALES()
        On Error Resume Next

        Dim StrQ As String

        StrQ =
            "INSERT INTO SALES (SLS1, SLS2, SLS3, SLS4, SLS5, SLS6, SLS7, SLS8, SLS9, SLS10, SLS11, SLS12, SLS13, SLS14, SLS15, SLS16, SLS17, SLS18, SLS19, SLS20, SLS21, SLS22, SLS23, SLS24, SLS25, SLS26)" & _
            " VALUES     (@SLS1, @SLS2, @SLS3, @SLS4, @SLS5, @SLS6, @SLS7, @SLS8, @SLS9, @SLS10, @SLS11, @SLS12, @SLS13, @SLS14, @SLS15, @SLS16, @SLS17, @SLS18, @SLS19, @SLS20, @SLS21, @SLS22, @SLS23, @SLS24, @SLS25, @SLS26)"


        Dim mysqlcmd As SqlClient.SqlCommand = New SqlClient.SqlCommand

        With mysqlcmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1

            .Parameters.Add("@SLS1", SqlDbType.Int).Value = TEXT1.Text.Trim
            .Parameters.Add("@SLS2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@SLS3", SqlDbType.DateTime).Value = DATETIMEPICKER.Text.Trim
            .Parameters.Add("@SLS4", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@SLS5", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@SLS6", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@SLS7", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@SLS8", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@SLS9", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@SLS10", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@SLS11", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@SLS12", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
            .Parameters.Add("@SLS13", SqlDbType.NVarChar).Value = TEXT11.Text.Trim
            .Parameters.Add("@SLS14", SqlDbType.NVarChar).Value = TEXT12.Text.Trim
            .Parameters.Add("@SLS15", SqlDbType.NVarChar).Value = TEXT13.Text.Trim
            .Parameters.Add("@SLS16", SqlDbType.NVarChar).Value = TEXT14.Text.Trim
            .Parameters.Add("@SLS17", SqlDbType.NVarChar).Value = TEXT15.Text.Trim
            .Parameters.Add("@SLS18", SqlDbType.NVarChar).Value = TEXT16.Text.Trim
            .Parameters.Add("@SLS19", SqlDbType.NVarChar).Value = TEXT17.Text.Trim
            .Parameters.Add("@SLS20", SqlDbType.NVarChar).Value = TEXT18.Text.Trim
            .Parameters.Add("@SLS21", SqlDbType.NVarChar).Value = TEXT19.Text.Trim
            .Parameters.Add("@SLS22", SqlDbType.NVarChar).Value = TEXT20.Text.Trim
            .Parameters.Add("@SLS23", SqlDbType.NVarChar).Value = ComboBox3.Text.Trim
            .Parameters.Add("@SLS24", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@SLS25", SqlDbType.NVarChar).Value = ""
            .Parameters.Add("@SLS26", SqlDbType.NVarChar).Value = ""
            .CommandText = StrQ


        End With


        ' Closing first lets Open run whatever state an earlier step left the shared connection
        ' in.
        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If
        SqlConnection1.Open()
        mysqlcmd.ExecuteNonQuery()
        ' Err.Number holds the last error raised since this procedure's On Error statement, so a
        ' failed Open or parameter conversion also sets writeFailed.
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' Sends added and deleted grid lines through SqlDataAdapter2. Each parameter names its source
    ''' column, so the adapter fills it per row. SITM1 and SITM8 are not part of the insert.
    ''' </summary>
    Private Sub SaveSALESITEMS()
        On Error Resume Next
        Dim strq As String
        strq =
            "INSERT INTO SALESITEMS (SITM2, SITM3, SITM4, SITM5, SITM6, SITM7, SLS2)" & _
            " VALUES     (@SITM2, @SITM3, @SITM4, @SITM5, @SITM6, @SITM7, @SLS2)"

        Dim mysqlcmd As SqlClient.SqlCommand = New SqlClient.SqlCommand

        With mysqlcmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1

            .Parameters.Add("@SITM2", SqlDbType.Int, 4, "SITM2")
            .Parameters.Add("@SITM3", SqlDbType.NVarChar, 255, "SITM3")
            .Parameters.Add("@SITM4", SqlDbType.NVarChar, 255, "SITM4")
            .Parameters.Add("@SITM5", SqlDbType.Float, 8, "SITM5")
            .Parameters.Add("@SITM6", SqlDbType.Float, 8, "SITM6")
            .Parameters.Add("@SITM7", SqlDbType.Float, 8, "SITM7")
            .Parameters.Add("@SLS2", SqlDbType.Int, 4, "SLS2")


            .CommandText = strq

        End With


        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If
        SqlConnection1.Open()

        ' SqlDataAdapter2 is recreated on every reload, so this mapping is added to a fresh
        ' adapter after each Load.
        SqlDataAdapter2.TableMappings.AddRange _
            (New System.Data.Common.DataTableMapping() _
                 {New System.Data.Common.DataTableMapping("Table", "SALESITEMS", _
                                            New System.Data.Common.DataColumnMapping() _
                                                {New System.Data.Common.DataColumnMapping _
                                                         ("SITM1", "SITM1"), _
                                                 New System.Data.Common.DataColumnMapping _
                                                         ("SITM2", "SITM2"), _
                                                 New System.Data.Common.DataColumnMapping _
                                                         ("SITM3", "SITM3"), _
                                    New System.Data.Common.DataColumnMapping _
                                             ("SITM4", "SITM4"), _
                                   New System.Data.Common.DataColumnMapping _
                                            ("SITM5", "SITM5"), _
                                               New System.Data.Common.DataColumnMapping _
                                                        ("SITM6", "SITM6"), _
                                 New System.Data.Common.DataColumnMapping _
                                             ("SITM7", "SITM7"), _
                               New System.Data.Common.DataColumnMapping _
                                        ("SITM8", "SITM8"), _
                               New System.Data.Common.DataColumnMapping _
                                        ("SLS2", "SLS2")})})
        SqlDataAdapter2.InsertCommand = mysqlcmd
        SqlDataAdapter2.DeleteCommand = New SqlClient.SqlCommand("DELETE FROM SALESITEMS WHERE SITM1 = @SITM1", SqlConnection1)
        ' A deleted row's current values cannot be read, so the key is taken from the Original
        ' version.
        SqlDataAdapter2.DeleteCommand.Parameters.Add("@SITM1", SqlDbType.Int, 4, "SITM1").SourceVersion = DataRowVersion.Original
        ' Update sends only rows in the Added or Deleted state and accepts them afterwards. Rows
        ' loaded by Fill are Unchanged and are not sent again.
        SqlDataAdapter2.Update(ds2, "SALESITEMS")

        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' Deletes the header by SLS1 from TEXT1 and its lines by SLS2 from TEXT2, header first, then
    ''' reloads. Errors here are not suppressed by On Error Resume Next.
    ''' </summary>
    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles DELETEBUTTON.Click
        MYDELETERECORD("SALES", "SLS1", TEXT1, BS, True)
        MYDELETERECORD("SALESITEMS", "SLS2", TEXT2, BS, True)

        frmCustomers5_Load(sender, e)

    End Sub

    Dim REVIEWPOSITION As Integer

    ''' <summary>
    ''' Stamps the reviewer's name and today's date as dd-MM-yyyy text into TEXT22 and TEXT23, which
    ''' UPDATESALES stores as SLS25 and SLS26. If the write fails it returns before the reload, so
    ''' the stamps stay on screen.
    ''' </summary>
    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles REVIEWERBUTTON.Click
            On Error Resume Next
            REVIEWPOSITION = BS.Position

            TEXT22.Text = USERNAME
            TEXT23.Text = Format(Now.Date, "dd-MM-yyyy")
            UPDATESALES()
            If writeFailed Then Exit Sub

            frmCustomers5_Load(sender, e)
            BS.Position = REVIEWPOSITION
            RecordCount()

    End Sub


    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        FIRSTBUTTON.Click
        On Error Resume Next
        ' Each navigation button calls RecordCount itself as well, because PositionChanged does
        ' not fire when the position is already the target. RecordCount disables the buttons at
        ' the ends.
        BS.Position = 0
        RecordCount()
    End Sub

    Private Sub PREVIOUSBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PREVIOUSBUTTON.Click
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

    Dim EDITPOSITION As Integer

    ''' <summary>
    ''' Same sequence as SAVEBUTTON_Click, except that after the reload it resends modified lines
    ''' instead of added or deleted ones.
    ''' </summary>
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        TEXT21.Text = USERNAME
        EDITPOSITION = BS.Position
        SumAmount()
        UPDATESALES()
        If writeFailed Then Exit Sub
        UPDATESALESITEMS()
        SaveSALESITEMS()
        RecordCount()
        frmCustomers5_Load(sender, e)
        BS.Position = EDITPOSITION
        SumAmount()
        UPDATESALES()
        UPDATESALESITEMS()

    End Sub

    ''' <summary>
    ''' Rewrites every header column of the row whose SLS1 equals TEXT1, with SLS1 set to itself.
    ''' Unlike SaveSALES it writes TEXT22 and TEXT23, so each save keeps the review stamp shown on
    ''' the form. If no row matches, nothing changes and no error is raised.
    ''' </summary>
    Private Sub UPDATESALES()
        On Error Resume Next
        Dim CMD As String

        CMD = " Update SALES " & _
           "SET   SLS1 = @SLS1, " & _
           "SLS2 = @SLS2, " & _
           "SLS3 = @SLS3, " & _
           "SLS4 = @SLS4, " & _
           "SLS5 = @SLS5, " & _
           "SLS6 = @SLS6, " & _
           "SLS7 = @SLS7, " & _
           "SLS8 = @SLS8, " & _
           "SLS9 = @SLS9, " & _
           "SLS10 = @SLS10, " & _
           "SLS11 = @SLS11, " & _
           "SLS12 = @SLS12, " & _
           "SLS13 = @SLS13, " & _
           "SLS14 = @SLS14, " & _
           "SLS15 = @SLS15, " & _
           "SLS16 = @SLS16, " & _
           "SLS17 = @SLS17, " & _
           "SLS18 = @SLS18, " & _
           "SLS19 = @SLS19, " & _
           "SLS20 = @SLS20, " & _
           "SLS21 = @SLS21, " & _
           "SLS22 = @SLS22, " & _
           "SLS23 = @SLS23, " & _
           "SLS24 = @SLS24, " & _
           "SLS25 = @SLS25, " & _
           "SLS26 = @SLS26 " & _
           "WHERE  SLS1 = @SLS1"

        Dim mysqlcmd As SqlClient.SqlCommand = New SqlClient.SqlCommand

        With mysqlcmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1


            .Parameters.Add("@SLS1", SqlDbType.Int).Value = TEXT1.Text.Trim
            .Parameters.Add("@SLS2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@SLS3", SqlDbType.DateTime).Value = DATETIMEPICKER.Text.Trim
            .Parameters.Add("@SLS4", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@SLS5", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@SLS6", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@SLS7", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@SLS8", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@SLS9", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@SLS10", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@SLS11", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@SLS12", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
            .Parameters.Add("@SLS13", SqlDbType.NVarChar).Value = TEXT11.Text.Trim
        .Parameters.Add("@SLS14", SqlDbType.NVarChar).Value = TEXT12.Text.Trim
        .Parameters.Add("@SLS15", SqlDbType.NVarChar).Value = TEXT13.Text.Trim
            .Parameters.Add("@SLS16", SqlDbType.NVarChar).Value = TEXT14.Text.Trim
        .Parameters.Add("@SLS17", SqlDbType.NVarChar).Value = TEXT15.Text.Trim
            .Parameters.Add("@SLS18", SqlDbType.NVarChar).Value = TEXT16.Text.Trim
        .Parameters.Add("@SLS19", SqlDbType.NVarChar).Value = TEXT17.Text.Trim
            .Parameters.Add("@SLS20", SqlDbType.NVarChar).Value = TEXT18.Text.Trim
        .Parameters.Add("@SLS21", SqlDbType.NVarChar).Value = TEXT19.Text.Trim
        .Parameters.Add("@SLS22", SqlDbType.NVarChar).Value = TEXT20.Text.Trim
        .Parameters.Add("@SLS23", SqlDbType.NVarChar).Value = ComboBox3.Text.Trim
        .Parameters.Add("@SLS24", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@SLS25", SqlDbType.NVarChar).Value = TEXT22.Text.Trim
            .Parameters.Add("@SLS26", SqlDbType.NVarChar).Value = TEXT23.Text.Trim

            .CommandText = CMD

        End With


        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If

        SqlConnection1.Open()

        mysqlcmd.ExecuteNonQuery()
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)

        SqlConnection1.Close()

    End Sub

    ''' <summary>
    ''' Sends only the SALESITEMS rows in the ModifiedCurrent state, matched on their current SITM1.
    ''' Update accepts them afterwards, so a later Update on the same adapter does not meet them
    ''' again.
    ''' </summary>
    Private Sub UPDATESALESITEMS()

        On Error Resume Next
        Dim CMD As String

        CMD = "Update SALESITEMS " & _
           "SET   SITM2 = @SITM2, " & _
           "SITM3 = @SITM3, " & _
           "SITM4 = @SITM4, " & _
           "SITM5 = @SITM5, " & _
           "SITM6 = @SITM6, " & _
           "SITM7 = @SITM7, " & _
           "SLS2 = @SLS2 " & _
           "WHERE   SITM1 = @SITM1"


        Dim mysqlcmd As SqlClient.SqlCommand = New SqlClient.SqlCommand

        With mysqlcmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1

            .Parameters.Add("@SITM1", SqlDbType.Int, 4, "SITM1")
            .Parameters.Add("@SITM2", SqlDbType.Int, 4, "SITM2")
            .Parameters.Add("@SITM3", SqlDbType.NVarChar, 255, "SITM3")
            .Parameters.Add("@SITM4", SqlDbType.NVarChar, 255, "SITM4")
            .Parameters.Add("@SITM5", SqlDbType.Float, 8, "SITM5")
            .Parameters.Add("@SITM6", SqlDbType.Float, 8, "SITM6")
            .Parameters.Add("@SITM7", SqlDbType.Float, 8, "SITM7")
            .Parameters.Add("@SLS2", SqlDbType.Int, 4, "SLS2")


            .CommandText = CMD

        End With


        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If

        SqlConnection1.Open()

        SqlDataAdapter2.TableMappings.AddRange _
             (New System.Data.Common.DataTableMapping() _
                  {New System.Data.Common.DataTableMapping("Table", "SALESITEMS", _
                                             New System.Data.Common.DataColumnMapping() _
                                                 {New System.Data.Common.DataColumnMapping _
                                                          ("SITM1", "SITM1"), _
                                                  New System.Data.Common.DataColumnMapping _
                                                          ("SITM2", "SITM2"), _
                                                  New System.Data.Common.DataColumnMapping _
                                                          ("SITM3", "SITM3"), _
                                     New System.Data.Common.DataColumnMapping _
                                              ("SITM4", "SITM4"), _
                                    New System.Data.Common.DataColumnMapping _
                                             ("SITM5", "SITM5"), _
                                                New System.Data.Common.DataColumnMapping _
                                                         ("SITM6", "SITM6"), _
                                  New System.Data.Common.DataColumnMapping _
                                              ("SITM7", "SITM7"), _
                                New System.Data.Common.DataColumnMapping _
                                         ("SITM8", "SITM8"), _
                                New System.Data.Common.DataColumnMapping _
                                         ("SLS2", "SLS2")})})
        SqlDataAdapter2.UpdateCommand = mysqlcmd
        ' Select with an empty filter and sort returns every row in the given state as an array.
        ' Update on that array uses the adapter's UpdateCommand only for Modified rows.
        SqlDataAdapter2.Update(ds2.Tables("SALESITEMS").Select("", "", DataViewRowState.ModifiedCurrent))


        SqlConnection1.Close()


    End Sub
    ''' <summary>
    ''' Position saved before the reload in TEXT2_LostFocus and restored afterwards.
    ''' </summary>
    Dim LOSTFOCUS As Integer

    ''' <summary>
    ''' Writes the header of a new invoice (its serial set and not yet stored) as soon as its number
    ''' is left, then reloads so that REL1 has a parent row for the items entered next.
    ''' </summary>
    Private Sub TEXT2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXT2.LostFocus
        On Error Resume Next
        ' Leaves unless TEXT1 holds a serial that no loaded SALES row uses, so the insert happens
        ' only on the first exit from a new invoice. For example, TEXT1 "12" with no row 12
        ' inserts; a non-numeric TEXT1 is looked up as 0.
        If TEXT1.Text.Trim = "" Or ds2.Tables("SALES").Select("SLS1 = " & Val(TEXT1.Text.Trim)).Length > 0 Then Exit Sub
        LOSTFOCUS = BS.Position
        SaveSALES()
        If writeFailed Then Exit Sub
        frmCustomers5_Load(sender, e)
        BS.Position = LOSTFOCUS
    End Sub
    ''' <summary>
    ''' When the edited cell is in column 2, looks up STOCKSITEMS by SKITM5 and copies SKITM4 and
    ''' SKITM8 of the first match into columns 3 and 4. The query runs for every changed cell, but
    ''' its result is used only for column 2.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, _
      ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
      Handles DataGridView1.CellValueChanged
        On Error Resume Next
        Dim da As SqlDataAdapter
        Dim ds As DataSet
        Dim StrQ As String
        StrQ = "SELECT DISTINCT SKITM4,SKITM8,SKITM5 FROM STOCKSITEMS WHERE SKITM5 = @SKITM5"

        Dim mycn As SqlConnection
        mycn = New SqlConnection(constring)
        ds = New DataSet
        da = New SqlDataAdapter(StrQ, mycn)
        ' SQL Server ignores trailing spaces when comparing with =, so the appended space does not
        ' stop a match.
        da.SelectCommand.Parameters.AddWithValue("@SKITM5", DataGridView1.CurrentRow.Cells(2).Value & " ")
        ds.Clear()
        da.Fill(ds)

        If DataGridView1.CurrentCell.ColumnIndex = 2 Then
            If ds.Tables(0).Rows.Count > 0 Then
                DataGridView1.CurrentRow.Cells(3).Value = ds.Tables(0).Rows(0).Item(0)
                DataGridView1.CurrentRow.Cells(4).Value = ds.Tables(0).Rows(0).Item(1)
            End If
        End If
        da.Dispose()
        mycn.Close()


    End Sub

    ''' <summary>
    ''' Having a handler at all stops the grid from showing its default error dialog, so bad cell
    ''' input is not reported.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As System.Object, _
ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) _
Handles DataGridView1.DataError
        On Error Resume Next

    End Sub

End Class
