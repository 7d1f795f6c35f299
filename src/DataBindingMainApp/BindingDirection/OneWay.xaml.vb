' Declares the OneWay class in this namespace without adding members here.
Namespace DataBindingMainApp.BindingDirection
Public Class OneWay

End Class
End Namespace
