' Stand-in for the part of .NET Framework's WinForms master-detail binding that Mono's WinForms
' lacks. On .NET, BindingSource.AddNew makes the new item the current one, and a DataGridView whose
' DataSource is a BindingSource and whose DataMember is one of its relations shows the child rows of
' the BindingSource's current row, follows it as it moves and adds new lines to it. Mono's AddNew
' leaves the position where it was, and its grid follows the form's own currency manager of the
' parent table instead of the BindingSource, so it keeps the lines of another row. These classes
' move to the new item, and bind the grid to the current row's child rows, again whenever the
' current row changes. stubs/MasterDetail.Shadow.vb makes MohasebS's screens build them.
' Typing lines: on .NET a click on the grid's new-row line adds one row to the child rows, the user
' moves through its cells, and leaving the line puts it in the table (a line left untouched is
' dropped). Mono's grid adds a second row while it adds the first (it follows the position change
' back onto the new-row line), goes to the new-row line again after each cell of a new line, drops
' the line when the user moves in it before typing, starts a line whenever a change of the list
' rebuilds its rows, and takes the second ItemAdded that the DataView raises when a line is put in
' the table for one more row. RelatedGrid and ChildRows below undo each of these.

Namespace MonoForms

    Public Class AddingBindingSource
        Inherits System.Windows.Forms.BindingSource

        Public Overrides Function AddNew() As Object
            AddNew = MyBase.AddNew()
            Position = Count - 1
        End Function
    End Class

    Public Class RelatedGrid
        Inherits System.Windows.Forms.DataGridView

        Private source As Object
        Private member As String = ""
        ' The BindingSource followed, and the row whose child rows are shown.
        Private parent As System.Windows.Forms.BindingSource
        Private shown As DataRow
        Private lines As ChildRows
        ' Moves of the current cell under way, and the column clicked while the grid adds a line.
        Private moving As Integer
        Private adding As Integer = -1
        ' Cells whose CellValueChanged is being raised, with the value each had then.
        Private changed As New List(Of KeyValuePair(Of Point, Object))

        Public Shadows Property DataSource() As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                Bind()
            End Set
        End Property

        Public Shadows Property DataMember() As String
            Get
                Return member
            End Get
            Set(ByVal value As String)
                member = If(value, "")
                Bind()
            End Set
        End Property

        Private Sub Bind()
            Dim rows As System.Windows.Forms.BindingSource = TryCast(source, System.Windows.Forms.BindingSource)
            If parent IsNot Nothing AndAlso parent IsNot rows Then
                RemoveHandler parent.CurrentChanged, AddressOf Follow
                RemoveHandler parent.ListChanged, AddressOf Follow
                parent = Nothing
            End If
            If rows Is Nothing OrElse member = "" Then
                MyBase.DataSource = source
                MyBase.DataMember = member
                Return
            End If
            If parent Is Nothing Then
                parent = rows
                AddHandler parent.CurrentChanged, AddressOf Follow
                AddHandler parent.ListChanged, AddressOf Follow
            End If
            shown = Nothing
            Follow(parent, EventArgs.Empty)
        End Sub

        Private Sub Follow(ByVal sender As Object, ByVal e As EventArgs)
            Dim row As DataRowView = TryCast(parent.Current, DataRowView)
            If row IsNot Nothing AndAlso row.Row Is shown Then Return
            shown = If(row Is Nothing, Nothing, row.Row)
            Dim old As ChildRows = lines
            lines = If(row Is Nothing, Nothing, New ChildRows(row.Row, row.Row.Table.ChildRelations(member)))
            MyBase.DataMember = ""
            MyBase.DataSource = lines
            If old IsNot Nothing Then old.Dispose()
        End Sub

        ' The grid adds the line the user clicked: it starts from no current cell, so that the
        ' position change the new row causes moves it onto that row, in the clicked column. Rows
        ' rebuilt after a change of the child rows put the current cell on the new-row line too:
        ' that adds no line.
        Protected Overrides Sub OnUserAddedRow(ByVal e As System.Windows.Forms.DataGridViewRowEventArgs)
            If lines IsNot Nothing AndAlso lines.Changing Then Return
            Dim column As Integer = If(lines Is Nothing OrElse CurrentCell Is Nothing, -1, CurrentCell.ColumnIndex)
            If column >= 0 Then CurrentCell = Nothing
            adding = column
            Try
                MyBase.OnUserAddedRow(e)
            Finally
                adding = -1
            End Try
        End Sub

        ' A move the grid makes to the new-row line by itself while it carries out another move (an
        ' ended or dropped edit of a new line) is not made: it would add a line nobody asked for.
        ' A move within a new line not yet typed in drops that line on Mono, and goes on with a cell
        ' of the dropped row: the line is dropped first, and the move starts it again.
        Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
            If lines IsNot Nothing AndAlso rowIndex >= 0 Then
                If adding >= 0 Then
                    columnIndex = adding
                ElseIf moving > 0 AndAlso rowIndex = NewRowIndex Then
                    Return True
                ElseIf moving = 0 AndAlso CurrentCell IsNot Nothing AndAlso CurrentCell.RowIndex = rowIndex AndAlso CurrentCell.ColumnIndex <> columnIndex AndAlso rowIndex = NewRowIndex AndAlso Not IsCurrentCellInEditMode Then
                    CurrentCell = Nothing
                End If
            End If
            moving += 1
            Try
                Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
            Finally
                moving -= 1
            End Try
        End Function

        ' .NET raises CellValueChanged only when a cell gets a value other than the one it had; Mono
        ' raises it for every value set, so a handler that writes cells it is told of never ends. A
        ' cell set, while its change is being told, to the value it had then is not told again.
        Protected Overrides Sub OnCellValueChanged(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
            Dim cell As New KeyValuePair(Of Point, Object)(New Point(e.ColumnIndex, e.RowIndex), If(e.ColumnIndex < 0 OrElse e.RowIndex < 0, Nothing, Me(e.ColumnIndex, e.RowIndex).Value))
            If changed.Exists(Function(c) c.Key = cell.Key AndAlso Object.Equals(c.Value, cell.Value)) Then Return
            changed.Add(cell)
            Try
                MyBase.OnCellValueChanged(e)
            Finally
                changed.RemoveAt(changed.Count - 1)
            End Try
        End Sub
    End Class

    ' The child rows of one parent row, as DataRowView.CreateChildView gives them: the rows whose
    ' key is the parent's, and new rows that take it. A new row put in the table raises ItemAdded a
    ' second time, at the index it already has; this view reports that as ItemChanged.
    Friend Class ChildRows
        Inherits DataView

        Private ReadOnly key As DataColumn
        Private ReadOnly value As Object
        Private counted As Integer
        ' True while the grid hears of a change.
        Friend Changing As Boolean

        Public Sub New(ByVal row As DataRow, ByVal relation As DataRelation)
            MyBase.New(relation.ChildTable)
            key = relation.ChildColumns(0)
            value = row(relation.ParentColumns(0))
            RowFilter = "[" & key.ColumnName & If(IsDBNull(value), "] IS NULL", "] = '" & CStr(value).Replace("'", "''") & "'")
        End Sub

        Public Overrides Function AddNew() As DataRowView
            AddNew = MyBase.AddNew()
            AddNew.Row(key) = value
        End Function

        Protected Overrides Sub OnListChanged(ByVal e As System.ComponentModel.ListChangedEventArgs)
            If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso Count = counted Then
                e = New System.ComponentModel.ListChangedEventArgs(System.ComponentModel.ListChangedType.ItemChanged, e.NewIndex)
            End If
            counted = Count
            Dim was As Boolean = Changing
            Changing = True
            Try
                MyBase.OnListChanged(e)
            Finally
                Changing = was
            End Try
        End Sub
    End Class

End Namespace
