' Page whose constructor just builds the content declared in its markup.
Imports System.Windows

Imports System.Windows.Controls

Namespace DataBinding.XamlOnly
Partial Public Class BindingInXamlToBiz
    Inherits Page

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
