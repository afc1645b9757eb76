Public Class RuletaTest

    <Fact>
    Public Sub CisloSeZapiseAMartingaleSeVyrovna()
        Dim form = hlavni()
        form.FlowLayoutPanel1.Controls.Add(_cMartingale)
        Try
            _cMartingale.VynulujToolStripMenuItem.PerformClick()
            _cRuleta.Button_cislo_1.PerformClick()
            Assert.Equal(CByte(1), _cRuleta.listbox_jakeCisloPadlo.Items(_cRuleta.listbox_jakeCisloPadlo.Items.Count - 1))
            ' 1 is red, so the black bet shown loses its stake of 1 and doubles it.
            Assert.Equal("2|2|-1|-1", cisla(_cMartingale))
        Finally
            form.FlowLayoutPanel1.Controls.Remove(_cMartingale)
        End Try
    End Sub

    <Fact>
    Public Sub VymazVyprazdniSeznam()
        hlavni()
        _cRuleta.prirad_tah(7)
        _cRuleta.VymažToolStripMenuItem.PerformClick()
        Assert.Empty(_cRuleta.listbox_jakeCisloPadlo.Items)
    End Sub

    <Fact>
    Public Sub UrciTahZnaBarvuParituRozsahANulu()
        Dim cervena() As Integer = {1, 3, 5, 7, 9, 12, 14, 16, 18, 19, 21, 23, 25, 27, 30, 32, 34, 36}
        Dim tah As New urciTah
        For cislo = 0 To 36
            tah.tah = cislo
            Assert.Equal(cislo = 0, tah.jeNula())
            Assert.Equal(cislo <> 0 And Array.IndexOf(cervena, cislo) < 0, tah.jeCerna())
            Assert.Equal(cislo >= 1 And cislo <= 18, tah.jeNizka())
            If cislo > 0 Then Assert.Equal(cislo Mod 2 = 0, tah.jeSude())
        Next
    End Sub

End Class
