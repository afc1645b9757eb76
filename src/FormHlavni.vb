Public Class FormHlavni

    Private Sub FormHlavni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FlowLayoutPanel1.Controls.Add(_cRuleta)
    End Sub

End Class
