' Page code-behind; the constructor only builds the controls declared in markup.
Imports System.Windows.Controls
Namespace DataBinding.Validation
Partial Public Class NoValidation
    Inherits Page
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
