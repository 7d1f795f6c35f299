' Declares the BindingErrors class in this namespace without adding members here.
Namespace DataBinding.BindingDetails
Public Class BindingErrors
End Class
End Namespace
