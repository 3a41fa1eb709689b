' Stands in for .NET Framework's System.Windows.Forms.Binding, ListBox and DateTimePicker, whose
' behaviour Mono's WinForms lacks (see stubs/Binding.vb). Compiled into the screens' project, these
' classes come before the framework's classes of the same names, so the designers' New
' System.Windows.Forms.Binding(...) builds a MonoForms.PullingBinding, which the controls'
' DataBindings take as the Binding it derives from, their New System.Windows.Forms.ListBox a
' MonoForms.TableListBox and their New System.Windows.Forms.DateTimePicker a
' MonoForms.ParsingDateTimePicker.

Namespace Global.System.Windows.Forms

    Friend Class Binding
        Inherits Global.MonoForms.PullingBinding

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled)
        End Sub

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean, ByVal dataSourceUpdateMode As DataSourceUpdateMode, ByVal nullValue As Object)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled, dataSourceUpdateMode, nullValue)
        End Sub

    End Class

    Friend Class ListBox
        Inherits Global.MonoForms.TableListBox
    End Class

    Friend Class DateTimePicker
        Inherits Global.MonoForms.ParsingDateTimePicker
    End Class

End Namespace
