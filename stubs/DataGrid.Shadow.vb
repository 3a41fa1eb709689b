' Stands in for .NET Framework's System.Windows.Forms.DataGrid, whose binding through a relation of
' a parent table without rows Mono's WinForms lacks (see stubs/DataGrid.vb). Compiled into MohasebA's
' screens' project, this class comes before the framework's class of the same name, so the
' designers' New System.Windows.Forms.DataGrid builds a MonoForms.RelationDataGrid.

Namespace Global.System.Windows.Forms

    Friend Class DataGrid
        Inherits Global.MonoForms.RelationDataGrid
    End Class

End Namespace
