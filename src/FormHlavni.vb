Public Class FormHlavni

    ''' <summary>
    ''' Each item of the Systémy menu holds its panel in Tag. At start the table and the prispejte
    ''' panel are shown.
    ''' </summary>
    Private Sub FormHlavni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MartingaleToolStripMenuItem.Tag = _cMartingale
        DAlembertToolStripMenuItem.Tag = _cDalembert
        VelkyMartingaleToolStripMenuItem.Tag = _cVelkyMartingale
        AntiMartingaleToolStripMenuItem.Tag = _cAntiMantingale
        FibonacciToolStripMenuItem.Tag = _cFibonacci
        AntiFibonacciToolStripMenuItem.Tag = _cAntiFibonacci
        AntiDAlembertToolStripMenuItem.Tag = _cAntiDalembert
        OscarToolStripMenuItem.Tag = _cOscar
        DveNahoruDveDoluToolStripMenuItem.Tag = _cdveNahoruDveDolu
        StatistikaToolStripMenuItem.Tag = New UserControl1
        PrispejteToolStripMenuItem.Tag = _cPrispejte

        FlowLayoutPanel1.Controls.Add(_cRuleta)
        FlowLayoutPanel1.Controls.Add(_cPrispejte)
        zkontrolujAktualizaci()
    End Sub

    ''' <summary>
    ''' Once a day, compares this program's version with the version file at My.Settings.AdresaVerze
    ''' and tells the user of a new one. A failed check ends the program (Aktualizace1).
    ''' </summary>
    Friend Sub zkontrolujAktualizaci()
        Dim aktualizace As New Aktualizace1
        If aktualizace.posledniSpusteni < Today Then
            Dim verze As Version = Reflection.Assembly.GetExecutingAssembly().GetName().Version
            aktualizace.VerzeJakaMaByt = verze.Major & "." & verze.Minor.ToString("00")
            aktualizace.SouborSVerzi = IO.Path.Combine(IO.Path.GetTempPath(), "ruleta-verze.txt")
            aktualizace.souborNaWWW = My.Settings.AdresaVerze
            aktualizace.zjistiAktualizaci()
            If aktualizace.aktualizaceJe Then
                MsgBox("Je k dispozici nová verze " & aktualizace.verzeJakaJeAktualni, MsgBoxStyle.Information, "Aktualizace")
            End If
        End If
        aktualizace.PosledniSPusteniDnesniDatum()
    End Sub

    ''' <summary>
    ''' An item is checked while its panel stands in FlowLayoutPanel1, which the prispejte panel can
    ''' also leave on its own.
    ''' </summary>
    Private Sub SystemyToolStripMenuItem_DropDownOpening(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemyToolStripMenuItem.DropDownOpening
        For Each polozka As ToolStripMenuItem In SystemyToolStripMenuItem.DropDownItems
            polozka.Checked = FlowLayoutPanel1.Controls.Contains(polozka.Tag)
        Next
    End Sub

    ''' <summary>
    ''' Places the item's panel, or removes it. Remove does not dispose the panel, so it keeps its
    ''' figures until it is placed again.
    ''' </summary>
    Private Sub Panel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MartingaleToolStripMenuItem.Click, DAlembertToolStripMenuItem.Click, VelkyMartingaleToolStripMenuItem.Click, AntiMartingaleToolStripMenuItem.Click, FibonacciToolStripMenuItem.Click, AntiFibonacciToolStripMenuItem.Click, AntiDAlembertToolStripMenuItem.Click, OscarToolStripMenuItem.Click, DveNahoruDveDoluToolStripMenuItem.Click, StatistikaToolStripMenuItem.Click, PrispejteToolStripMenuItem.Click
        If FlowLayoutPanel1.Controls.Contains(sender.Tag) Then
            FlowLayoutPanel1.Controls.Remove(sender.Tag)
        Else
            FlowLayoutPanel1.Controls.Add(sender.Tag)
        End If
    End Sub

    ''' <summary>
    ''' Switches the table and all nine system panels, placed or not.
    ''' </summary>
    Private Sub Jazyk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CestinaToolStripMenuItem.Click, EnglishToolStripMenuItem.Click
        If sender Is EnglishToolStripMenuItem Then
            vybranyJazyk = cAJazyky.anglicky
        Else
            vybranyJazyk = cAJazyky.cesky
        End If
        _cRuleta.zmenJazyk(vybranyJazyk)
        _cMartingale.zmenJazyk(vybranyJazyk)
        _cDalembert.zmenJazyk(vybranyJazyk)
        _cVelkyMartingale.zmenJazyk(vybranyJazyk)
        _cAntiMantingale.zmenJazyk(vybranyJazyk)
        _cFibonacci.zmenJazyk(vybranyJazyk)
        _cAntiFibonacci.zmenJazyk(vybranyJazyk)
        _cAntiDalembert.zmenJazyk(vybranyJazyk)
        _cOscar.zmenJazyk(vybranyJazyk)
        _cdveNahoruDveDolu.zmenJazyk(vybranyJazyk)
    End Sub

End Class
