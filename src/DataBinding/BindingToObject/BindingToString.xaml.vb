' Shows one string two ways after InitializeComponent creates the text boxes: it is copied into
' textBox1's Text and set as textBox2's data context.
Imports System
Imports System.Windows
Imports System.Windows.Controls

Namespace DataBinding.BindingToObject
''' <summary>
''' Interaction logic for BindingToString.xaml
''' </summary>
Partial Public Class BindingToString
    Inherits Page
    Private sample As string
    public Sub New()
        InitializeComponent()
        sample = "ABC DEF GHI JKL MNO PQR"
        Me.textBox1.Text = sample
        ' Bindings declared on textBox2 without their own source resolve against this string.
        Me.textBox2.DataContext = sample 
    End Sub
End Class
End Namespace
