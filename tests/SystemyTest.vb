Public Class SystemyTest

    <Fact>
    Public Sub AntiSystemyPlatiSazkuKteraVyhrala()
        Dim tahy() As Byte = {2, 3, 20, 0}
        Dim vyhry() As String = {"-+-++-", "+-+-+-", "-+-+-+", "------"}
        For i = 0 To tahy.Length - 1
            pripravPanel(_cAntiMantingale, 10, 4)
            pripravPanel(_cAntiDalembert, 10, 4)
            pripravPanel(_cAntiFibonacci, 10, 4)
            _cRuleta.prirad_tah(tahy(i))
            Assert.Equal(vyhry(i), vyhrane(_cAntiMantingale.systemRulety))
            Assert.Equal(vyhry(i), vyhrane(_cAntiDalembert.systemRulety))
            Assert.Equal(vyhry(i), vyhrane(_cAntiFibonacci.systemRulety))
        Next
    End Sub

    ''' <summary>
    ''' Records the numbers on the table, as clicks on its buttons do.
    ''' </summary>
    Private Shared Sub roztoc(ByVal ParamArray cisla() As Byte)
        For Each cislo In cisla
            _cRuleta.prirad_tah(cislo)
        Next
    End Sub

    <Fact>
    Public Sub Dalembert()
        pripravPanel(_cDalembert, 10, 4)
        _cDalembert.RadioButton_cervena.Checked = True
        ' Red loses 10 and 20 (the stake rises by the base each time), then wins 30 and steps back.
        roztoc(2, 4, 1)
        Assert.Equal("2|20|0|0", cisla(_cDalembert))
    End Sub

    <Fact>
    Public Sub VelkyMartingale()
        pripravPanel(_cVelkyMartingale, 10, 4)
        ' Black loses 10 and 21 (twice the stake and one more), then wins 43.
        roztoc(1, 3, 2)
        Assert.Equal("1|10|0|12", cisla(_cVelkyMartingale))
    End Sub

    <Fact>
    Public Sub AntiMartingale()
        pripravPanel(_cAntiMantingale, 10, 4)
        _cAntiMantingale.RadioButton_suda.Checked = True
        ' Even loses 10 and 20, then wins 40.
        roztoc(1, 3, 2)
        Assert.Equal("1|10|0|10", cisla(_cAntiMantingale))
    End Sub

    <Fact>
    Public Sub Fibonacci()
        pripravPanel(_cFibonacci, 10, 5)
        ' Black loses 10, 10 and 20 (steps 1 to 3 of 0, 10, 10, 20, 30, 50), then wins 30 on step 4
        ' and goes two steps back.
        roztoc(1, 3, 5, 2)
        Assert.Equal("2|10|-10|-10", cisla(_cFibonacci))
    End Sub

    <Fact>
    Public Sub AntiFibonacci()
        pripravPanel(_cAntiFibonacci, 10, 5)
        _cAntiFibonacci.RadioButton_nizka.Checked = True
        ' 1-18 loses 10, 10 and 20, then wins 30 on step 4 and goes two steps back.
        roztoc(19, 20, 21, 1)
        Assert.Equal("2|10|-10|-10", cisla(_cAntiFibonacci))
    End Sub

    <Fact>
    Public Sub AntiDalembert()
        pripravPanel(_cAntiDalembert, 10, 4)
        _cAntiDalembert.RadioButton_vysoka.Checked = True
        ' 19-36 loses 10 and 20, then wins 30 and steps back.
        roztoc(1, 2, 20)
        Assert.Equal("2|20|0|0", cisla(_cAntiDalembert))
    End Sub

    <Fact>
    Public Sub Oscar()
        pripravPanel(_cOscar, 10, 4)
        ' Black loses the base three times, then wins 10: the next stake is what the series lacks.
        roztoc(1, 3, 5, 2)
        Assert.Equal("1|20|-20|-20", cisla(_cOscar))
    End Sub

    <Fact>
    Public Sub DveNahoruDveDolu()
        pripravPanel(_cdveNahoruDveDolu, 10, 4)
        ' Black loses twice: 10 and 10, and the stake rises to 20 on step 2. Black then wins twice:
        ' 20 and 20. The second win of the pair steps back and pays the series off.
        roztoc(1, 3, 2, 4)
        Assert.Equal("1|10|0|20", cisla(_cdveNahoruDveDolu))
    End Sub

    <Fact>
    Public Sub ProhraNaKonciSerieZacinaZnovu()
        ' Series length 2: the second loss of black ends the series; only the total keeps it.
        pripravPanel(_cMartingale, 10, 2)
        pripravPanel(_cDalembert, 10, 2)
        pripravPanel(_cVelkyMartingale, 10, 2)
        pripravPanel(_cOscar, 10, 2)
        roztoc(1, 3)
        Assert.Equal("1|10|0|-30", cisla(_cMartingale))
        Assert.Equal("1|10|0|-30", cisla(_cDalembert))
        Assert.Equal("1|10|0|-31", cisla(_cVelkyMartingale))
        Assert.Equal("1|10|0|-20", cisla(_cOscar))
        ' Dvě nahoru dvě dolů climbs once per two losses, so its third loss ends the series, and
        ' the series profit waits for the loss that completes the pair.
        pripravPanel(_cdveNahoruDveDolu, 10, 2)
        roztoc(1, 3, 5)
        Assert.Equal("1|10|-20|-40", cisla(_cdveNahoruDveDolu))
    End Sub

    <Fact>
    Public Sub NulaProhravaVsechnySazky()
        Dim panely() As Control = {_cMartingale, _cDalembert, _cVelkyMartingale, _cFibonacci, _cOscar, _cdveNahoruDveDolu}
        For Each panel In panely
            pripravPanel(panel, 10, 4)
        Next
        roztoc(0)
        For Each panel As Object In panely
            Assert.Equal("------", vyhrane(panel.systemRulety))
        Next
    End Sub

    ''' <summary>
    ''' Step, stake, series profit and total of all six bets.
    ''' </summary>
    Private Shared Function vsechnySazky(ByVal system As systemDalembert) As String
        Dim vysledek = ""
        For i = 0 To 5
            vysledek &= String.Join("|", system.hra(i).serieAktualni, system.hra(i).serieSazka, system.hra(i).serieProfit, system.hra(i).celkemProfit) & " "
        Next
        Return vysledek.Trim()
    End Function

    <Fact>
    Public Sub VynulujAZmenaNastaveniNulujiVsechnySazky()
        pripravPanel(_cDalembert, 10, 4)
        roztoc(1, 2, 19)
        _cDalembert.VynulujToolStripMenuItem.PerformClick()
        Assert.Equal(String.Join(" ", Enumerable.Repeat("1|10|0|0", 6)), vsechnySazky(_cDalembert.systemRulety))

        roztoc(1, 2, 19)
        _cDalembert.NumericUpDown_prvni_sazka.Value = 20
        Assert.Equal(String.Join(" ", Enumerable.Repeat("1|20|0|0", 6)), vsechnySazky(_cDalembert.systemRulety))

        roztoc(1, 2, 19)
        _cDalembert.NumericUpDown_kolik_serii.Value = 5
        Assert.Equal(String.Join(" ", Enumerable.Repeat("1|20|0|0", 6)), vsechnySazky(_cDalembert.systemRulety))
        Assert.Equal("1|20|0|0", cisla(_cDalembert))
    End Sub

    <Fact>
    Public Sub FibonacciSazkyJdouPoRade()
        ' Black loses seven times with series length 7: the stakes walk the table and restart.
        pripravPanel(_cFibonacci, 10, 7)
        Dim sazky As New List(Of String)
        For i = 1 To 7
            roztoc(1)
            sazky.Add(_cFibonacci.LabelVsaditKolik.Text.Replace(" ", ""))
        Next
        Assert.Equal("10,20,30,50,80,130,10", String.Join(",", sazky))
    End Sub

    <Fact>
    Public Sub FibonacciRadaJeKazdeSazkyVlastni()
        ' Red alone gets base 20. It loses its first 10 and goes on with its own second term.
        pripravPanel(_cFibonacci, 10, 5)
        pripravPanel(_cAntiFibonacci, 10, 5)
        _cFibonacci.systemRulety.hra(urciTah.barvaCervena).zakladniSazka = 20
        _cAntiFibonacci.systemRulety.hra(urciTah.barvaCervena).zakladniSazka = 20
        roztoc(2)
        Assert.Equal(20.0F, _cFibonacci.systemRulety.hra(urciTah.barvaCervena).serieSazka)
        Assert.Equal(20.0F, _cAntiFibonacci.systemRulety.hra(urciTah.barvaCervena).serieSazka)
        ' Base 9999 over 30 steps reaches terms past Integer's range; black loses once.
        pripravPanel(_cFibonacci, 9999, 30)
        pripravPanel(_cAntiFibonacci, 9999, 30)
        roztoc(3)
        Assert.Equal("2|9999|-9999|-9999", cisla(_cFibonacci))
        Assert.Equal("2|9999|-9999|-9999", cisla(_cAntiFibonacci))
    End Sub

End Class
