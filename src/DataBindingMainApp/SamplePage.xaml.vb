' Page code-behind; the constructor only calls InitializeComponent to build its markup.
Imports System.Windows.Controls
Namespace DataBindingMainApp
Partial Public Class SamplePage
    Inherits Page
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
