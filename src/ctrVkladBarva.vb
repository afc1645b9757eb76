' User control exposing a label's text as an untyped property.
Imports System.Windows.Forms
Public Class ctrVkladBarva
    Inherits UserControl
    Property vklad()
        Get
            vklad = LabelVklad.Text
        End Get
        Set(ByVal value)
            ' Any assigned value is stored as text.
            LabelVklad.Text = CStr(value)
        End Set
    End Property
End Class
