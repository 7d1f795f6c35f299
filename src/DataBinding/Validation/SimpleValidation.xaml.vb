' Page whose constructor only runs InitializeComponent, so its behaviour comes from markup.
Imports System.Windows.Controls

Namespace DataBinding.Validation
Partial Public Class SimpleValidation
    Inherits Page
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
