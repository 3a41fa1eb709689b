' Maintains customer movement entries in the CUSTOMERSMOVE table through one navigable form. On
' load, rows ordered by CMV1 are filled into the shared data set, and a binding source tracks the
' current row. RecordCount sets the navigation buttons and then copies that row into the controls
' through DISPLAYRECORD. Save, edit, delete and balance actions write straight to the database
' with the shared connection, then reload the form to refresh it. Each movement's running balance
' is derived from earlier movements of the same customer and is pushed into the customer's CMS10
' column. Most methods use On Error Resume Next, so a failing step is skipped and execution
' carries on.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmCustomers2
    ''' <summary>
    ''' Declared WithEvents so that every position change, from the buttons or from code, reaches
    ''' BS_PositionChanged and redraws the record.
    ''' </summary>
    Dim WithEvents BS As New BindingSource()
    ''' <summary>
    ''' Replaced with a fresh report instance on each print, so selection formulas from an earlier
    ''' print do not carry over.
    ''' </summary>
    Dim rpt As New rptCustomers12

    ''' <summary>
    ''' Positions saved before a reload and restored after it: y by the reviewer action, z by save,
    ''' aa by edit.
    ''' </summary>
    Dim y, z, aa As Integer

    ''' <summary>
    ''' Also called after save, edit and delete to reload the table, so it must tolerate being run
    ''' repeatedly on an open form.
    ''' </summary>
    Private Sub frmCustomers2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        ' Constraints are relaxed during the fill and turned back on afterwards, so a SELECT *
        ' result that does not match the data set's schema does not stop the load.
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim da As String = "SELECT * FROM CUSTOMERSMOVE ORDER BY CMV1"
        SqlDataAdapter1 = New SqlClient.SqlDataAdapter(da, SqlConnection1)
        ' Clearing first means a reload replaces the rows rather than appending duplicates.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "CUSTOMERSMOVE")
        BS.DataSource = ds
        BS.DataMember = "CUSTOMERSMOVE"
        ds.EnforceConstraints = True
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()

        SHOWBUTTON()
        ' Each call passes a table, a column and the combo box to fill.
        FILLCOMBOBOX("CUSTOMERS", "CMS2", ComboBox1)
        FILLCOMBOBOX("BANKS", "BNK12", ComboBox4)
        FILLCOMBOBOX("CUSTOMERSMOVE", "CMV2", ComboBox5)

        RecordCount()
    End Sub

    ''' <summary>
    ''' Example: with 10 rows and position 0, the label shows 1 and 10, First and Previous are
    ''' disabled, and Next and Last are enabled; at position 9 it is the other way round.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim previous As Boolean = False
        Dim nxt As Boolean = False
        Dim ordinaryposition As Integer
        Dim total As Integer = BS.Count

        ordinaryposition = BS.Position + 1

        RECORDSLABEL.Text = ordinaryposition.ToString & " من " & total.ToString

        If BS.Position > 0 Then
            previous = True
        End If

        ' Compares against the data set table's row count, which matches BS.Count only while the
        ' binding source has no filter.
        If BS.Position < ds.Tables("CUSTOMERSMOVE").Rows.Count - 1 Then
            nxt = True
        End If

        FIRSTBUTTON.Enabled = previous
        PREVIOUSBUTTON.Enabled = previous
        NEXTBUTTON.Enabled = nxt
        LASTBUTTON.Enabled = nxt

        ' DISPLAYRECORD reads the table row at the same index as BS.Position, so the binding
        ' source's order must match the table's row order.
        DISPLAYRECORD()
    End Sub

    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        RecordCount()

    End Sub

    ''' <summary>
    ''' Applies the four BUTTON flags to the save, edit, delete and reviewer buttons. The flags are
    ''' read once, on each load.
    ''' </summary>
    Private Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3
        REVIEWERBUTTON.Enabled = BUTTON4
    End Sub

    ''' <summary>
    ''' The customer combo box used as a report filter is enabled only when the per-customer report
    ''' option is chosen.
    ''' </summary>
    Private Sub RadioButton1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        On Error Resume Next
        ComboBox5.Enabled = True
    End Sub
    Private Sub RadioButton2_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        On Error Resume Next
        ComboBox5.Enabled = False
    End Sub

#Region "   SUB TO UPDATE CUSTOMERS "

    ''' <summary>
    ''' Stores the current movement's running balance (TEXT6) as the customer's current balance. The
    ''' customer is matched by CMS2 against the name in ComboBox1. Whichever call runs last for a
    ''' customer decides CMS10.
    ''' </summary>
    Private Sub UPDATENOWBALANCECUSTOMERS()
        On Error Resume Next
        Dim sstext As String = "UPDATE CUSTOMERS SET CMS10 = @CUSTOMERNOWBALANCE WHERE CMS2=@CMS2"
        Dim sqlcmd As New SqlClient.SqlCommand(sstext, SqlConnection1)
        sqlcmd.Parameters.Add("@CUSTOMERNOWBALANCE", SqlDbType.Float).Value = TEXT6.Text
        sqlcmd.Parameters.AddWithValue("@CMS2", ComboBox1.Text)
        ' Opening a connection that is already open throws, so it is closed first.
        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If
        SqlConnection1.Open()
        sqlcmd.ExecuteNonQuery()
        SqlConnection1.Close()
    End Sub

