''' <summary>
''' Holds a close button and four link labels; each link label opens its own fixed web address, and
''' the button takes the shared _cPrispejte instance out of FormHlavni's FlowLayoutPanel1.
''' </summary>
Public Class prispejte

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Removes the control held in _cPrispejte rather than Me, so if that field points at
        ' another instance, this one stays in the panel.
        FormHlavni.FlowLayoutPanel1.Controls.Remove(_cPrispejte)
    End Sub

    Private Sub LinkLabel_Expekt_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Expekt.LinkClicked
        ' Process.Start with a URL string relies on shell execution to open it in the default
        ' browser; the three handlers below do the same with their own addresses.
        System.Diagnostics.Process.Start("http://ads.expekt.com/affiliates/redirect.aspx?pid=YOUR_PID&bid=YOUR_BID")

    End Sub

    Private Sub LinkLabel_Betcris_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Betcris.LinkClicked
        System.Diagnostics.Process.Start("http://www.betcris.com/?cmpid=YOUR_CAMPAIGN_ID")
    End Sub

    Private Sub LinkLabel_Diamond_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Diamond.LinkClicked
        System.Diagnostics.Process.Start("http://www.2betdsi.com/?cmpid=YOUR_CAMPAIGN_ID")
    End Sub

    Private Sub LinkLabel_Bet365_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Bet365.LinkClicked
        System.Diagnostics.Process.Start("http://www.bet365.com/home/default.asp?affiliate=YOUR_AFFILIATE_ID&lng=1&oty=2&tzi=20")
    End Sub
End Class
