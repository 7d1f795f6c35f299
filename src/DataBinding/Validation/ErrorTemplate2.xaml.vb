' Page whose constructor just calls InitializeComponent to load its markup-defined content.
Imports System.Windows

Imports System.Windows.Controls

Namespace DataBinding.Validation
Partial Public Class ErrorTemplate2
    Inherits Page

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
