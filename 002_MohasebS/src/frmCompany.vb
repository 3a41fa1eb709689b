' Loads every row of the COMPANY table into ds, binds it through BS, and shows the row at
' BS.Position in TEXT1 to TEXT6 and PictureBox1. Save, edit and delete each write to the database
' and then re-run the load handler, so the screen is rebuilt from the database. The logo always
' comes from the file last chosen in OpenFileDialog1: LOGOBUTTON previews it, SAVERECORD inserts
' it with a new row, and LOGOBUTTON2 replaces CMP7 for the current CMP1. Each database step opens
' SqlConnection1 itself, closing it first if it is open, and closes it afterwards.
Option Explicit On
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.IO
Public Class frmCompany
    Private Memo As New IO.MemoryStream


    ''' <summary>
    ''' Bound to the COMPANY table of ds, and its Position chooses the row that DISPLAYRECORD reads.
    ''' </summary>
    Private WithEvents BS As New BindingSource

    Private Sub frmCompany_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors are skipped line by line. If the open fails, ds.Clear still runs and Fill fails,
        ' so DISPLAYRECORD finds no row.
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim QUARY As String
        QUARY = "SELECT * FROM COMPANY"
        SqlDataAdapter1 = New SqlClient.SqlDataAdapter(QUARY, SqlConnection1)
        ' This handler runs again after every save, edit and delete, and clearing first keeps Fill
        ' from adding the rows a second time.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "COMPANY")
        BS.DataSource = ds
        BS.DataMember = "COMPANY"
        ds.EnforceConstraints = True
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()

        DISPLAYRECORD()


    End Sub
    ''' <summary>
    ''' Reads CMP7 for the row whose CMP1 equals TEXT1. When there is no such row, ExecuteScalar
    ''' returns Nothing. A null column gives DBNull, which cannot be cast to Byte(), so Resume Next
    ''' skips that assignment and ByteArray stays Nothing. Either way the picture is cleared.
    ''' </summary>
    Private Sub SHOWPHOTO()
        On Error Resume Next
        Dim QUARY As String
        Dim SqlCommand1 As SqlClient.SqlCommand
        QUARY = "SELECT CMP7 FROM COMPANY WHERE CMP1 = @CMP1"

        ' Open throws on a connection that is already open, so the connection is closed first. The
        ' other database methods do the same.
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        SqlCommand1 = New SqlClient.SqlCommand(QUARY, SqlConnection1)
        SqlCommand1.Parameters.Add("@CMP1", SqlDbType.NVarChar).Value = TEXT1.Text
        Dim ByteArray As Byte()
        ByteArray = SqlCommand1.ExecuteScalar
        If ByteArray IsNot Nothing AndAlso ByteArray.Length > 0 Then
            Dim Memo As New MemoryStream(ByteArray, True)
            Memo.Write(ByteArray, 0, ByteArray.Length)
            PictureBox1.Image = New System.Drawing.Bitmap(Memo)
            Memo.Close()
        Else
            PictureBox1.Image = Nothing
        End If
        SqlConnection1.Close()
    End Sub
    ''' <summary>
    ''' Pressing Enter in any of the six text boxes sends Tab, which moves focus to the next control
    ''' in tab order.
    ''' </summary>
    Private Sub TEXT1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT5.KeyDown, TEXT4.KeyDown, TEXT3.KeyDown, TEXT2.KeyDown, TEXT1.KeyDown, TEXT6.KeyDown
        On Error Resume Next
        Select Case e.KeyCode

            Case Keys.Enter
                SendKeys.SendWait("{TAB}")

        End Select

    End Sub
    ''' <summary>
    ''' Walks only Me.Controls, so text boxes and combo boxes inside containers keep their text.
    ''' </summary>
    Private Sub CLEARDATA()
        On Error Resume Next
        Dim c As Control
        For Each c In Me.Controls
            If TypeOf c Is TextBox Or TypeOf c Is ComboBox Then
                c.Text = ""
            End If
        Next

    End Sub
    ''' <summary>
    ''' Puts the largest CMP1 plus one into TEXT1. For example, a maximum of 7 gives 8. On an empty
    ''' table MAX returns DBNull, the cast fails and is skipped, RET stays 0, and TEXT1 becomes 1.
    ''' </summary>
    Private Sub MAXRECORD()
        On Error Resume Next
        Dim QUARY As String
        QUARY = "SELECT MAX(CMP1) FROM COMPANY"

        Dim SqlCommand1 As New SqlClient.SqlCommand
        Dim RET As Integer
        With SqlCommand1
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            SqlConnection1.Open()
            .CommandText = QUARY
            RET = CType(.ExecuteScalar, Integer)
        End With
        TEXT1.Text = Val(RET) + 1
        SqlConnection1.Close()
    End Sub

    Private Sub LOGOBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LOGOBUTTON.Click
        On Error Resume Next
        ' Each description|pattern pair is one filter entry, and FilterIndex 1 selects the JPEG
        ' entry.
        OpenFileDialog1.Filter = "JPEGFILES(*.jpg)|*.jpg |ALLFILES(*.*)|*.*"
        With OpenFileDialog1
            .FilterIndex = 1
            .Title = "حدد شعار الشركة"
            .ShowDialog()
            ' Cancelling leaves FileName as it was, so a file chosen earlier is previewed again
            ' and is still used later by SAVERECORD and LOGOBUTTON2.
            If Len(.FileName) > 0 Then
                Me.PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)
            End If
        End With

    End Sub
    ''' <summary>
    ''' Passes the table, the key column, TEXT1 and BS to MYDELETERECORD, then reloads the form from
    ''' the database.
    ''' </summary>
    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("COMPANY", "CMP1", TEXT1, BS, True)
        frmCompany_Load(sender, e)
    End Sub
    ''' <summary>
    ''' SAVERECORD has no Resume Next, so its errors reach this handler. The message is shown and
    ''' the reload is skipped, which keeps the typed values on screen.
    ''' </summary>
    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        Try
            SAVERECORD()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        frmCompany_Load(sender, e)
    End Sub
    ''' <summary>
    ''' Inserts a new row from the trimmed text box values and the bytes of the chosen logo file.
    ''' With no file chosen, the FileStream constructor throws before any insert, so a new row
    ''' always needs a logo.
    ''' </summary>
    Private Sub SAVERECORD()

        Dim QUARY As String
        QUARY = "INSERT INTO COMPANY(CMP1, CMP2, CMP3, CMP4, CMP5, CMP6, CMP7) VALUES " _
                & "    (@CMP1, @CMP2, @CMP3, @CMP4, @CMP5, @CMP6, @CMP7)"
        Dim SqlCommand1 As New SqlClient.SqlCommand
        Dim Fstream As New System.IO.FileStream(OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)
        Dim BR As New System.IO.BinaryReader(Fstream)
        ' A VB array bound is the last index. A 2048-byte file gives indexes 0 to 2047, exactly
        ' one slot per byte.
        Dim ImageByteArray(Fstream.Length - 1) As Byte
        BR.Read(ImageByteArray, 0, Fstream.Length)
        BR.Close()

        With SqlCommand1
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@CMP1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@CMP2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@CMP3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@CMP4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@CMP5", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@CMP6", SqlDbType.NVarChar).Value = TEXT6.Text.Trim

            .Parameters.Add("@CMP7", SqlDbType.Image).Value = ImageByteArray
            .CommandText = QUARY
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        SqlCommand1.ExecuteNonQuery()
        SqlConnection1.Close()
    End Sub
    ''' <summary>
    ''' Copies the columns of the row at BS.Position into the boxes. When ds has no rows, each
    ''' indexing fails and is skipped, so the boxes keep their old text, and SHOWPHOTO then looks up
    ''' whatever TEXT1 holds.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next

        With Me
            .TEXT1.Text = ds.Tables("COMPANY").Rows(Me.BS.Position)("CMP1").ToString
            .TEXT2.Text = ds.Tables("COMPANY").Rows(Me.BS.Position)("CMP2").ToString
            .TEXT3.Text = ds.Tables("COMPANY").Rows(Me.BS.Position)("CMP3").ToString
            .TEXT4.Text = ds.Tables("COMPANY").Rows(Me.BS.Position)("CMP4").ToString
            .TEXT5.Text = ds.Tables("COMPANY").Rows(Me.BS.Position)("CMP5").ToString
            .TEXT6.Text = ds.Tables("COMPANY").Rows(Me.BS.Position)("CMP6").ToString
        End With
        SHOWPHOTO()
    End Sub
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        Try
            UPDATERECORD()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        frmCompany_Load(sender, e)
    End Sub
    ''' <summary>
    ''' Changes CMP2 to CMP6 for the row keyed by TEXT1 and leaves CMP7 alone. If no row matches,
    ''' zero rows are affected and no error is raised.
    ''' </summary>
    Private Sub UPDATERECORD()

        Dim QUARY As String
        QUARY = " Update COMPANY SET  CMP2 = @CMP2, " _
  & "CMP3 = @CMP3, CMP4 = @CMP4, CMP5 = @CMP5, CMP6 = @CMP6 " _
                & "WHERE CMP1 = @CMP1"

        Dim SqlCommand1 As New SqlClient.SqlCommand

        SqlCommand1.CommandType = CommandType.Text
        SqlCommand1.Connection = SqlConnection1

        With SqlCommand1
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@CMP1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@CMP2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@CMP3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@CMP4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@CMP5", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@CMP6", SqlDbType.NVarChar).Value = TEXT6.Text.Trim

            .CommandText = QUARY
        End With

        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()

        SqlConnection1.Open()

        SqlCommand1.ExecuteNonQuery()

        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' Writes the last chosen file into CMP7 for the current CMP1. It does not reload the form, so
    ''' PictureBox1 keeps the preview shown by LOGOBUTTON.
    ''' </summary>
    Private Sub LOGOBUTTON2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LOGOBUTTON2.Click
        On Error Resume Next

        Dim QUARY As String
        QUARY = " Update COMPANY SET  CMP7 = @CMP7 WHERE CMP1 = @CMP1"

        Dim SqlCommand1 As New SqlClient.SqlCommand

        SqlCommand1.CommandType = CommandType.Text
        SqlCommand1.Connection = SqlConnection1
        Dim Fstream As New System.IO.FileStream(OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)
        Dim BR As New System.IO.BinaryReader(Fstream)
        Dim ImageByteArray(Fstream.Length - 1) As Byte
        BR.Read(ImageByteArray, 0, Fstream.Length)
        BR.Close()

        With SqlCommand1
            .CommandType = System.Data.CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@CMP1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@CMP7", SqlDbType.Image).Value = ImageByteArray
            .CommandText = QUARY
        End With

        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        SqlCommand1.ExecuteNonQuery()
        SqlConnection1.Close()
    End Sub
End Class
