' Shows and edits a single COMPANY record through data-bound controls, with the company logo
' handled separately by direct SQL. LoadDataSet fills the typed set ds from OleDbDataAdapter1 and
' merges it into the DataSet EgyDataset1, which the controls are bound to, and the binding manager
' bmp tracks the current row. Every navigation, cancel, save or delete ends in RecordCount, which
' updates the position label and buttons and then calls SHOWPHOTO to reload the logo for the code
' in TextBox5. Each handler uses On Error Resume Next, so a failing step is skipped and the
' following lines still run.
Imports System.IO
Imports System.Data.OleDb
Partial Public Class frmCompany
    ''' <summary>
    ''' EgyDataset1 holds the rows the controls bind to, while ds receives each fresh Fill and is
    ''' then merged into it.
    ''' </summary>
    Dim EgyDataset1 As New System.Data.DataSet
    Dim ds As New EgyDataset1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Assigned in the Load handler to the manager for the COMPANY table of EgyDataset1, and its
    ''' Position decides which row's code TextBox5 shows.
    ''' </summary>
    Private WithEvents bmp As System.Windows.Forms.BindingManagerBase

    Public Sub LoadDataSet()
        On Error Resume Next

        Me.OleDbConnection1.ConnectionString = constring
        ' Constraints are off during Fill so rows load without checks, and they are turned back on
        ' after the merge.
        ds.EnforceConstraints = False
        OleDbConnection1.Open()
        OleDbDataAdapter1.Fill(ds)
        ' Clearing before Merge leaves the bound set holding only the rows just read, not those
        ' rows added to older ones.
        EgyDataset1.Clear()
        EgyDataset1.Merge(ds)
        ds.EnforceConstraints = True
        OleDbConnection1.Close()

    End Sub
    Private Sub frmCompany_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        OleDbConnection1.ConnectionString = constring
        ' bmp must be set before LoadDataSet and RecordCount run, because RecordCount reads its
        ' Count and Position.
        bmp = Me.BindingContext(EgyDataset1, "COMPANY")
        LoadDataSet()
        RecordCount()
    End Sub

    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bmp.PositionChanged
        On Error Resume Next
        Call RecordCount()
    End Sub

    Private Sub RecordCount()
        On Error Resume Next

        Dim PrevEnb As Boolean = False
        Dim NextEnb As Boolean = False
        Dim Total, CurPos As Integer

        ' With 3 rows at Position 0 the label shows 1 then 3, First and Prev are disabled, and
        ' Next and Last are enabled. With 1 row all four are disabled.
        Total = bmp.Count
        CurPos = bmp.Position + 1
        Me.lblNavLocation.Text = CurPos.ToString & " من " & Total.ToString
        If bmp.Position > 0 Then
            PrevEnb = True
        End If
        If bmp.Position < bmp.Count - 1 Then
            NextEnb = True
        End If
        Me.btnNavFirst.Enabled = PrevEnb
        Me.btnNavPrev.Enabled = PrevEnb
        Me.btnNavNext.Enabled = NextEnb
        Me.btnLast.Enabled = NextEnb

        Call SHOWPHOTO()

    End Sub

    Private Sub SHOWPHOTO()
        On Error Resume Next
        'Declarations
        Dim strsql As String, _
        dbcmd As OleDbCommand, _
        barray() As Byte

        strsql = "SELECT COMPANYLOGO FROM COMPANY WHERE COMPANYCODE = ?"

        ' Closing first means the Open below never runs on an already open connection.
        If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()

        OleDbConnection1.Open()
        dbcmd = New OleDbCommand(strsql, OleDbConnection1)
        ' Val reads the leading number of the text, so a blank or non-numeric code gives 0.
        dbcmd.Parameters.Add("COMPANYCODE", OleDbType.Double).Value = Val(Me.TextBox5.Text)
        ' ExecuteScalar returns the first column of the first row, here the stored logo bytes.
        barray = CType(dbcmd.ExecuteScalar, Byte())

        If barray.Length > 0 Then
            Dim ms As New System.IO.MemoryStream(barray, True)
            ms.Write(barray, 0, barray.Length)
            ' Copying into a new Bitmap lets the displayed image outlive src, which Using disposes
            ' along with its tie to the stream.
            Using src As New Bitmap(ms)
                PictureBox1.Image = New Bitmap(src)
            End Using
            ms.Close()
        Else : PictureBox1.Image = Nothing
        End If
        OleDbConnection1.Close()
    End Sub

    Private Sub SELECTPHOTOBUTTON_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SELECTPHOTOBUTTON.Click
        On Error Resume Next

        OpenFileDialog1.Filter = "Image Files (*.bmp) | *.bmp|JPEG Files (*.jpg)|*.jpg|AllFiles (*.*)|*.*"
        Dim Defaults As Object = OpenFileDialog1.Filter
        With OpenFileDialog1
            .Filter = Defaults
            ' Index 1 selects the first filter pair, the bmp files.
            .FilterIndex = 1
            .Title = "حدد شعار الشركة"
            .ShowDialog()

            ' This only previews the file. It is written to the database later, when btnUpdate
            ' calls PHOTOUPDATE, which rereads OpenFileDialog1.FileName.
            If Len(.FileName) > 0 Then PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)
        End With

    End Sub

    Private Sub PHOTOUPDATE()
        On Error Resume Next
        'Declarations
        Dim dbcmd As OleDbCommand, _
        barray() As Byte, strupsql As String, _
        fStream As New FileStream(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read), _
        bReader As New BinaryReader(fStream)

        'Storing data to a byte array for each photo at a time.
        ReDim barray(fStream.Length - 1)
        bReader.Read(barray, 0, CInt(fStream.Length))
        bReader.Close()
        fStream.Close()

        'Updating the database.
        strupsql = "UPDATE COMPANY SET  COMPANYLOGO = ? WHERE COMPANYCODE = ?"
        dbcmd = New OleDbCommand(strupsql, OleDbConnection1)
        ' OleDb parameters bind by position, so they must be added in the order of the ? marks:
        ' logo first, then code.
        dbcmd.Parameters.Add("COMPANYLOGO", OleDbType.Binary).Value = barray
        dbcmd.Parameters.Add("COMPANYCODE", OleDbType.Double).Value = Val(Me.TextBox5.Text)

        If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
        OleDbConnection1.Open() : dbcmd.ExecuteNonQuery()

        OleDbConnection1.Close()

    End Sub

    Private Sub btnNavFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
        Call RecordCount()
    End Sub

    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        bmp.Position = bmp.Position - 1
        Call RecordCount()
    End Sub


    Private Sub btnNavNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        On Error Resume Next
        bmp.Position = bmp.Position + 1
        Call RecordCount()
    End Sub


    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        On Error Resume Next
        bmp.Position = bmp.Count - 1
        Call RecordCount()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        On Error Resume Next

        Dim strmsg As Integer = 0

        Dim myCount As Double
        myCount = bmp.Count
        ' Only one company record is allowed, so Add is refused once bmp.Count reaches 1.
        If myCount >= 1 Then
            strmsg = MessageBox.Show("لايمكن اضافة اكثر من سجل ", _
             "تحذير", MessageBoxButtons.OK, MessageBoxIcon.Stop, _
             MessageBoxDefaultButton.Button2, _
             MessageBoxOptions.RtlReading)
        Else
            ' The pending edit is committed before AddNew, and the new row is given code 1.
            bmp.EndCurrentEdit()
            bmp.AddNew()
            TextBox5.Text = 1
            TextBox5.Focus()
            PictureBox1.Image = Nothing
        End If
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next

        If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
        OleDbConnection1.Open()

        Dim ds As New EgyDataset1

        ' EndCurrentEdit pushes control values into the row so that GetChanges sees them.
        ' GetChanges returns Nothing when there are no changes.
        bmp.EndCurrentEdit()
        ds = EgyDataset1.GetChanges()
        If Not ds Is Nothing Then
            Err.Clear()
            OleDbDataAdapter1.Update(ds)
            If Err.Number <> 0 Then
                MessageBox.Show(Err.Description)
                OleDbConnection1.Close()
                Exit Sub
            End If
        End If
        ' AcceptChanges marks the rows unchanged, so the next save does not send the same changes
        ' again.
        EgyDataset1.Merge(ds)
        EgyDataset1.AcceptChanges()

        OleDbConnection1.Close()

        ' The logo is saved after the row update, in its own UPDATE keyed on TextBox5.
        Call PHOTOUPDATE()
        Call RecordCount()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        ' Only the edit in progress on the current row is discarded, whereas RejectChanges below
        ' reverts every row to its last accepted state.
        bmp.CancelCurrentEdit()
        Call RecordCount()
    End Sub

    Private Sub btnCancelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        EgyDataset1.RejectChanges()
        Call RecordCount()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next

        If bmp.Count > 0 Then
            Dim strmsg As Integer
            strmsg = MessageBox.Show("سبنم حذف السجل الحالى", _
            "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Stop, _
            MessageBoxDefaultButton.Button2, _
            MessageBoxOptions.RtlReading)
            ' 6 is the value of DialogResult.Yes.
            If strmsg = 6 Then
                Dim strdelsql As String, dbcmd As OleDbCommand
                strdelsql = "DELETE FROM COMPANY  WHERE COMPANYCODE = ?"
                dbcmd = New OleDbCommand(strdelsql, OleDbConnection1)
                dbcmd.Parameters.Add("COMPANYCODE", OleDbType.Double).Value = Val(Me.TextBox5.Text)
                If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
                OleDbConnection1.Open()
                ' The row is deleted directly in the database and EgyDataset1 is then refilled, so
                ' the adapter has no pending delete. btnUpdate then runs its save and refresh
                ' path.
                dbcmd.ExecuteNonQuery()
                EgyDataset1.Clear()
                OleDbDataAdapter1.Fill(EgyDataset1)
                OleDbConnection1.Close()
                Call RecordCount()
                Call btnUpdate_Click(sender, e)
            Else : Exit Sub
            End If
        End If

    End Sub

End Class
