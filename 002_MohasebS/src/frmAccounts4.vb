' Edits rows of the GENERALBALANCE table through twelve text boxes, TEXT1 to TEXT12, which map to
' columns GBLN1 to GBLN12. The load handler fills ds from the table and binds BS to it. It then
' sets the buttons through SHOWBUTTON and copies the row at BS.Position into the boxes. TEXT11 and
' TEXT12 are recomputed as the user types. Save, edit and delete each write to the database on
' SqlConnection1 and then run the load handler again, so the form shows the table after the
' change.
Imports System.Data.SqlClient
Public Class frmAccounts4
    ''' <summary>
    ''' BS holds the current row position, and DISPLAYRECORD uses that position as the row index
    ''' into the GENERALBALANCE table.
    ''' </summary>
    Private WithEvents BS As New BindingSource
    Private rpt As New rptAccounts5

    Private Sub frmAccounts4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failing line stops the load and its error is shown in a message.
        On Error GoTo LoadError
        SqlConnection1.ConnectionString = constring
        ' Constraints stay off while rows are filled. Setting them back to True checks every row
        ' at once, and any violation raises an error that jumps to LoadError.
        ds.EnforceConstraints = False
        SqlConnection1.Open()

        Dim strselect As String = "SELECT * FROM GENERALBALANCE"
        SqlDataAdapter1 = New SqlDataAdapter(strselect, SqlConnection1)
        ' The load handler also runs after every save, edit and delete, so ds is cleared first to
        ' keep Fill from adding the same rows again.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "GENERALBALANCE")
        BS.DataSource = ds
        BS.DataMember = "GENERALBALANCE"
        ds.EnforceConstraints = True
        SqlDataAdapter1.Dispose()
        ' The connection was opened by hand before Fill, so Fill leaves it open and it has to be
        ' closed here.
        SqlConnection1.Close()
        SHOWBUTTON()
        DISPLAYRECORD()
        Exit Sub
