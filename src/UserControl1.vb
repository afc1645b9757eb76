''' <summary>
''' Handles the base class's Load event with a handler that does nothing.
''' </summary>
Public Class UserControl1

    Private Sub UserControl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
