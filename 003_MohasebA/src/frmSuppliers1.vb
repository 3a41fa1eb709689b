Imports System.Data.OleDb

''' <summary>
''' Purchase invoices: the PURCHASES table in bound boxes and, in the grid, the lines of the shown
''' invoice (PURCHASESCATEGORIES with the same PINVOICENUMBER). An invoice is saved before its lines
''' are added with the line button. The adapters' commands are built in InitializeComponent. The
''' sales invoices' screen (frmCustomers3) is this screen over SALES and SALESCATEGORIES.
''' </summary>
Public Class frmSuppliers1
    Private WithEvents bmp As BindingManagerBase
    ' The data set, its invoices' table HEADER with the columns COLUMNS, their lines' table
    ' LINESTABLE, joined by the invoice number NUMBER; the columns of LISTS are picked from their SQL.
    Dim DS As DataSet
    Dim HEADER, LINESTABLE, NUMBER As String
    Dim COLUMNS(), CAPTIONS() As String
    Dim LISTS As Dictionary(Of String, String)
    Dim SALE As Boolean
    Dim LINES As DataView
    Dim USERFIELD As Integer

    Public Sub New()
        Me.New(New EgyDataSet2, "PURCHASES", "PURCHASESCATEGORIES", "PINVOICENUMBER", _
            {"CODE", "PINVOICENUMBER", "ORDERNUMBER", "VENDERNAME", "INVOICEDATE", "SUBTOTAL", "PDISCOUNT", "VPDISCOUNT", "NETINVOICE", "PSALES", "SALESTAX", "PADDITION", "ADDITIONTAX", "PDISCOUNTTAX", "COMINDSTAX", "PEGCABBOX", "EGCABBOX", "SUMTOTALS", "WORDCHR", "STAMP", "POTHERADDITION", "OTHERADDITION", "USERNAME", "REVIEWERNAME", "REVIEWDATE"}, _
            {"مسلسل", "رقم الفاتورة", "رقم الاذن", "المورد", "التاريخ", "اجمالى الاصناف", "نسبة الخصم", "الخصم", "صافى الاصناف", "نسبة ض المبيعات", "ض المبيعات", "نسبة ض خصم", "ض خصم", "نسبة ض ا ت ص", "ض ا ت ص", "نسبة ص العاملين", "ص العاملين", "اجمالى الفاتورة", "المبلغ بالحروف", "ض دمغة", "نسبة اضافات آخرى", "اضافات آخرى", "اسم المستخدم", "اسم المراجع", "تاريخ المراجعة"}, _
            New Dictionary(Of String, String), False)
    End Sub

    Protected Sub New(ByVal DS As DataSet, ByVal HEADER As String, ByVal LINESTABLE As String, ByVal NUMBER As String, ByVal COLUMNS() As String, ByVal CAPTIONS() As String, ByVal LISTS As Dictionary(Of String, String), ByVal SALE As Boolean)
        MyBase.New()
        Me.DS = DS : Me.HEADER = HEADER : Me.LINESTABLE = LINESTABLE : Me.NUMBER = NUMBER
        Me.COLUMNS = COLUMNS : Me.CAPTIONS = CAPTIONS : Me.LISTS = LISTS : Me.SALE = SALE
        LINES = New DataView(DS.Tables(LINESTABLE))
        USERFIELD = Array.IndexOf(COLUMNS, "USERNAME")

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub frmSuppliers1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        OleDbConnection1.ConnectionString = constring
        bmp = Me.BindingContext.Item(DS, HEADER)
        LoadDataSet()
        RecordCount()
        SHOWBUTTON()
        Dim LIST As KeyValuePair(Of String, String)
        For Each LIST In LISTS
            FILLCOMBO(FIELDS(Array.IndexOf(COLUMNS, LIST.Key)), LIST.Value)
        Next
    End Sub

    Private Sub FILLCOMBO(ByVal COMBO As ComboBox, ByVal SQL As String)
        On Error Resume Next
        Dim DSCOMBO As New DataSet
        Dim I As Integer
        Dim DA As New OleDbDataAdapter(SQL, OleDbConnection1)
        DA.Fill(DSCOMBO)
        For I = 0 To DSCOMBO.Tables(0).Rows.Count - 1
            COMBO.Items.Add(DSCOMBO.Tables(0).Rows(I).Item(0))
        Next
        DA.Dispose()
    End Sub

    ''' <summary>
    ''' Invoices first, then lines, so each line finds its invoice. Constraints are off while the
    ''' tables fill, so a line without an invoice does not stop the load.
    ''' </summary>
    Sub LoadDataSet()
        On Error Resume Next
        DS.EnforceConstraints = False
        DS.Clear()
        OleDbDataAdapter1.Fill(DS)
        OleDbDataAdapter2.Fill(DS)
        DS.EnforceConstraints = True
    End Sub

    ''' <summary>
    ''' Shows the 1-based position, e.g. row index 2 of 5 reads "3 من 5".
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        lblNavLocation.Text = (bmp.Position + 1).ToString & " من " & bmp.Count.ToString
        btnNavFirst.Enabled = bmp.Position > 0
        btnNavPrev.Enabled = bmp.Position > 0
        btnNavNext.Enabled = bmp.Position < bmp.Count - 1
        btnLast.Enabled = bmp.Position < bmp.Count - 1
        SHOWLINES()
    End Sub

    ''' <summary>
    ''' Shows in the grid the lines of the invoice shown; with no invoice, none.
    ''' </summary>
    Private Sub SHOWLINES()
        On Error Resume Next
        Dim SHOWN As String = ""
        If bmp.Count > 0 Then SHOWN = CType(bmp.Current, DataRowView).Item(NUMBER).ToString
        LINES.RowFilter = NUMBER & " = '" & Replace(SHOWN, "'", "''") & "'"
    End Sub

    ''' <summary>
    ''' Adds an empty line to the invoice shown, with the invoice's number. An invoice not saved yet
    ''' takes no lines.
    ''' </summary>
    Private Sub btnAddLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddLine.Click
        On Error Resume Next
        Dim LINE As DataRow = DS.Tables(LINESTABLE).NewRow()
        LINE.Item(NUMBER) = CType(bmp.Current, DataRowView).Item(NUMBER)
        DS.Tables(LINESTABLE).Rows.Add(LINE)
    End Sub

    ''' <summary>
    ''' A line's price, quantity or discount changed: the lines' values and the invoice's SUBTOTAL
    ''' again, and with it its totals.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        On Error Resume Next
        FIELDS(5).Text = LINESTOTAL(LINES)
    End Sub

    Private Sub calculation(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error Resume Next
        INVOICETOTALS(FIELDS, SALE)
    End Sub

    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bmp.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub

    Private Sub SHOWBUTTON()
        On Error Resume Next
        btnAdd.Enabled = BUTTONADD
        btnDelete.Enabled = BUTTONDELETE
        btnUpdate.Enabled = BUTTONEDIT
        btnAddLine.Enabled = BUTTONEDIT
        REVIEWERBUTTON.Enabled = BUTTONREVIEWER
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Read before AddNew, which adds the new row to the count. With 7 rows the new code is 8.
        Dim count As Double = bmp.Count
        On Error Resume Next
        bmp.EndCurrentEdit()
        bmp.AddNew()
        FIELDS(0).Text = count + 1
        FIELDS(1).Focus()
    End Sub

    ''' <summary>
    ''' Commits the grid row and the box being edited, sends the invoices and then the lines to the
    ''' tables, and reloads so new lines show the codes the table gave them.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next
        Dim P As Integer
        FIELDS(USERFIELD).Text = USERNAME
        ' The line being typed first, as its value changes the invoice's totals.
        DataGridView1.EndEdit()
        CType(DataGridView1.CurrentRow.DataBoundItem, DataRowView).EndEdit()
        bmp.EndCurrentEdit()
        P = bmp.Position
        Err.Clear()
        OleDbDataAdapter1.Update(DS)
        OleDbDataAdapter2.Update(DS)
        If Err.Number <> 0 Then
            MessageBox.Show(Err.Description)
            Exit Sub
        End If
        LoadDataSet()
        bmp.Position = P
        RecordCount()
    End Sub

    ''' <summary>
    ''' Signs the current invoice off with the reviewer's name and today's date and saves it.
    ''' </summary>
    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        FIELDS(USERFIELD + 1).Text = USERNAME
        FIELDS(USERFIELD + 2).Text = Format(Now.Date, "dd-MM-yyyy")
        btnUpdate_Click(sender, e)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        bmp.CancelCurrentEdit()
        RecordCount()
    End Sub

    Private Sub btnCancelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        DS.RejectChanges()
        RecordCount()
    End Sub

    ''' <summary>
    ''' Removing an invoice removes its lines with it (the relation's delete rule), and both are
    ''' saved at once.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next
        If bmp.Count > 0 Then
            If MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading) = DialogResult.Yes Then
                bmp.RemoveAt(bmp.Position)
                btnUpdate_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btnNavFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
    End Sub

    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        bmp.Position = bmp.Position - 1
    End Sub

    Private Sub btnNavNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        On Error Resume Next
        bmp.Position = bmp.Position + 1
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        On Error Resume Next
        bmp.Position = bmp.Count - 1
    End Sub

    ''' <summary>
    ''' A value the grid cannot take (text in a number column) is refused without the grid's own
    ''' error dialog.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        On Error Resume Next
    End Sub
End Class
