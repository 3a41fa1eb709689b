' Bank ledger form that loads the BANKS table into a dataset, binds it to the form's controls
' through a binding manager and saves edits back with a data adapter. Each row carries a prior
' balance in TextBox1, a credit and a debit, and the current balance shown is prior plus credit
' minus debit. The prior balance is taken from the database by summing earlier rows (lower CODE)
' of the same account number. The review button walks every row, recomputes its prior balance and
' saves it in turn. Nearly every routine uses On Error Resume Next, so failing steps are skipped
' silently.
Imports MohasebA.Module1
Imports System.Data.OleDb
Partial Public Class frmBanks1
    ''' <summary>
    ''' Position tracker for the BANKS table of EgyDataset1; its PositionChanged event refreshes the
    ''' navigation buttons.
    ''' </summary>
    Private WithEvents bmp As BindingManagerBase
    ''' <summary>
    ''' The dataset the controls are bound to; it is refilled by merging, so the bindings keep
    ''' pointing at the same object.
    ''' </summary>
    Dim EgyDataset1 As New DataSet
    ''' <summary>
    ''' Typed staging dataset that the adapter fills before its rows are merged into EgyDataset1.
    ''' </summary>
    Dim ds As New EgyDataset1

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'DataSet
    Public Sub LoadDataSet()
        ' Fills the staging dataset with constraints off, then clears the bound dataset and merges
        ' the rows in, so the bindings see new data without being rebuilt.
        On Error Resume Next
        ds.EnforceConstraints = False
        OleDbConnection1.Open()
        Me.OleDbDataAdapter1.Fill(ds)
        Me.EgyDataset1.Clear()
        Me.EgyDataset1.Merge(ds)
        ds.EnforceConstraints = True

        OleDbConnection1.Close()
    End Sub
    Private Sub frmBanks1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' The connection string has to be set before LoadDataSet and the combo fills, since all of
        ' them use this connection.
        OleDbConnection1.ConnectionString = constring
        ' bmp is bound before LoadDataSet and RecordCount because both rely on it.
        Me.bmp = Me.BindingContext(Me.EgyDataset1, "BANKS")
        LoadDataSet()
        RecordCount()
        SHOWBUTTON()
        FILLCOMBO1()
        FILLCOMBO4()
    End Sub

    Private Sub editCREDIT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCREDIT.TextChanged, editDEBIT.TextChanged, TextBox1.TextChanged
        On Error Resume Next
        ' Format "Fixed" gives two decimals: prior 100, credit 50 and debit 20 show "130.00". Val
        ' turns empty or non-numeric text into 0.
        editNOWBALANCE.Text = Format(Val(TextBox1.Text) + Val(editCREDIT.Text) - Val(editDEBIT.Text), "Fixed")
        RecordCount()
    End Sub

    Private Sub RecordCount()
        On Error Resume Next
        Dim FirstBtn, LastBtn As Boolean

        Dim toDoIndex As Int32

        Dim toDoCount As Int32

        FirstBtn = False

        LastBtn = False

        toDoCount = bmp.Count

        ' Position is zero-based, so the label shows it plus one; at position 2 of 5 rows it shows
        ' 3 and 5.
        toDoIndex = bmp.Position + 1

        lblNavLocation.Text = toDoIndex.ToString + " من " + toDoCount.ToString

        ' At position 2 of 5, position is above 0 and below 4, so all four navigation buttons are
        ' enabled; on a single row both tests fail and all are disabled.
        If bmp.Position > 0 Then

            'More records can be moved backwards, so enable the

            'FirstBtn and PrevButton 

            FirstBtn = True

        End If

        If bmp.Position < bmp.Count - 1 Then

            'More records can be moved forward, so enable the

            'LastBtn and NextButton 

            LastBtn = True

        End If

        btnNavFirst.Enabled = FirstBtn

        btnNavPrev.Enabled = FirstBtn

        btnNavNext.Enabled = LastBtn

        btnLast.Enabled = LastBtn

    End Sub

    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bmp.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub
    Private Sub SHOWBUTTON()
        On Error Resume Next
        ' Global permission flags decide which editing buttons this user can press.
        btnAdd.Enabled = BUTTONADD
        btnDelete.Enabled = BUTTONDELETE
        btnUpdate.Enabled = BUTTONEDIT
        REVIEWERBUTTON.Enabled = BUTTONREVIEWER

    End Sub
    Private Sub FILLCOMBO1()
        On Error Resume Next
        Dim sql As String
        Dim i As Integer
        Dim da As OleDbDataAdapter
        Dim ds As New DataSet()
        ' Distinct bank names are appended without clearing the list; Load calls this once.
        sql = "SELECT DISTINCT BANKNAME FROM BANKS"
        da = New OleDbDataAdapter(sql, Me.OleDbConnection1)
        da.Fill(ds)

        ' Loop for filling the combobox controls in Form with query results. 
        For i = 0 To ds.Tables(0).Rows.Count - 1
            Me.ComboBox1.Items.Add(ds.Tables(0).Rows(i).Item(0))
        Next
        da.Dispose()
    End Sub
    Private Sub FILLCOMBO4()
        On Error Resume Next
        Dim sql As String
        Dim i As Integer
        Dim da As OleDbDataAdapter
        Dim ds As New DataSet()
        ' Distinct account numbers fill ComboBox4, which selects the account whose earlier rows
        ' are summed.
        sql = "SELECT DISTINCT ACCOUNTNUMBER FROM BANKS"
        da = New OleDbDataAdapter(sql, Me.OleDbConnection1)
        da.Fill(ds)

        ' Loop for filling the combobox controls in Form with query results. 
        For i = 0 To ds.Tables(0).Rows.Count - 1
            Me.ComboBox4.Items.Add(ds.Tables(0).Rows(i).Item(0))
        Next
        da.Dispose()
    End Sub
    Private Sub btnAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim i As Double
        ' The highest code is read before AddNew so the new row is left out. With a highest code
        ' of 5, the new code is 6, and an empty table starts at 1.
        On Error Resume Next
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            i = Math.Max(i, Val(RowView("CODE").ToString()))
        Next
        ' Ends any edit in progress before adding, so the current row is committed to the dataset
        ' first.
        Me.bmp.EndCurrentEdit()
        bmp.AddNew()

        If (i = 0) Then
            editCODE.Text = 1
        Else
            editCODE.Text = Val(i) + 1
        End If
        editCODE.Focus()
        ' Setting the amounts to "0" raises TextChanged, which recomputes the current balance as
        ' 0.00.
        editCREDIT.Text = "0"
        editDEBIT.Text = "0"
        TextBox1.Text = "0"
        editNOWBALANCE.Text = "0"



    End Sub

    Private Sub btnUpdate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next
        ' Records the current user on the row before it is saved.
        TextBox6.Text = USERNAME

        ' Closes the connection if it is already open, then reopens it, so the save always starts
        ' on a freshly opened connection.
        If Me.OleDbConnection1.State = ConnectionState.Open Then

            Me.OleDbConnection1.Close()

        End If

        Me.OleDbConnection1.Open()

        Dim ChangesDs As New EgyDataset1

        ' inherits dataset class

        Me.bmp.EndCurrentEdit()

        ' EndCurrentEdit above pushes the controls' pending values into the row; without it
        ' GetChanges would miss the edit in progress.
        ChangesDs = Me.EgyDataset1.GetChanges()

        If Not ChangesDs Is Nothing Then

            ' With On Error Resume Next active, clearing Err and checking it after Update is the
            ' only way a failed save is noticed.
            Err.Clear()
            Me.OleDbDataAdapter1.Update(ChangesDs)
            If Err.Number <> 0 Then
                MessageBox.Show(Err.Description)
                OleDbConnection1.Close()
                Exit Sub
            End If

        End If

        Me.EgyDataset1.Merge(ChangesDs)

        ' After the changed rows are sent and merged back, AcceptChanges marks every row unchanged
        ' so the next save does not resend them.
        Me.EgyDataset1.AcceptChanges()

        Me.OleDbConnection1.Close()

        RecordCount()

    End Sub

    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        ' Discards only the edits on the current row.
        Me.bmp.CancelCurrentEdit()
        RecordCount()

    End Sub

    Private Sub btnCancelAll_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        ' Reverts every unsaved change in the dataset, including added and deleted rows.
        Me.EgyDataset1.RejectChanges()
        RecordCount()

    End Sub

    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next


        Dim UserResponse As Integer

        If bmp.Count > 0 Then

            ' The second button is the default, so pressing Enter declines the delete.
            UserResponse = MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)

            If UserResponse = DialogResult.Yes Then

                bmp.RemoveAt(bmp.Position)

                RecordCount()

                ' The delete is saved at once by running the update handler.
                btnUpdate_Click_1(sender, e)

            Else

                Exit Sub

            End If

        End If

    End Sub

    Private Sub btnNavFirst_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0

        RecordCount()

    End Sub

    Private Sub btnNavPrev_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        bmp.Position = bmp.Position - 1

        RecordCount()

    End Sub

    Private Sub btnNavNext_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        On Error Resume Next
        bmp.Position = bmp.Position + 1

        RecordCount()

    End Sub

    Private Sub btnLast_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        On Error Resume Next
        bmp.Position = bmp.Count - 1

        RecordCount()

    End Sub

    Private Sub REVIEWBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWBUTTON.Click
        On Error Resume Next
        Me.Cursor = Cursors.WaitCursor
        Dim i As Integer
        For i = 0 To bmp.Count - 1
            ' Moving the position loads row i into the controls, so the balance lookup reads that
            ' row's code and account number.
            bmp.Position = i
            ProgressBar1.Visible = True
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = bmp.Count - 1
            ProgressBar1.Value = i
            If OleDbConnection1.State = ConnectionState.Open Then
                OleDbConnection1.Close()
            End If
            ' Sets TextBox1, whose TextChanged recomputes the current balance before the update
            ' handler saves the row.
            Call SEARCHBALANCEBANKS()
            btnUpdate_Click_1(sender, e)
        Next i
        ' Returns to the first row once every row has been recomputed and saved.
        btnNavFirst_Click_1(sender, e)
        ProgressBar1.Visible = False
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Writes into TextBox1 the summed credit minus the summed debit of the same account's rows
    ''' with a lower CODE, read from the database, so unsaved edits are not counted. For code 7 with
    ''' earlier credits of 500 and debits of 200, TextBox1 becomes 300.
    ''' </summary>
    Private Sub SEARCHBALANCEBANKS()
        On Error Resume Next


        Dim sql As String
        Dim ds2 As DataSet
        Dim da As OleDbDataAdapter

        ' Create a connection to the DB
        Dim cn As New OleDbConnection(constring)

        ' Create a query to retrieve data
        sql = "SELECT Sum(BANKS.DEBIT) AS SumDEBIT,Sum(BANKS.CREDIT) AS SumCREDIT FROM BANKS  " & _
        "WHERE (BANKS.ACCOUNTNUMBER)=? " & "AND BANKS.CODE <" & Val(editCODE.Text)

        ds2 = New DataSet()

        ' Create a DataAdapter object to fill the dataset
        da = New OleDbDataAdapter(sql, cn)
        ' The account number is passed as the OLE DB positional parameter that fills the ? in the
        ' query.
        da.SelectCommand.Parameters.AddWithValue("ACCOUNTNUMBER", ComboBox4.Text)

        ' Clear the dataset just in case. Note that we must provide a
        ' name in order to hold the new data
        ds2.Clear()

        ' Fill the dataset
        da.Fill(ds2, "BANKS")
        Dim rowsFound As Integer
        rowsFound = ds2.Tables(0).Rows.Count

        If rowsFound > 0 Then
            ' Column 1 is SumCREDIT and column 0 is SumDEBIT. With no matching rows the sums come
            ' back as nulls, whose empty text Val reads as 0.
            TextBox1.Text = Val(ds2.Tables(0).Rows(0).Item(1).ToString) - Val(ds2.Tables(0).Rows(0).Item(0).ToString)
        Else
            TextBox1.Text = "0"
        End If


        da.Dispose()
        cn.Close()
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        On Error Resume Next
        ' Choosing an account recomputes the prior balance at once.
        Call SEARCHBALANCEBANKS()
    End Sub

    Private Sub ComboBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.Click
        On Error Resume Next
        Call SEARCHBALANCEBANKS()
    End Sub

    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        TextBox8.Text = USERNAME
        ' Stamps the reviewer's name and today's date as dd-MM-yyyy, then saves the row.
        TextBox9.Text = Format(Now.Date, "dd-MM-yyyy")
        btnUpdate_Click_1(sender, e)
    End Sub


    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        On Error Resume Next
        ' Each choice enables one of the credit and debit boxes and disables the other; any other
        ' text leaves both boxes as they are.
        Select Case Me.ComboBox3.Text
            Case "ايداع"
                Me.editCREDIT.Enabled = True
                Me.editDEBIT.Enabled = False
            Case "صرف"
                Me.editCREDIT.Enabled = False
                Me.editDEBIT.Enabled = True
        End Select

    End Sub
End Class
