''' <summary>
''' Maintains ACCOUNTTREE records in a data-entry form whose controls are bound through a
''' BindingManagerBase to the EgyDataset1 field. On load the connection string is set, the binding
''' manager is taken from EgyDataset1, and LoadDataSet fills a staging dataset and merges it in;
''' RecordCount then sets the position label and navigation buttons, and runs again after each move.
''' Add, cancel, delete and reviewer actions change the bound rows in memory, and btnUpdate_Click_1
''' writes pending changes through OleDbDataAdapter1, which is why delete and reviewer both end by
''' calling it. Every method but the constructor runs under On Error Resume Next, so a failing
''' statement is skipped rather than ending the method.
''' </summary>
Public Class frmAccounts1

#Region "My Code"

    ''' <summary>
    ''' Report object for printing; PRINTBUTTON_Click replaces it with a fresh instance each time.
    ''' </summary>
    Dim rpt As New rptAccounts1

    ''' <summary>
    ''' Declared WithEvents so bmp_PositionChanged can refresh the navigation state whenever the
    ''' current row moves.
    ''' </summary>
    Private WithEvents bmp As BindingManagerBase
    Dim EgyDataset1 As New DataSet
    ''' <summary>
    ''' Staging dataset that the adapter fills before its rows are merged into EgyDataset1.
    ''' </summary>
    Dim ds As New EgyDataset1

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public Sub LoadDataSet()
        On Error Resume Next
        ' Constraints are off during the fill so rows can load in any order, and are turned back
        ' on once the merge is done.
        ds.EnforceConstraints = False
        OleDbConnection1.Open()
        Me.OleDbDataAdapter1.Fill(ds)
        ' Clearing and merging into the existing EgyDataset1, rather than replacing it, keeps the
        ' object that bmp and the controls are bound to.
        Me.EgyDataset1.Clear()
        Me.EgyDataset1.Merge(ds)
        ds.EnforceConstraints = True


        OleDbConnection1.Close()
    End Sub
    Private Sub frmAccounts1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' The connection string must be set before LoadDataSet opens the connection, and bmp must
        ' exist before RecordCount reads it.
        OleDbConnection1.ConnectionString = constring
        bmp = BindingContext(EgyDataset1, "ACCOUNTTREE")
        LoadDataSet()
        RecordCount()

        SHOWBUTTON()
    End Sub

    Private Sub RecordCount()
        On Error Resume Next
        Dim prevous As Boolean = False
        Dim last As Boolean = False
        Dim count As Integer = bmp.Count
        Dim pos As Integer = bmp.Position + 1
        ' With 5 rows and Position 2 the label reads "3 من 5"; with no rows Position is -1, so it
        ' reads "0 من 0" and all four navigation buttons are disabled.
        lblNavLocation.Text = pos.ToString + " " + ("من") + " " + count.ToString
        If bmp.Position > 0 Then
            prevous = True
        End If
        ' At Position 4 of 5 this is false, so Next and Last are disabled on the final row.
        If bmp.Position < count - 1 Then
            last = True
        End If
        Me.btnNavFirst.Enabled = prevous
        Me.btnNavPrev.Enabled = prevous
        Me.btnNavNext.Enabled = last
        Me.btnLast.Enabled = last
    End Sub

    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bmp.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub
    Private Sub SHOWBUTTON()
        On Error Resume Next
        ' Button availability comes from the shared permission values, not from the current
        ' record.
        Me.btnAdd.Enabled = BUTTONADD
        Me.btnDelete.Enabled = BUTTONDELETE
        Me.btnUpdate.Enabled = BUTTONEDIT
        Me.REVIEWERBUTTON.Enabled = BUTTONREVIEWER

    End Sub
    Private Sub FILLCOMBO1()
        On Error Resume Next
        '------------------------
        Dim con As OleDb.OleDbDataAdapter
        Dim DtSourc As New DataSet
        Dim i As Integer
        Dim sql As String
        ' Each FILLCOMBO method appends the distinct values of one ACCOUNTTREE column to its combo
        ' box without clearing it first, so calling one twice lists the values twice.
        sql = "SELECT DISTINCT " & "ACCOUNTNAME" & " FROM " & "ACCOUNTTREE"      'fill combo from database
        con = New System.Data.OleDb.OleDbDataAdapter(sql, OleDbConnection1)
        con.Fill(DtSourc)
        For i = 0 To DtSourc.Tables(0).Rows.Count - 1
            ComboBox1.Items.Add(DtSourc.Tables(0).Rows(i)(0))
        Next
        con.Dispose()

    End Sub

    Private Sub FILLCOMBO2()
        On Error Resume Next
        '------------------------
        Dim con As OleDb.OleDbDataAdapter
        Dim DtSourc As New DataSet
        Dim i As Integer
        Dim sql As String
        sql = "SELECT DISTINCT " & "PARENTACCOUNT" & " FROM " & "ACCOUNTTREE"
        con = New System.Data.OleDb.OleDbDataAdapter(sql, OleDbConnection1)
        con.Fill(DtSourc)
        For i = 0 To DtSourc.Tables(0).Rows.Count - 1
            ComboBox2.Items.Add(DtSourc.Tables(0).Rows(i)(0))
        Next
        con.Dispose()
    End Sub
    Private Sub FILLCOMBO3()
        On Error Resume Next
        '------------------------
        Dim con As OleDb.OleDbDataAdapter
        Dim DtSourc As New DataSet
        Dim i As Integer
        Dim sql As String
        sql = "SELECT DISTINCT " & "GROUPACCOUNT" & " FROM " & "ACCOUNTTREE"
        con = New System.Data.OleDb.OleDbDataAdapter(sql, OleDbConnection1)
        con.Fill(DtSourc)
        For i = 0 To DtSourc.Tables(0).Rows.Count - 1
            ComboBox3.Items.Add(DtSourc.Tables(0).Rows(i)(0))
        Next
        con.Dispose()

    End Sub
    Private Sub btnAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The highest CODE is read before AddNew, so with a highest CODE of 7 the new CODE is 8.
        Dim i As Double
        On Error Resume Next
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            i = Math.Max(i, Val(RowView("CODE").ToString()))
        Next
        bmp.EndCurrentEdit()
        bmp.AddNew()
        ' Val returns 0 for a CODE that is not numeric, so an empty table or one with no numeric
        ' codes gives 1.
        If i = 0 Then
            editCODE.Text = 1
        Else
            editCODE.Text = Val(i) + 1
        End If
        editCODE.Focus()
    End Sub

    Private Sub btnUpdate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next
        TextBox6.Text = USERNAME
        ' Closing first lets the following Open succeed whatever state a previous call left the
        ' connection in.
        If OleDbConnection1.State = ConnectionState.Open Then
            OleDbConnection1.Close()
        End If
        OleDbConnection1.Open()

        Dim dataset1 As New EgyDataset1


        ' EndCurrentEdit commits the edit in the bound controls to the row, so GetChanges includes
        ' it.
        bmp.EndCurrentEdit()
        dataset1 = CType(Me.EgyDataset1.GetChanges(), EgyDataset1)

        If Not dataset1 Is Nothing Then
            ' Clearing Err just before Update means the check below reacts only to an error raised
            ' by the update itself, and then the in-memory changes are kept pending instead of
            ' accepted.
            Err.Clear()
            Me.OleDbDataAdapter1.Update(dataset1)
            If Err.Number <> 0 Then
                MessageBox.Show(Err.Description)
                OleDbConnection1.Close()
                Exit Sub
            End If
        End If

        ' Merging the adapter's result and accepting changes marks the rows as saved, so the next
        ' GetChanges leaves them out.
        Me.EgyDataset1.Merge(dataset1)
        Me.EgyDataset1.AcceptChanges()

        OleDbConnection1.Close()
    End Sub

    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        bmp.CancelCurrentEdit()
        RecordCount()
    End Sub

    Private Sub btnCancelAll_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        ' RejectChanges discards every unsaved add, edit and delete in the dataset, not only the
        ' current row.
        Me.EgyDataset1.RejectChanges()
        RecordCount()
    End Sub

    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next
        If bmp.Count > 0 Then
            Dim ss As Integer = MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)

            If ss = vbYes Then
                ' The removal exists only in memory until btnUpdate_Click_1 below sends it to the
                ' database.
                bmp.RemoveAt(bmp.Position)
                RecordCount()
                Call btnUpdate_Click_1(sender, e)
            Else
                Exit Sub
            End If
        End If
    End Sub

    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        On Error Resume Next
        Dim frm As New MohasebA.frmPrint
        rpt = New rptAccounts1

        ' Both report tables are pointed at MOHASEB.mdb in the application's startup folder.
        rpt.Database.Tables(0).Location = Application.StartupPath + "\MOHASEB.mdb"
        rpt.Database.Tables(1).Location = Application.StartupPath + "\MOHASEB.mdb"
        frm.CrystalReportViewer1.ReportSource = rpt
        frm.CrystalReportViewer1.RefreshReport()
        frm.Show()
    End Sub

    Private Sub btnLast_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        On Error Resume Next
        ' For an empty list this sets Position to -1.
        bmp.Position = bmp.Count - 1
        RecordCount()

    End Sub

    Private Sub btnNavNext_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        On Error Resume Next
        bmp.Position = bmp.Position + 1
        RecordCount()
    End Sub

    Private Sub btnNavPrev_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        bmp.Position = bmp.Position - 1
        RecordCount()
    End Sub

    Private Sub btnNavFirst_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
        RecordCount()
    End Sub

    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        Me.TextBox8.Text = USERNAME
        ' Records the reviewer and today's date as dd-MM-yyyy in the bound fields, then saves them
        ' with the rest of the pending changes.
        Me.TextBox9.Text = Format(Now.Date, "dd-MM-yyyy")

        Call btnUpdate_Click_1(sender, e)
    End Sub

#End Region

End Class
