' Declares the BindingTraceLevel class in this namespace without adding members here.
Namespace DataBinding.BindingDetails
Public Class BindingTraceLevel

End Class
End Namespace
