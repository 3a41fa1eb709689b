' Stands in for .NET Framework's System.Windows.Forms.Binding, whose behaviour Mono's WinForms lacks
' (see stubs/Binding.vb). Compiled into the screens' project, this class comes before the framework's
' class of the same name, so the designers' New System.Windows.Forms.Binding(...) builds a
' MonoForms.PullingBinding, which the controls' DataBindings take as the Binding it derives from.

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

End Namespace
