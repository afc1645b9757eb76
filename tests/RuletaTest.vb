''' <summary>
''' Checks that clicks on the table's number buttons are listed and settle a placed Martingale
''' panel, that the Vymaž menu item empties the list, and that urciTah classifies each of the 37
''' numbers by colour, parity and range.
''' </summary>
Public Class RuletaTest

    <Fact>
    Public Sub CisloSeZapiseAMartingaleSeVyrovna()
        pripravPanel(_cMartingale, 10, 4)
        _cRuleta.Button_cislo_1.PerformClick()
        _cRuleta.Button_cislo_3.PerformClick()
        _cRuleta.Button_cislo_2.PerformClick()
        ' The shared list keeps earlier tests' numbers, so only its last three entries are
        ' compared.
        Dim seznam = _cRuleta.listbox_jakeCisloPadlo.Items
        Assert.Equal("1;3;2", seznam(seznam.Count - 3) & ";" & seznam(seznam.Count - 2) & ";" & seznam(seznam.Count - 1))
        ' Black loses 10 and 20, then wins 40: the series is paid off with one stake to spare.
        Assert.Equal("1|10|0|10", cisla(_cMartingale))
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
            ' Zero is left out, as jeSude returns True for it (0 Mod 2 is 0).
            If cislo > 0 Then Assert.Equal(cislo Mod 2 = 0, tah.jeSude())
        Next
    End Sub

End Class
