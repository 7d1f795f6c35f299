' Page code-behind that adds no logic beyond loading its markup content.
Imports System.Windows
Imports System.Windows.Controls


Namespace DataBinding.XamlOnly
Partial Public Class BindingInXaml
    Inherits Page
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