#End Region

    ''' <summary>
    ''' Computes the customer's balance before this entry: the sum of CMV10 minus the sum of CMV11
    ''' over that customer's rows whose CMV1 is below the current entry number. Example: earlier
    ''' debits of 500 and credits of 200 give 300 in TEXT3.
    ''' </summary>
    Private Sub SEARCHPREVIOUSBALANCECUSTOMERS()
        On Error Resume Next
        ' Uses its own connection rather than the shared one, so it does not disturb
        ' SqlConnection1's open or closed state.
        Dim sqlconn As New SqlClient.SqlConnection(constring)
        Dim sqlcommand As String
        sqlcommand = "SELECT Sum(CUSTOMERSMOVE.CMV10) AS SumDEBIT,Sum(CUSTOMERSMOVE.CMV11) AS SumCREDIT FROM CUSTOMERSMOVE " & " WHERE (CUSTOMERSMOVE.CMV2)=@CMV2" & " AND CUSTOMERSMOVE.CMV1 <'" & Val(TEXT1.Text) & "'"
        Dim mydataset As New DataSet
        Dim sqldataadapter As SqlClient.SqlDataAdapter
        sqldataadapter = New SqlClient.SqlDataAdapter(sqlcommand, sqlconn)
        sqldataadapter.SelectCommand.Parameters.AddWithValue("@CMV2", ComboBox1.Text)
        mydataset.Clear()
        sqldataadapter.Fill(mydataset, "CUSTOMERSMOVE")
        ' An aggregate without GROUP BY returns one row even when nothing matches. The sums are
        ' then NULL, Val of their empty text is 0, and TEXT3 becomes 0.
        If mydataset.Tables(0).Rows.Count > 0 Then
            TEXT3.Text = Val(mydataset.Tables(0).Rows(0).Item(0).ToString) - Val(mydataset.Tables(0).Rows(0).Item(1).ToString)
        Else
            TEXT3.Text = "0"
        End If
        sqldataadapter.Dispose()
        sqlconn.Close()
    End Sub
    ''' <summary>
    ''' Recomputes the running balance whenever the previous balance, debit or credit changes.
    ''' Example: 300 + 100 - 50 is shown as 350.00 in the Fixed format.
    ''' </summary>
    Private Sub TEXT3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXT3.TextChanged, TEXT4.TextChanged, TEXT5.TextChanged
        On Error Resume Next
        TEXT6.Text = Format$(Val(TEXT3.Text) + Val(TEXT4.Text) - Val(TEXT5.Text), "Fixed")
    End Sub
    ''' <summary>
    ''' Picking a customer in ComboBox1 refreshes TEXT3, which in turn recomputes TEXT6 through the
    ''' TextChanged handler.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        On Error Resume Next
        SEARCHPREVIOUSBALANCECUSTOMERS()
    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles ComboBox1.KeyDown, TEXT2.KeyDown, ComboBox2.KeyDown, ComboBox3.KeyDown, TEXT3.KeyDown, TEXT4.KeyDown, _
    TEXT5.KeyDown, ComboBox4.KeyDown, ComboBox5.KeyDown, DateTimePicker1.KeyDown, DateTimePicker2.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Pressing Enter in any listed input moves focus forward, like Tab.
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub
#Region " ADD RECORD TO DATABASE "

    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        ' The order matters: clearing empties TEXT1 along with the other inputs, and MAXRECORD
        ' then writes the new entry number into it.
        CLEARDATA()
        MAXRECORD()
        TEXT2.Focus()
    End Sub

    Private Sub CLEARDATA()
        On Error Resume Next
        Dim i As Control
        ' Walks only the form's direct child controls, so text boxes inside containers keep their
        ' values.
        For Each i In Controls
            If TypeOf i Is TextBox Or TypeOf i Is ComboBox Then
                i.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Suggests the next entry number as the highest CMV1 plus one; a maximum of 41 gives 42.
    ''' </summary>
    Private Sub MAXRECORD()
        On Error Resume Next
        Dim a As String
        Dim sqlcmd As SqlClient.SqlCommand
        a = "SELECT MAX(CMV1) FROM CUSTOMERSMOVE"
        sqlcmd = New SqlCommand
        With sqlcmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            If SqlConnection1.State = ConnectionState.Open Then
                SqlConnection1.Close()
            End If
            SqlConnection1.Open()
            .CommandText = a
            Dim x As Integer
            ' On an empty table MAX returns NULL and this assignment fails. The error is skipped,
            ' x keeps its default 0, and TEXT1 becomes 1.
            x = .ExecuteScalar
            TEXT1.Text = Val(x) + 1
        End With
        SqlConnection1.Close()
    End Sub

#End Region
#Region " DELETE RECORD FROM DATABASE "

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        ' Removes the entry keyed by CMV1 in TEXT1, then reloads so the grid position and the
        ' buttons reflect the smaller table.
        MYDELETERECORD("CUSTOMERSMOVE", "CMV1", TEXT1, BS, True)
        frmCustomers2_Load(sender, e)
    End Sub

#End Region
#Region "   SHOW PRINT FORM FOR REPORT "
    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        Dim frm As New frmPrint
        rpt = New rptCustomers12
        Dim tx1 As TextObject
        ' Builds the year, month, day and zero-time arguments for the report's DateTime function.
        ' Both range bounds therefore fall at midnight.
        Dim p1 As String = Format(DateTimePicker3.Value, "yyy, MM, dd, 00, 00, 000")
        Dim p2 As String = Format(DateTimePicker4.Value, "yyy, MM, dd, 00, 00, 00")

        On Error Resume Next
        ' Option one limits the report to the customer in ComboBox5 and needs both a name and a
        ' date. Option two covers all customers within the dates. With neither option checked, no
        ' selection formula is set.
        If RadioButton1.Checked = True Then
            If Len(ComboBox5.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل اسم العميل", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox5.Focus()
                Exit Sub
            ElseIf DateTimePicker3.Checked = False And DateTimePicker4.Checked = False Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            End If
            GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
            ' Single quotes in the name are doubled so that it stays a valid string literal inside
            ' the formula.
            rpt.RecordSelectionFormula = "{CUSTOMERSMOVE.CMV5} in DateTime (" & p1 & ") to DateTime (" & p2 & ")AND {CUSTOMERSMOVE.CMV2} like '" & ComboBox5.Text.Replace("'", "''") & "'"
        Else
            If RadioButton2.Checked = True Then
                If DateTimePicker3.Checked = False And DateTimePicker4.Checked = False Then
                    MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                    Exit Sub
                End If
                rpt.RecordSelectionFormula = "{CUSTOMERSMOVE.CMV5} in DateTime (" & p1 & ") to DateTime (" & p2 & ")"
            End If
        End If


        GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
        ' The Text12 heading in the report shows the chosen date range.
        tx1 = rpt.Section1.ReportObjects("Text12")
        tx1.Text = "خلال الفترة من" & Format(DateTimePicker3.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker4.Value, "dd - MM - yyyy")
        frm.CrystalReportViewer1.ReportSource = rpt
        frm.CrystalReportViewer1.Zoom(65)
        frm.CrystalReportViewer1.RefreshReport()

        frm.Show()

    End Sub
#End Region

#Region " PREVIOUS, NEXT, FIRST AND LAST BUTTON "
    ''' <summary>
    ''' Stamps the reviewer name and today's date into TEXT8 and TEXT9 before saving through the
    ''' edit path. UPDATERECORD writes those boxes to CMV14 and CMV15, so the stamping has to come
    ''' first.
    ''' </summary>
    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        y = BS.Position
        TEXT8.Text = USERNAME
        TEXT9.Text = Format$(Now.Date, "dd-MM-yyyy")
        EDITBUTTON_Click(sender, e)
        ' The edit path reloads the table, so the position saved beforehand is restored here.
        BS.Position = y
        RecordCount()
    End Sub

    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        BS.Position = 0
        ' RecordCount is called explicitly because assigning an unchanged position raises no
        ' PositionChanged event, for example First while already on row 0.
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

