Public Class frmDialog

    ''' <summary>
    ''' Replaces the designer caption "Dialog" with the application version text on every load.
    ''' </summary>
    Private Sub frmDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = AplikaceVerze
        VazbyJakoNET(Me)
    End Sub

    ''' <summary>
    ''' A value that a binding writes into the dialog's plain object (no change events) Mono shows in none of its other
    ''' bindings, as .NET does (the date box that "Jiné datum" enables): they read it again. Mono also drops the
    ''' designer's formattingEnabled, without which it raises no BindingComplete.
    ''' </summary>
    Private Sub VazbyJakoNET(control As Control)
        For Each b As Binding In control.DataBindings
            b.FormattingEnabled = True
            AddHandler b.BindingComplete, AddressOf VazbaZapsana
        Next
        For Each child As Control In control.Controls
            VazbyJakoNET(child)
        Next
    End Sub

    Private Shared Sub VazbaZapsana(sender As Object, e As BindingCompleteEventArgs)
        If e.BindingCompleteContext <> BindingCompleteContext.DataSourceUpdate OrElse e.Binding.BindingManagerBase Is Nothing Then Exit Sub
        For Each b As Binding In e.Binding.BindingManagerBase.Bindings
            If b IsNot e.Binding Then b.ReadValue()
        Next
    End Sub
End Class
