Public Class SystemyTest

    <Fact>
    Public Sub AntiSystemyPlatiSazkuKteraVyhrala()
        Dim cisla() As Byte = {2, 3, 20, 0}
        Dim vyhry() As String = {"-+-++-", "+-+-+-", "-+-+-+", "------"}
        For i = 0 To cisla.Length - 1
            pripravPanel(_cAntiMantingale, 10, 4)
            pripravPanel(_cAntiDalembert, 10, 4)
            pripravPanel(_cAntiFibonacci, 10, 4)
            _cRuleta.prirad_tah(cisla(i))
            Assert.Equal(vyhry(i), vyhrane(_cAntiMantingale.systemRulety))
            Assert.Equal(vyhry(i), vyhrane(_cAntiDalembert.systemRulety))
            Assert.Equal(vyhry(i), vyhrane(_cAntiFibonacci.systemRulety))
        Next
    End Sub

    <Fact>
    Public Sub DveNahoruDveDolu()
        pripravPanel(_cdveNahoruDveDolu, 10, 4)
        ' Black loses twice: 10 and 10, and the stake rises to 20 on step 2. Black then wins twice:
        ' 20 and 20. The second win of the pair steps back and pays the series off.
        For Each cislo In {1, 3, 2, 4}
            _cRuleta.prirad_tah(cislo)
        Next
        Assert.Equal("1|10|0|20", cisla(_cdveNahoruDveDolu))
    End Sub

End Class
