' Sets changeMeRun's text from a button click.
Namespace DataBindingMainApp.BindingDirection
Public Class OneWayToSource
    ''' <summary>
    ''' Each click overwrites the text with the current local time in long format.
    ''' </summary>
    Private Sub ChangeTextButton_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        'change text
        changeMeRun.Text = DateTime.Now.ToLongTimeString()
    End Sub
End Class
End Namespace
