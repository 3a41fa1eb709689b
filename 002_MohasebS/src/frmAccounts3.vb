' Maintains records of the INCOMEMENU table through seventeen text boxes, TEXT1 to TEXT17, which
' map one to one onto the columns IMNU1 to IMNU17. Loading fills a DataSet table and binds it to
' BS, then copies the row at BS.Position into the boxes, while typing in the input boxes
' recomputes the derived totals. Save inserts a row, Edit updates the row keyed by TEXT1 and
' Delete hands that key to MYDELETERECORD, and each then reruns the load routine. Save and Edit
' skip that reload when writeFailed reports an error. Errors are swallowed by On Error Resume Next
' throughout, so only the insert and update paths report a failure, through a message box.
Option Strict Off
Option Explicit On
Public Class frmAccounts3
    ''' <summary>
    ''' Navigates the INCOMEMENU table in ds, and DISPLAYRECORD reads its Position to choose which
    ''' row to show.
    ''' </summary>
    Private WithEvents BS As New BindingSource
    ''' <summary>
    ''' Replaced with a fresh report on every print, so each preview starts from a newly configured
    ''' instance.
    ''' </summary>
    Private rpt As New rptAccounts4
    ''' <summary>
    ''' Set by SAVERECORD and UPDATERECORD and read by their click handlers straight afterwards, to
    ''' decide whether to reload the form.
    ''' </summary>
    Private writeFailed As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Also called directly after save, edit and delete to refresh the data, so it must stay safe
    ''' to run repeatedly.
    ''' </summary>
    Private Sub frmAccounts3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        ' Constraints are relaxed while filling and switched back on afterwards, and re-enabling
        ' validates the loaded rows; any violation raised there is ignored because of Resume Next.
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim strsql As String = "SELECT * FROM INCOMEMENU"
        SqlDataAdapter1 = New SqlClient.SqlDataAdapter(strsql, SqlConnection1)
        ' Clearing first keeps repeated loads from appending the same rows again.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "INCOMEMENU")
        BS.DataSource = ds
        BS.DataMember = "INCOMEMENU"
        ds.EnforceConstraints = True

        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        SHOWBUTTON()
        ' When the table is empty BS.Position is -1, so every row lookup in DISPLAYRECORD fails
        ' silently and the boxes keep their previous text.
        DISPLAYRECORD()

    End Sub
    ''' <summary>
    ''' Keeps the derived boxes in step with the inputs; for example TEXT2=1000 and TEXT3=200 give
    ''' TEXT4=800.00, TEXT5..7=50,30,20 give TEXT8=100.00, TEXT9..11=10,20,30 give TEXT12=60.00,
    ''' TEXT13=800+60-100=760.00, TEXT14=40 gives TEXT15=800.00 and TEXT16=100 gives TEXT17=700.00.
    ''' </summary>
    Private Sub TEXT2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TEXT2.TextChanged, TEXT3.TextChanged, TEXT4.TextChanged, TEXT5.TextChanged, TEXT6.TextChanged, TEXT7.TextChanged, TEXT8.TextChanged, TEXT9.TextChanged, TEXT10.TextChanged, TEXT11.TextChanged, TEXT12.TextChanged, TEXT13.TextChanged, TEXT14.TextChanged, TEXT15.TextChanged, TEXT16.TextChanged
        On Error Resume Next
        ' Val reads only the leading number and gives 0 for empty text. Writing to TEXT4, TEXT8,
        ' TEXT12, TEXT13 and TEXT15 raises this handler again, and the chain settles once the
        ' recomputed texts stop changing.
        TEXT4.Text = Format(Val(TEXT2.Text) - Val(TEXT3.Text), "Fixed")
        TEXT8.Text = Format(Val(TEXT5.Text) + Val(TEXT6.Text) + Val(TEXT7.Text), "Fixed")
        TEXT12.Text = Format(Val(TEXT9.Text) + Val(TEXT10.Text) + Val(TEXT11.Text), "Fixed")
        TEXT13.Text = Format(Val(TEXT4.Text) + Val(TEXT12.Text) - Val(TEXT8.Text), "Fixed")
        TEXT15.Text = Format(Val(TEXT13.Text) + Val(TEXT14.Text), "Fixed")
        TEXT17.Text = Format(Val(TEXT15.Text) - Val(TEXT16.Text), "Fixed")
    End Sub
    Private Sub SHOWBUTTON()
        On Error Resume Next
        ' BUTTON1, BUTTON2 and BUTTON3 are read from outside this class, and each switches one
        ' write action on or off.
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3
    End Sub
    ''' <summary>
    ''' Enter moves focus to the next control in tab order, like Tab does.
    ''' </summary>
    Private Sub TEXT1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT1.KeyDown, TEXT17.KeyDown, TEXT16.KeyDown, TEXT15.KeyDown, TEXT14.KeyDown, TEXT13.KeyDown, TEXT12.KeyDown, TEXT10.KeyDown, TEXT11.KeyDown, TEXT7.KeyDown, TEXT9.KeyDown, TEXT8.KeyDown, TEXT6.KeyDown, TEXT5.KeyDown, TEXT4.KeyDown, TEXT3.KeyDown, TEXT2.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub
    Private Sub CLEARDATA()
        On Error Resume Next
        Dim X As Control
        ' Only controls placed directly on the form are visited, so boxes inside containers keep
        ' their text.
        For Each X In Me.Controls
            If TypeOf X Is TextBox Or TypeOf X Is ComboBox Then
                X.Text = ""
            End If
        Next X
    End Sub
    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        ' Passes the table name, the key column, the box holding the key, the binding source and a
        ' flag, then reloads the form regardless of the outcome.
        MYDELETERECORD("INCOMEMENU", "IMNU1", TEXT1, BS, True)
        Call frmAccounts3_Load(sender, e)
    End Sub

    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        On Error Resume Next
        Dim FORMPRINT As New frmPrint
        rpt = New rptAccounts4
        ' Sets up the report's connection before it is given to the viewer, so the refresh below
        ' runs with those settings.
        GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
        FORMPRINT.CrystalReportViewer1.ReportSource = rpt
        FORMPRINT.CrystalReportViewer1.Zoom(95)
        FORMPRINT.CrystalReportViewer1.RefreshReport()
        FORMPRINT.Show()
    End Sub

    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next
        SAVERECORD()
        ' Returning here keeps the user's typed values on screen, because reloading would replace
        ' them with the stored record at the binding position.
        If writeFailed Then Exit Sub
        Call frmAccounts3_Load(sender, e)
    End Sub
    Private Sub SAVERECORD()
        On Error Resume Next
        Dim strsql As String = "INSERT INTO INCOMEMENU(IMNU1, IMNU2, IMNU3, IMNU4, IMNU5, IMNU6, IMNU7, IMNU8, IMNU9, IMNU10, IMNU11, IMNU12, IMNU13, IMNU14, IMNU15, IMNU16, IMNU17) " & _
            "VALUES     (@IMNU1, @IMNU2, @IMNU3, @IMNU4, @IMNU5, @IMNU6, @IMNU7, @IMNU8, @IMNU9, @IMNU10, @IMNU11, @IMNU12, @IMNU13, @IMNU14, @IMNU15, @IMNU16, @IMNU17)"
        Dim cmd As New SqlClient.SqlCommand
        With cmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            ' Every column, numeric ones included, is sent as trimmed text, and the computed boxes
            ' are stored exactly as formatted, with two decimals.
            .Parameters.Add("@IMNU1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@IMNU2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@IMNU3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@IMNU4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@IMNU5", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@IMNU6", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@IMNU7", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@IMNU8", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@IMNU9", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@IMNU10", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
            .Parameters.Add("@IMNU11", SqlDbType.NVarChar).Value = TEXT11.Text.Trim
            .Parameters.Add("@IMNU12", SqlDbType.NVarChar).Value = TEXT12.Text.Trim
            .Parameters.Add("@IMNU13", SqlDbType.NVarChar).Value = TEXT13.Text.Trim
            .Parameters.Add("@IMNU14", SqlDbType.NVarChar).Value = TEXT14.Text.Trim
            .Parameters.Add("@IMNU15", SqlDbType.NVarChar).Value = TEXT15.Text.Trim
            .Parameters.Add("@IMNU16", SqlDbType.NVarChar).Value = TEXT16.Text.Trim
            .Parameters.Add("@IMNU17", SqlDbType.NVarChar).Value = TEXT17.Text.Trim


            .CommandText = strsql
        End With
        ' Opening an already open connection throws, so any open state is closed before a fresh
        ' Open.
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        cmd.ExecuteNonQuery()
        ' Err keeps the last error raised anywhere in this procedure, so a failed Open also sets
        ' writeFailed, even though execution carried on past it.
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()
    End Sub
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            ' Each box reads the same row index, so all seventeen values come from one record; a
            ' null column becomes an empty string through ToString.
            .TEXT1.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU1").ToString
            .TEXT2.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU2").ToString
            .TEXT3.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU3").ToString
            .TEXT4.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU4").ToString
            .TEXT5.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU5").ToString
            .TEXT6.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU6").ToString
            .TEXT7.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU7").ToString
            .TEXT8.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU8").ToString
            .TEXT9.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU9").ToString
            .TEXT10.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU10").ToString
            .TEXT11.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU11").ToString
            .TEXT12.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU12").ToString
            .TEXT13.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU13").ToString
            .TEXT14.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU14").ToString
            .TEXT15.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU15").ToString
            .TEXT16.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU16").ToString
            .TEXT17.Text = ds.Tables("INCOMEMENU").Rows(BS.Position).Item("IMNU17").ToString
        End With
    End Sub

    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        UPDATERECORD()
        ' Mirrors the save path: on a failed update the edited values stay in the boxes.
        If writeFailed Then Exit Sub
        Call frmAccounts3_Load(sender, e)
    End Sub
    Private Sub UPDATERECORD()
        On Error Resume Next
        ' IMNU1 is only matched, never changed. If no row has the key in TEXT1, zero rows are
        ' updated without an error, so writeFailed stays False and the form reloads.
        Dim strsql As String = " Update INCOMEMENU SET  " & _
        "IMNU2 = @IMNU2, " & _
        "IMNU3 = @IMNU3, " & _
        "IMNU4 = @IMNU4, " & _
        "IMNU5 = @IMNU5, " & _
        "IMNU6 = @IMNU6, " & _
        "IMNU7 = @IMNU7, " & _
        "IMNU8 = @IMNU8, " & _
        "IMNU9 = @IMNU9, " & _
        "IMNU10 = @IMNU10, " & _
        "IMNU11 = @IMNU11, " & _
        "IMNU12 = @IMNU12, " & _
        "IMNU13 = @IMNU13, " & _
        "IMNU14 = @IMNU14, " & _
        "IMNU15 = @IMNU15, " & _
        "IMNU16 = @IMNU16, " & _
        "IMNU17= @IMNU17 " & _
        "WHERE IMNU1 = @IMNU1"
        Dim cmd As New SqlClient.SqlCommand
        cmd.CommandType = CommandType.Text
        cmd.Connection = SqlConnection1
        With cmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@IMNU1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@IMNU2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@IMNU3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@IMNU4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@IMNU5", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@IMNU6", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@IMNU7", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@IMNU8", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@IMNU9", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@IMNU10", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
            .Parameters.Add("@IMNU11", SqlDbType.NVarChar).Value = TEXT11.Text.Trim
            .Parameters.Add("@IMNU12", SqlDbType.NVarChar).Value = TEXT12.Text.Trim
            .Parameters.Add("@IMNU13", SqlDbType.NVarChar).Value = TEXT13.Text.Trim
            .Parameters.Add("@IMNU14", SqlDbType.NVarChar).Value = TEXT14.Text.Trim
            .Parameters.Add("@IMNU15", SqlDbType.NVarChar).Value = TEXT15.Text.Trim
            .Parameters.Add("@IMNU16", SqlDbType.NVarChar).Value = TEXT16.Text.Trim
            .Parameters.Add("@IMNU17", SqlDbType.NVarChar).Value = TEXT17.Text.Trim

            .CommandText = strsql
        End With
        ' Same close-then-open sequence as SAVERECORD, for the same reason.
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        cmd.ExecuteNonQuery()
        ' As in SAVERECORD, this reflects any error since the procedure began, not only the one
        ' from ExecuteNonQuery.
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()

    End Sub

End Class
