' Stands in for .NET Framework's System.Windows.Forms.BindingSource and DataGridView, whose
' master-detail behaviour Mono's WinForms lacks (see stubs/MasterDetail.vb), and its DateTimePicker,
' whose Text reads a date as the culture writes it (see stubs/Binding.vb). Compiled into MohasebS's
' projects, these classes come before the framework's classes of the same names, so the screens'
' New BindingSource and designers' New DataGridView and DateTimePicker build the stand-ins.

Namespace Global.System.Windows.Forms

    Friend Class BindingSource
        Inherits Global.MonoForms.AddingBindingSource
    End Class

    Friend Class DataGridView
        Inherits Global.MonoForms.RelatedGrid
    End Class

    Friend Class DateTimePicker
        Inherits Global.MonoForms.ParsingDateTimePicker
    End Class

End Namespace
