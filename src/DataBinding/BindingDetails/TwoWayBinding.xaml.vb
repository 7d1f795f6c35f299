' On click, pushes TextBox3's current Text into its binding source on demand.
Namespace DataBinding.BindingDetails
Public Class TwoWayBinding
    Private Sub UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        ' UpdateSource writes the target value back to the source for this Text binding.
        TextBox3.GetBindingExpression(System.Windows.Controls.TextBox.TextProperty).UpdateSource()
    End Sub
End Class
End Namespace
