' Page whose constructor does nothing but build the content defined in its markup.
Imports System.Windows.Controls

Namespace DataBinding.Validation
Partial Public Class ErrorTemplate
    Inherits Page
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