#End Region

    ''' <summary>
    ''' Rebuilds every running balance in table order. Each position change displays row u, the
    ''' previous-balance query resets TEXT3 and so TEXT6, the row is rewritten, and the customer's
    ''' CMS10 is set. Rows are ordered by CMV1, so each customer ends with the balance of their
    ''' highest-numbered entry.
    ''' </summary>
    Private Sub BALANCEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BALANCEBUTTON.Click
        On Error Resume Next
        Me.Cursor = Cursors.WaitCursor

        For u As Integer = 0 To BS.Count - 1
            BS.Position = u
            ProgressBar1.Visible = True
            ProgressBar1.Minimum = 1
            ProgressBar1.Maximum = BS.Count - 1
            ProgressBar1.Value = u
            If SqlConnection1.State = ConnectionState.Open Then
                SqlConnection1.Close()
            End If
            SEARCHPREVIOUSBALANCECUSTOMERS()
            UPDATERECORD()
            UPDATENOWBALANCECUSTOMERS()
        Next
        ' Returns to the first row and refreshes the display once the loop is done.
        FIRSTBUTTON_Click(sender, e)
        ProgressBar1.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BUTTONCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUTTONCANCEL.Click
        On Error Resume Next
        ' Drops any pending edit on the binding source's current item, then redraws the controls
        ' from the stored row.
        BS.CancelEdit()
        RecordCount()
    End Sub

