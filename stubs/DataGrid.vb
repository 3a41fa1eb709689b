' Stand-in for the part of .NET Framework's System.Windows.Forms.DataGrid master-detail binding that
' Mono's WinForms lacks. On .NET a grid bound through a relation ("TABLE.RELATION") while the parent
' table has no rows shows no lines, and shows the lines of the parent's current row once it has one.
' Mono's binding manager for the relation reads the parent's current row when it is made, which
' throws while there is none, and the grid, which marks itself busy binding before that, is never
' unmarked: every later binding of it is ignored, so it takes no lines until the screen is reopened.
' This grid binds through a relation only while the parent has a current row, and waits for one
' otherwise. Mono's grid also ends the edit of its rows when it loses the focus without checking it
' has any, so leaving it while it is not bound throws; this grid lets that pass.
' stubs/DataGrid.Shadow.vb makes MohasebA's screens build it.
Namespace MonoForms

    Public Class RelationDataGrid
        Inherits System.Windows.Forms.DataGrid

        Private source As Object
        Private member As String = ""
        ' The parent rows' manager while the grid waits for a current row.
        Private WithEvents parent As BindingManagerBase

        Public Shadows Property DataSource() As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                SetDataBinding(value, member)
            End Set
        End Property

        Public Shadows Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String)
            source = dataSource
            member = If(dataMember, "")
            parent = Nothing
            Dim dot As Integer = member.LastIndexOf("."c)
            If source IsNot Nothing AndAlso dot > 0 AndAlso BindingContext IsNot Nothing Then
                Dim rows As BindingManagerBase = BindingContext(source, member.Substring(0, dot))
                If rows.Position < 0 Then
                    MyBase.SetDataBinding(Nothing, "")
                    parent = rows
                    Return
                End If
            End If
            MyBase.SetDataBinding(source, member)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            Try
                MyBase.OnLeave(e)
            Catch ex As NullReferenceException When ListManager Is Nothing
            End Try
        End Sub

        Private Sub parent_CurrentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles parent.CurrentChanged
            If parent.Position >= 0 Then SetDataBinding(source, member)
        End Sub

    End Class

End Namespace
