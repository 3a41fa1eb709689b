' Stand-in for the part of .NET Framework's WinForms master-detail binding that Mono's WinForms
' lacks. On .NET, BindingSource.AddNew makes the new item the current one, and a DataGridView whose
' DataSource is a BindingSource and whose DataMember is one of its relations shows the child rows of
' the BindingSource's current row, follows it as it moves and adds new lines to it. Mono's AddNew
' leaves the position where it was, and its grid follows the form's own currency manager of the
' parent table instead of the BindingSource, so it keeps the lines of another row. These classes
' move to the new item, and bind the grid to the current row's child rows, again whenever the
' current row changes. stubs/MasterDetail.Shadow.vb makes MohasebS's screens build them.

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
            MyBase.DataMember = ""
            MyBase.DataSource = If(row Is Nothing, Nothing, row.CreateChildView(member))
        End Sub
    End Class

End Namespace