LoadError:
        MsgBox(Err.Description)
        SqlConnection1.Close()
    End Sub
    Private Sub TEXT1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXT2.TextChanged, TEXT3.TextChanged, TEXT4.TextChanged, TEXT5.TextChanged, TEXT6.TextChanged, TEXT7.TextChanged, TEXT8.TextChanged, TEXT9.TextChanged, TEXT10.TextChanged
        On Error Resume Next
        ' Val reads only a leading number and gives 0 for text, so "12abc" counts as 12. For
        ' example, TEXT2=100, TEXT3=30, TEXT4=10 and the rest empty gives 100-30+10 = "80.00".
        TEXT11.Text = Format(Val(TEXT2.Text) - Val(TEXT3.Text) + Val(TEXT4.Text) + Val(TEXT5.Text) + Val(TEXT6.Text) + Val(TEXT7.Text), "Fixed")
        TEXT12.Text = Format(Val(TEXT8.Text) + Val(TEXT9.Text) + Val(TEXT10.Text), "Fixed")
    End Sub
    Private Sub SHOWBUTTON()
        On Error Resume Next
        ' These lines copy the values BUTTON1 to BUTTON3 into the Enabled state of the save, edit
        ' and delete buttons.
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3

    End Sub
    Private Sub TEXT1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT1.KeyDown, TEXT2.KeyDown, TEXT3.KeyDown, TEXT4.KeyDown, TEXT5.KeyDown, TEXT6.KeyDown, TEXT7.KeyDown, TEXT8.KeyDown, TEXT9.KeyDown, TEXT10.KeyDown, TEXT11.KeyDown, TEXT12.KeyDown
        On Error Resume Next
        Select Case (e.KeyCode)
            Case Keys.Enter
                ' Enter is turned into Tab, so the keyboard moves focus to the next control in tab
                ' order.
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub
    Private Sub CLEARDATA()
        On Error Resume Next
        For Each ctrl As Control In Me.Controls
            ' Only controls placed directly on the form are cleared, because the loop does not
            ' look inside containers such as panels.
            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then
                ctrl.Text = ""
            End If
        Next
    End Sub
    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        ' The load handler runs afterwards whatever MYDELETERECORD did, so the form reloads from
        ' the table.
        MYDELETERECORD("GENERALBALANCE", "GBLN1", TEXT1, BS, True)
        frmAccounts4_Load(sender, e)

    End Sub
    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        On Error Resume Next
        Dim newf As New frmPrint
        ' A new report instance is made for each print. With On Error Resume Next, any failing
        ' step is skipped without a message.
        rpt = New rptAccounts5
        Call GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
        newf.CrystalReportViewer1.ReportSource = rpt
        newf.CrystalReportViewer1.Zoom(95)
        newf.CrystalReportViewer1.RefreshReport()
        newf.Show()
    End Sub
    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        Try
            Call SAVERECORD()
        Catch ex As Exception
            MsgBox(ex.Message)
            SqlConnection1.Close()
            Exit Sub
        End Try
        ' This line is reached only when SAVERECORD succeeds, because the Catch block exits first.
        frmAccounts4_Load(sender, e)
    End Sub
    Private Sub SAVERECORD()
        ' Every value, including the calculated totals, is sent as trimmed NVarChar text.
        Dim strinsert As String = "INSERT INTO GENERALBALANCE( GBLN1,GBLN2, GBLN3, GBLN4, GBLN5, GBLN6, GBLN7, GBLN8, GBLN9, GBLN10, GBLN11, GBLN12) VALUES     ( @GBLN1,@GBLN2, @GBLN3, @GBLN4, @GBLN5, @GBLN6, @GBLN7, @GBLN8, @GBLN9, @GBLN10, @GBLN11, @GBLN12)"
        Dim cmdinsert As New SqlCommand

        With cmdinsert
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@GBLN1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@GBLN2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@GBLN3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@GBLN4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@GBLN5", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@GBLN6", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@GBLN7", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@GBLN8", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@GBLN9", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@GBLN10", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
            ' TEXT11 and TEXT12 hold Format "Fixed" output, so totals are stored as text like
            ' "80.00".
            .Parameters.Add("@GBLN11", SqlDbType.NVarChar).Value = TEXT11.Text.Trim
            .Parameters.Add("@GBLN12", SqlDbType.NVarChar).Value = TEXT12.Text.Trim
            .CommandText = strinsert
        End With
        ' Closing and then reopening means the command always runs on a freshly opened connection,
        ' whatever state it was left in.
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        cmdinsert.ExecuteNonQuery()
        SqlConnection1.Close()
    End Sub
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            ' When the table is empty, BS.Position is -1 and Rows(-1) raises an error. On Error
            ' Resume Next skips each such line, so the boxes keep their earlier text.
            .TEXT1.Text = ds.Tables("GENERALBALANCE").Rows(BS.Position).Item("GBLN1").ToString
            .TEXT2.Text = ds.Tables("GENERALBALANCE").Rows(BS.Position).Item("GBLN2").ToString
            .TEXT3.Text = ds.Tables("GENERALBALANCE").Rows(BS.Position).Item("GBLN3").ToString
            .TEXT4.Text = ds.Tables("GENERALBALANCE").Rows(BS.Position).Item("GBLN4").ToString
            .TEXT5.Text = ds.Tables("GENERALBALANCE").Rows(BS.Position).Item("GBLN5").ToString
            .TEXT6.Text = ds.Tables("GENERALBALANCE").Rows(BS.Position).Item("GBLN6").ToString
            .TEXT7.Text = ds.Tables("GENERALBALANCE").Rows(BS.Position).Item("GBLN7").ToString
            .TEXT8.Text = ds.Tables("GENERALBALANCE").Rows(BS.Position).Item("GBLN8").ToString
            .TEXT9.Text = ds.Tables("GENERALBALANCE").Rows(BS.Position).Item("GBLN9").ToString
            .TEXT10.Text = ds.Tables("GENERALBALANCE").Rows(BS.Position).Item("GBLN10").ToString
            .TEXT11.Text = ds.Tables("GENERALBALANCE").Rows(BS.Position).Item("GBLN11").ToString
            .TEXT12.Text = ds.Tables("GENERALBALANCE").Rows(BS.Position).Item("GBLN12").ToString
        End With
    End Sub
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        Try
            Call UPDATERECORD()
        Catch ex As Exception
            MsgBox(ex.Message)
            SqlConnection1.Close()
            Exit Sub
        End Try
        ' As with save, the load handler runs again only after UPDATERECORD succeeds.
        frmAccounts4_Load(sender, e)
    End Sub
    Private Sub UPDATERECORD()
        ' GBLN1 is used only to find the row and is never changed. If no row matches, nothing is
        ' updated and no error is raised.
        Dim strUpdate As String = " Update GENERALBALANCE SET  GBLN2 = @GBLN2, GBLN3 = @GBLN3, GBLN4 = @GBLN4, GBLN5 = @GBLN5, GBLN6 = @GBLN6, GBLN7 = @GBLN7, GBLN8 = @GBLN8, GBLN9 = @GBLN9, GBLN10 = @GBLN10, GBLN11 = @GBLN11, GBLN12 = @GBLN12 WHERE GBLN1 = @GBLN1"
        Dim cmdUpdate As New SqlCommand
        cmdUpdate.CommandType = CommandType.Text
        cmdUpdate.Connection = SqlConnection1
        With cmdUpdate
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@GBLN1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@GBLN2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@GBLN3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@GBLN4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@GBLN5", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@GBLN6", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@GBLN7", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@GBLN8", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@GBLN9", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@GBLN10", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
            .Parameters.Add("@GBLN11", SqlDbType.NVarChar).Value = TEXT11.Text.Trim
            .Parameters.Add("@GBLN12", SqlDbType.NVarChar).Value = TEXT12.Text.Trim
            .CommandText = strUpdate
        End With
        ' This uses the same close-then-open order as SAVERECORD, and the connection is closed
        ' again after the update.
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        cmdUpdate.ExecuteNonQuery()
        SqlConnection1.Close()
    End Sub
End Class