#Region "   SAVE RECORD TO DATABASE "

    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next
        ' Row count before the insert, used to pick the position after the reload.
        z = BS.Count
        SAVERECORD()
        frmCustomers2_Load(sender, e)
        BS.Position = z + 1 'MOVE POINTER TO RECORD INSERTED

        RecordCount()
    End Sub

    '*******************************************************************************
    ' este procedimiento se encarga de grabar en la base de datos
    '*******************************************************************************
    Private Sub SAVERECORD()
        On Error Resume Next
        Dim sql As String
        Dim cmd As SqlCommand
        ' Every value is passed as NVarChar from the controls' text, including dates and amounts.
        sql = "INSERT INTO CUSTOMERSMOVE(CMV1, CMV2, CMV3, CMV4, CMV5, CMV6, CMV7, CMV8, CMV9, " & _
               "CMV10, CMV11, CMV12, CMV13, CMV14, CMV15) VALUES " & _
                 "    (@CMV1, @CMV2, @CMV3, @CMV4, @CMV5, @CMV6, @CMV7, @CMV8, " & _
                  "@CMV9, @CMV10, @CMV11, @CMV12, @CMV13, @CMV14, @CMV15)"
        cmd = New SqlCommand

        With cmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@CMV1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@CMV2", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@CMV3", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@CMV4", SqlDbType.NVarChar).Value = ComboBox2.Text.Trim
            .Parameters.Add("@CMV5", SqlDbType.NVarChar).Value = DateTimePicker1.Text.Trim
            .Parameters.Add("@CMV6", SqlDbType.NVarChar).Value = ComboBox3.Text.Trim
            .Parameters.Add("@CMV7", SqlDbType.NVarChar).Value = ComboBox4.Text.Trim
            .Parameters.Add("@CMV8", SqlDbType.NVarChar).Value = DateTimePicker2.Text.Trim
            .Parameters.Add("@CMV9", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@CMV10", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@CMV11", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@CMV12", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            ' The creator is always the logged-in user, and both reviewer columns start empty;
            ' REVIEWERBUTTON fills them later.
            .Parameters.Add("@CMV13", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@CMV14", SqlDbType.NVarChar).Value = ""
            .Parameters.Add("@CMV15", SqlDbType.NVarChar).Value = ""

            .CommandText = sql
        End With

        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If
        SqlConnection1.Open()
        cmd.ExecuteNonQuery()
        SqlConnection1.Close()

        ' After inserting, the customer's current balance is set from this entry's TEXT6.
        UPDATENOWBALANCECUSTOMERS()
    End Sub

#End Region

#Region " DISPLAY RECORD FROM DATABASE ON FORM "

    ''' <summary>
    ''' Each control takes the matching CMV column of the row at BS.Position, so TEXT1 to TEXT9, the
    ''' combos and the date pickers mirror CMV1 through CMV15.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            .TEXT1.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV1").ToString
            .ComboBox1.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV2").ToString
            .TEXT2.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV3").ToString
            .ComboBox2.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV4").ToString
            .DateTimePicker1.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV5").ToString
            .ComboBox3.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV6").ToString
            .ComboBox4.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV7").ToString
            .DateTimePicker2.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV8").ToString
            .TEXT3.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV9").ToString
            .TEXT4.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV10").ToString
            .TEXT5.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV11").ToString
            .TEXT6.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV12").ToString
            .TEXT7.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV13").ToString
            .TEXT8.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV14").ToString
            .TEXT9.Text = ds.Tables("CUSTOMERSMOVE").Rows(BS.Position).Item("CMV15").ToString

        End With
    End Sub

#End Region

#Region "   EDIT RECORD ON DATABASE "

    ''' <summary>
    ''' Saves the displayed entry, then reloads and returns to the same position, because the reload
    ''' resets the binding source.
    ''' </summary>
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        aa = BS.Position
        UPDATERECORD()
        frmCustomers2_Load(sender, e)
        BS.Position = aa
        RecordCount()
    End Sub

    '*******************************************************************************
    ' este procedimiento se encarga de modificar los datos
    '*******************************************************************************
    Private Sub UPDATERECORD()
        On Error Resume Next
        Dim sql As String
        Dim cmd As SqlCommand

        ' define el comando para hacer la actualizacion de los datos
        sql = " Update CUSTOMERSMOVE" & _
            " SET  CMV2 = @CMV2, CMV3 = @CMV3, CMV4 = @CMV4, CMV5 = @CMV5, CMV6 = @CMV6, " & _
                "CMV7 = @CMV7, CMV8 = @CMV8, CMV9 = @CMV9, CMV10 = @CMV10, CMV11 = @CMV11, " & _
                    "CMV12 = @CMV12, CMV13 = @CMV13, CMV14 = @CMV14, CMV15 = @CMV15 WHERE CMV1 = @CMV1"
        cmd = New SqlCommand
        cmd.CommandType = CommandType.Text
        cmd.Connection = SqlConnection1

        With cmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@CMV1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@CMV2", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@CMV3", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@CMV4", SqlDbType.NVarChar).Value = ComboBox2.Text.Trim
            .Parameters.Add("@CMV5", SqlDbType.NVarChar).Value = DateTimePicker1.Text.Trim
            .Parameters.Add("@CMV6", SqlDbType.NVarChar).Value = ComboBox3.Text.Trim
            .Parameters.Add("@CMV7", SqlDbType.NVarChar).Value = ComboBox4.Text.Trim
            .Parameters.Add("@CMV8", SqlDbType.NVarChar).Value = DateTimePicker2.Text.Trim
            .Parameters.Add("@CMV9", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@CMV10", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@CMV11", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@CMV12", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            ' CMV13 is overwritten with the current user on every update, not kept from TEXT7.
            .Parameters.Add("@CMV13", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@CMV14", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@CMV15", SqlDbType.NVarChar).Value = TEXT9.Text.Trim


            .CommandText = sql
        End With

        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If
        SqlConnection1.Open()
        cmd.ExecuteNonQuery()
        SqlConnection1.Close()


    End Sub

#End Region
End Class
