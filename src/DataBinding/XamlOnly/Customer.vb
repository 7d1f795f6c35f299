Namespace DataBinding.XamlOnly
''' <summary>
''' The business object that BindingInXamlToBiz.xaml declares in its resources and binds to.
''' </summary>
Public Class Customer
    Public Property Name As String
End Class
End Namespace
