Public Class AktualizaceTest

    ''' <summary>
    ''' A version file served from a file:// address, in place of the update server.
    ''' </summary>
    Private Shared Function adresa(ByVal obsah As String) As String
        ' Each call rewrites the same temp file, so one address serves whatever content was passed
        ' last.
        Dim cesta = IO.Path.Combine(IO.Path.GetTempPath(), "ruleta-test-server.txt")
        IO.File.WriteAllText(cesta, obsah)
        Return New Uri(cesta).AbsoluteUri
    End Function

    <Fact>
    Public Sub JinaVerzeNaServeruJeAktualizace()
        Dim aktualizace As New Aktualizace1
        aktualizace.VerzeJakaMaByt = "1.00"
        aktualizace.SouborSVerzi = IO.Path.Combine(IO.Path.GetTempPath(), "ruleta-test-verze.txt")
        aktualizace.souborNaWWW = adresa("1.00x4107")
        aktualizace.zjistiAktualizaci()
        Assert.False(aktualizace.aktualizaceJe)

        aktualizace.souborNaWWW = adresa("1.01x4107")
        aktualizace.zjistiAktualizaci()
        Assert.True(aktualizace.aktualizaceJe)
        Assert.Equal("1.01", aktualizace.verzeJakaJeAktualni)
    End Sub

    <Fact>
    Public Sub DnesSpustenyProgramNekontroluje()
        Dim form = hlavni()
        ' A check would delete this file first, as a leftover download.
        Dim stazena = IO.Path.Combine(IO.Path.GetTempPath(), "ruleta-verze.txt")
        IO.File.WriteAllText(stazena, "")
        Global.Ruleta.My.MySettings.Default.PosledniSpusteni = CStr(Today)
        ' Points the check at a local file, so a check that did run would not reach the network.
        Global.Ruleta.My.MySettings.Default("AdresaVerze") = adresa("1.00x4107")
        form.zkontrolujAktualizaci()
        Assert.True(IO.File.Exists(stazena))
    End Sub

End Class
