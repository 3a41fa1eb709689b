' Keeps a bank cashier ledger: rows of the CASHIER table are loaded through an OLE DB adapter into
' a dataset, bound to the form's boxes through one binding manager, and navigated, added,
' cancelled, deleted, saved and printed from here. Each row's current balance is its previous
' balance minus credit plus debit, and the previous balance is copied from the preceding row's
' current balance. The load handler must set the connection string and the binding manager before
' any other routine uses them. The navigation label and buttons are refreshed after every move,
' and saving is reused by the delete, review and reviewer buttons.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports System.Data
Imports VB = Microsoft.VisualBasic
Public Class frmBanks3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Binding manager over the CASHIER table of EgyDataset1; every Position and Count read below
    ''' goes through it.
    ''' </summary>
    Private WithEvents bmp As BindingManagerBase


    Dim rpt As New rptBanks2
    Dim EgyDataset1 As New DataSet
    ''' <summary>
    ''' The adapter fills ds, and its rows are then merged into the EgyDataset1 field, which is the
    ''' copy the controls are bound to.
    ''' </summary>
    Dim ds As New EgyDataset1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Constraints stay off while filling so rows can arrive in any order. The bound copy is
    ''' cleared before the merge so rows are not doubled. Under Resume Next a failed step is skipped
    ''' and the next line still runs.
    ''' </summary>
    Public Sub LoadDataSet()
        On Error Resume Next
        ds.EnforceConstraints = False
        OleDbConnection1.Open()
        OleDbDataAdapter1.Fill(ds)
        Me.EgyDataset1.Clear()
        Me.EgyDataset1.Merge(ds)
        ds.EnforceConstraints = True
        OleDbConnection1.Close()


    End Sub

    Private Sub frmBanks3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        OleDbConnection1.ConnectionString = constring
        ' The binding is taken before loading, so rows merged later show up through the same
        ' manager.
        bmp = Me.BindingContext(EgyDataset1, "CASHIER")
        LoadDataSet()
        RecordCount()
        SHOWBUTTON()
        FILLCOMBO2()
    End Sub
    Private Sub editCREDIT_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCREDIT.TextChanged, editPREVIOUSBALANCE.TextChanged, editDEBIT.TextChanged
        On Error Resume Next
        ' Val reads non-numeric text as 0. For example, previous 1000, credit 200 and debit 50
        ' give 850.00.
        editNOWBALANCE.Text = Format(Val(editPREVIOUSBALANCE.Text) - Val(editCREDIT.Text) + Val(editDEBIT.Text), "Fixed")
        RecordCount()
    End Sub

    ''' <summary>
    ''' Shows "position of count" and enables the buttons for each direction. At position 0 of 3
    ''' rows, First and Prev are off and Next and Last are on. On an empty table Position is -1, so
    ''' all four buttons are off.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim bToBegin As [Boolean] = False
        Dim bToEnd As [Boolean] = False
        Dim iLocation As Int32
        Dim iAllRecords As Int32

        iAllRecords = CType(bmp.Count, Int32)
        iLocation = CType(Me.bmp.Position + 1, Int32)
        lblNavLocation.Text = iLocation.ToString + " من " + iAllRecords.ToString

        If Me.bmp.Position > 0 Then
            bToBegin = True
        End If
        If Me.bmp.Position < bmp.Count - 1 Then
            bToEnd = True
        End If
        btnNavFirst.Enabled = bToBegin
        btnNavPrev.Enabled = bToBegin
        btnNavNext.Enabled = bToEnd
        btnLast.Enabled = bToEnd
    End Sub

    ''' <summary>
    ''' Keeps the label in step when Position is set directly, as the review loop and
    ''' GETBANKNOWBALANCE do.
    ''' </summary>
    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bmp.PositionChanged
        On Error Resume Next
        RecordCount()

    End Sub
    ''' <summary>
    ''' Fill opens and closes the closed connection itself. Names are appended without clearing
    ''' first, so this runs once, from Load.
    ''' </summary>
    Private Sub FILLCOMBO2()
        On Error Resume Next
        Dim CMD1 As OleDbDataAdapter
        Dim DA2 As New System.Data.DataSet
        Dim SQL1 As String
        Dim X1 As Integer

        SQL1 = "SELECT DISTINCT BANKNAME FROM BANKS"
        CMD1 = New OleDbDataAdapter(SQL1, OleDbConnection1)
        CMD1.Fill(DA2)

        For X1 = 0 To DA2.Tables(0).Rows.Count - 1
            ComboBox2.Items.Add(DA2.Tables(0).Rows(X1).Item(0))
        Next

        CMD1.Dispose()


    End Sub

    Private Sub btnAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim CurentRecord As Integer
        Dim LastRecored As Double

        ' The highest code is taken before AddNew, so with a highest code of 5 the new entry gets
        ' code 6; 0 means an empty table.
        On Error Resume Next
        ' Scans every bound row for the highest CODE; non-numeric codes count as 0.
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            CurentRecord = Math.Max(CurentRecord, Val(RowView("CODE").ToString()))
        Next
        ' Moves to the last row first so editNOWBALANCE holds the balance the new entry carries
        ' forward.
        bmp.Position = bmp.Count - 1
        LastRecored = Val(editNOWBALANCE.Text)

        ' Commits the row being left before the new one is added.
        Me.bmp.EndCurrentEdit()
        Me.bmp.AddNew()

        If CurentRecord = 0 Then
            editCODE.Text = 1
            editPREVIOUSBALANCE.Text = 0
        Else
            editCODE.Text = Val(CurentRecord) + 1
            editPREVIOUSBALANCE.Text = LastRecored
        End If
        editCODE.Focus()

        ' Zeroing credit and debit fires the TextChanged handler, so the new row's current balance
        ' starts equal to its previous balance.
        editCREDIT.Text = "0"
        editDEBIT.Text = "0"

    End Sub

    ''' <summary>
    ''' Stamps the user, rereads the previous balance, commits the edit and sends only the changed
    ''' rows through the adapter.
    ''' </summary>
    Private Sub btnUpdate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next
        TextBox6.Text = USERNAME

        Dim dsChanges As EgyDataset1
        Dim Iposistion As Integer
        Dim LastRecored As Double
        Iposistion = bmp.Count
        If Iposistion > 0 Then

            ' Before saving, the previous balance is reread from the row just before this one;
            ' stepping back and forth makes the bound box show that row's balance. Applies from
            ' the second row onward.
            If bmp.Position > 0 Then
                btnNavPrev_Click_1(sender, e)
                LastRecored = Val(editNOWBALANCE.Text)
                btnNavNext_Click_1(sender, e)
                editPREVIOUSBALANCE.Text = LastRecored
            End If
        End If

        ' Closing first means Open starts from a closed state whatever an earlier step left
        ' behind.
        If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
        OleDbConnection1.Open()
        dsChanges = New EgyDataset1

        bmp.EndCurrentEdit()
        ' GetChanges returns Nothing when no row changed, and then no update is sent.
        dsChanges = Me.EgyDataset1.GetChanges
        If Not dsChanges Is Nothing Then
            ' Clears any error swallowed earlier so the check below sees only the adapter's error.
            Err.Clear()
            OleDbDataAdapter1.Update(dsChanges)
            If Err.Number <> 0 Then
                MessageBox.Show(Err.Description)
                OleDbConnection1.Close()
                Exit Sub
            End If
        End If

        Me.EgyDataset1.Merge(dsChanges)
        ' Marks all rows unchanged so the next GetChanges does not resend them.
        Me.EgyDataset1.AcceptChanges()
        OleDbConnection1.Close()

        RecordCount()

    End Sub

    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next

        ' Discards only the current row's pending edit; btnCancelAll instead reverts every unsaved
        ' change in the dataset.
        Me.bmp.CancelCurrentEdit()
        RecordCount()
    End Sub

    Private Sub btnCancelAll_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        EgyDataset1.RejectChanges()
        RecordCount()

    End Sub

    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next
        If bmp.Count > 0 Then
            Dim ans As Integer
            ans = MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button2 _
            , MessageBoxOptions.RtlReading)
            ' 6 is the value of DialogResult.Yes; the dialog's default button is No.
            If ans = 6 Then
                bmp.RemoveAt(bmp.Position)
                RecordCount()
                ' The removal is saved at once through the update routine.
                btnUpdate_Click_1(sender, e)


            Else
                Exit Sub
            End If
        End If

    End Sub

    Private Sub PRINTBUTTON_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        Dim FRMR5 As New frmPrint
        rpt = New rptBanks2
        Dim REPORTTITLE As CrystalDecisions.CrystalReports.Engine.TextObject
        ' Both report tables are pointed at the database file beside the executable.
        rpt.Database.Tables(0).Location = Application.StartupPath + "\MOHASEB.mdb"
        rpt.Database.Tables(1).Location = Application.StartupPath + "\MOHASEB.mdb"

        Dim selectionFormula As String
        Dim selectionFormula2 As String
        selectionFormula = Format(DateTimePicker1.Value, "yyy, MM, dd, 00, 00, 000")
        selectionFormula2 = Format(DateTimePicker2.Value, "yyy, MM, dd, 00, 00, 00")
        On Error Resume Next
        ' Printing is refused only when both pickers are unchecked. If just one is checked, both
        ' picker values are still used as the range.
        If DateTimePicker1.Checked = False And DateTimePicker2.Checked = False Then
            MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            Exit Sub
        Else
            ' The report keeps only CASHIER rows whose OPERATIONDATE falls between the two picker
            ' dates, each built as year, month, day with a zero time.
            rpt.RecordSelectionFormula = "{CASHIER.OPERATIONDATE} in DateTime (" + selectionFormula + ") to DateTime (" _
        + selectionFormula2 + ")"
        End If

        FRMR5.CrystalReportViewer1.ReportSource = rpt

        ' The title text object shows the chosen period in day-month-year form.
        REPORTTITLE = rpt.Section1.ReportObjects("Text8")
        REPORTTITLE.Text = "خلال الفترة من" + Format(DateTimePicker1.Value, "dd - MM - yyyy") + " الى " + Format(DateTimePicker2.Value, "dd - MM - yyyy")

        FRMR5.CrystalReportViewer1.RefreshReport()
        FRMR5.Show()

    End Sub

    Private Sub btnNavFirst_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        Me.bmp.Position = 0
        RecordCount()

    End Sub

    Private Sub btnNavPrev_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        Me.bmp.Position = Me.bmp.Position - 1
        RecordCount()

    End Sub

    Private Sub btnNavNext_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        On Error Resume Next
        Me.bmp.Position = Me.bmp.Position + 1
        RecordCount()

    End Sub
    Private Sub btnLast_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        On Error Resume Next
        Me.bmp.Position = Me.bmp.Count - 1
        RecordCount()

    End Sub

    ''' <summary>
    ''' Enables each button from a permission flag held outside this form.
    ''' </summary>
    Sub SHOWBUTTON()
        On Error Resume Next
        btnAdd.Enabled = BUTTONADD
        btnDelete.Enabled = BUTTONDELETE
        btnUpdate.Enabled = BUTTONEDIT
        REVIEWERBUTTON.Enabled = BUTTONREVIEWER

    End Sub

    ''' <summary>
    ''' Same previous-balance step as in the update routine, but the first row is set to 0. For
    ''' example, at position 2 it moves to position 1, reads its balance of 850, returns and writes
    ''' 850, and TextChanged then recomputes this row's current balance.
    ''' </summary>
    Private Sub GETBANKNOWBALANCE()
        On Error Resume Next
        Dim Iposistion As Double
        Dim LastRecored As Double
        Dim PreviousRecord As Double
        Iposistion = bmp.Position
        bmp.EndCurrentEdit()

        If bmp.Position = 0 Then

            editPREVIOUSBALANCE.Text = 0

        ElseIf bmp.Position > 0 Then
            PreviousRecord = 0
            bmp.Position = bmp.Position - 1
            LastRecored = Val(editNOWBALANCE.Text)
            bmp.Position = bmp.Position + 1
            editPREVIOUSBALANCE.Text = LastRecored
        End If

    End Sub
    ''' <summary>
    ''' Walks the rows in order, recomputing and saving each one. The order matters because each row
    ''' takes the balance its predecessor has just been given. The form ends on the first row.
    ''' </summary>
    Private Sub REVIEWBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWBUTTON.Click
        On Error Resume Next

        Me.Cursor = Cursors.WaitCursor

        Dim i As Integer
        Dim lcount As Integer
        lcount = bmp.Count - 1
        For i = 0 To lcount

            bmp.Position = i
            ProgressBar1.Visible = True
            ProgressBar1.Minimum = 1
            ProgressBar1.Maximum = bmp.Count - 1
            ProgressBar1.Value = i

            ' The connection is closed before each step; the update routine reopens it.
            If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
            GETBANKNOWBALANCE()
            btnUpdate_Click_1(sender, e)
        Next i

        ProgressBar1.Visible = False
        bmp.Position = 0
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        ' Stamps the reviewer's name and today's date, then saves through the update routine.
        TextBox8.Text = USERNAME
        TextBox9.Text = Format(Now.Date, "dd-MM-yyyy")
        btnUpdate_Click_1(sender, e)
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        On Error Resume Next
        ' One entry enables only the debit box and the other only the credit box. Any other text
        ' leaves both boxes as they were.
        Select Case ComboBox3.Text
            Case Is = "ايداع"
                editCREDIT.Enabled = False
                editDEBIT.Enabled = True
            Case Is = "صرف"
                editCREDIT.Enabled = True
                editDEBIT.Enabled = False
        End Select
    End Sub
End Class
