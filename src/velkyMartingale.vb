''' <summary>
''' Tracks a martingale betting series for six roulette bet types on one form: even, odd, black,
''' red, 1-18 and 19-36. systemRulety keeps one game entry per type, indexed by urciTah values, and
''' this form configures and displays those entries. The two NumericUpDown controls push the base
''' stake and the series length into every entry at load and on each change, and any change also
''' resets all entries. A caller passes each spin in through start, which hands the drawn number to
''' systemRulety, computes, and then redraws the figures of the selected type. Choosing a type by
''' radio button or context menu swaps the background, the caption and the figures through
''' vyberTypuSazeni and vyplnFormular.
''' </summary>
Public Class velkyMartingale
    ' KOMUNIKACE S DÓMU
    Public systemRulety As New systemVelkyMartingale
    Public ReadOnly Property KolikSerieHrat
        Get
            ' CByte rounds the decimal to a whole number and throws OverflowException outside
            ' 0-255, so the control's range must stay within Byte.
            Return CByte(NumericUpDown_kolik_serii.Value)
        End Get
    End Property
    Public ReadOnly Property prvniSazka
        Get
            ' CInt likewise rounds and throws outside Integer range; this value becomes the
            ' zakladniSazka of all six entries.
            Return CInt(NumericUpDown_prvni_sazka.Value)
        End Get
    End Property

    ''' <summary>
    ''' Vybere typ sázení.
    ''' </summary>
    ''' <param name="pozadi">Obrázek pozadí</param>
    ''' <param name="textCesky">Barva.</param>
    ''' <param name="textAnglicky">Barva.</param>
    Public Sub vyberTypuSazeni(ByVal pozadi As System.Drawing.Image, ByVal textCesky As String, ByVal textAnglicky As String)
        Me.BackgroundImage = pozadi

        ' The caption language comes from the global deklarace.vybranyJazyk, and a value matching
        ' neither case leaves LabelTypSazeni unchanged while the background still changes.
        Select Case deklarace.vybranyJazyk


            Case cAJazyky.anglicky
                LabelTypSazeni.Text = textAnglicky
            Case cAJazyky.cesky
                LabelTypSazeni.Text = textCesky
        End Select
    End Sub
    Private Sub RadioButton_suda_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_suda.CheckedChanged
        ' CheckedChanged fires both when this button becomes checked and when it becomes
        ' unchecked, so this also runs for the button losing the selection; the other five
        ' handlers follow the same pattern with their own urciTah index.
        vyberTypuSazeni(My.Resources.barvafialova, My.Resources.jCesky.Suda, My.Resources.jAnglicky.Suda)
        vyplnFormular(systemRulety.hra(urciTah.barvaSuda).serieAktualni, systemRulety.hra(urciTah.barvaSuda).serieProfit, systemRulety.hra(urciTah.barvaSuda).celkemProfit, systemRulety.hra(urciTah.barvaSuda).serieSazka)
    End Sub

    Private Sub RadioButton_cerna_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_cerna.CheckedChanged
        vyberTypuSazeni(My.Resources.barvacerna, My.Resources.jCesky.Cerna, My.Resources.jAnglicky.Cerna)
        vyplnFormular(systemRulety.hra(urciTah.barvaCerna).serieAktualni, systemRulety.hra(urciTah.barvaCerna).serieProfit, systemRulety.hra(urciTah.barvaCerna).celkemProfit, systemRulety.hra(urciTah.barvaCerna).serieSazka)
    End Sub

    Private Sub RadioButton_cervena_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_cervena.CheckedChanged
        vyberTypuSazeni(My.Resources.barvacervena, My.Resources.jCesky.Cervena, My.Resources.jAnglicky.Cervena)
        vyplnFormular(systemRulety.hra(urciTah.barvaCervena).serieAktualni, systemRulety.hra(urciTah.barvaCervena).serieProfit, systemRulety.hra(urciTah.barvaCervena).celkemProfit, systemRulety.hra(urciTah.barvaCervena).serieSazka)
    End Sub

    Private Sub RadioButton_licha_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_licha.CheckedChanged
        vyberTypuSazeni(My.Resources.barvamodra, My.Resources.jCesky.Licha, My.Resources.jAnglicky.Licha)
        vyplnFormular(systemRulety.hra(urciTah.barvaLicha).serieAktualni, systemRulety.hra(urciTah.barvaLicha).serieProfit, systemRulety.hra(urciTah.barvaLicha).celkemProfit, systemRulety.hra(urciTah.barvaLicha).serieSazka)
    End Sub

    Private Sub RadioButton_nizka_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_nizka.CheckedChanged
        ' The range captions read the same in both languages, so one literal serves as both texts.
        vyberTypuSazeni(My.Resources.barvaoraznzova, "1-18", "1-18")
        vyplnFormular(systemRulety.hra(urciTah.barvaNizka).serieAktualni, systemRulety.hra(urciTah.barvaNizka).serieProfit, systemRulety.hra(urciTah.barvaNizka).celkemProfit, systemRulety.hra(urciTah.barvaNizka).serieSazka)
    End Sub

    Private Sub RadioButton_vysoka_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_vysoka.CheckedChanged
        vyberTypuSazeni(My.Resources.barvazelena, "19-36", "19-36")
        vyplnFormular(systemRulety.hra(urciTah.barvaVysoka).serieAktualni, systemRulety.hra(urciTah.barvaVysoka).serieProfit, systemRulety.hra(urciTah.barvaVysoka).celkemProfit, systemRulety.hra(urciTah.barvaVysoka).serieSazka)
    End Sub

    Private Sub martingale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every entry needs its base stake and series length before the first spin; both are taken
        ' from the controls' current values.
        systemRulety.hra(urciTah.barvaSuda).zakladniSazka = prvniSazka
        systemRulety.hra(urciTah.barvaSuda).ZakladniSerie = KolikSerieHrat
        systemRulety.hra(urciTah.barvaLicha).zakladniSazka = prvniSazka
        systemRulety.hra(urciTah.barvaLicha).ZakladniSerie = KolikSerieHrat
        systemRulety.hra(urciTah.barvaCerna).zakladniSazka = prvniSazka
        systemRulety.hra(urciTah.barvaCerna).ZakladniSerie = KolikSerieHrat
        systemRulety.hra(urciTah.barvaCervena).zakladniSazka = prvniSazka
        systemRulety.hra(urciTah.barvaCervena).ZakladniSerie = KolikSerieHrat
        systemRulety.hra(urciTah.barvaNizka).zakladniSazka = prvniSazka
        systemRulety.hra(urciTah.barvaNizka).ZakladniSerie = KolikSerieHrat
        systemRulety.hra(urciTah.barvaVysoka).zakladniSazka = prvniSazka
        systemRulety.hra(urciTah.barvaVysoka).ZakladniSerie = KolikSerieHrat
        ' Checking black raises its CheckedChanged handler, which paints the first background,
        ' caption and figures; if black were already checked, no event would fire and nothing
        ' would be painted here.
        RadioButton_cerna.Checked = True
    End Sub

    Public Sub start()

        ' The drawn number goes into systemRulety.tah before vypoctiTah is called, so start
        ' belongs after the roulette object in deklarace has drawn the spin.
        systemRulety.tah = deklarace._cRuleta.vylosovaneCislo
        systemRulety.vypoctiTah()

        ' Only the checked bet type's figures are redrawn, and if no button is checked the labels
        ' stay as they were.
        If RadioButton_suda.Checked = True Then vyplnFormular(systemRulety.hra(urciTah.barvaSuda).serieAktualni, systemRulety.hra(urciTah.barvaSuda).serieProfit, systemRulety.hra(urciTah.barvaSuda).celkemProfit, systemRulety.hra(urciTah.barvaSuda).serieSazka)
        If RadioButton_licha.Checked = True Then vyplnFormular(systemRulety.hra(urciTah.barvaLicha).serieAktualni, systemRulety.hra(urciTah.barvaLicha).serieProfit, systemRulety.hra(urciTah.barvaLicha).celkemProfit, systemRulety.hra(urciTah.barvaLicha).serieSazka)
        If RadioButton_cerna.Checked = True Then vyplnFormular(systemRulety.hra(urciTah.barvaCerna).serieAktualni, systemRulety.hra(urciTah.barvaCerna).serieProfit, systemRulety.hra(urciTah.barvaCerna).celkemProfit, systemRulety.hra(urciTah.barvaCerna).serieSazka)
        If RadioButton_cervena.Checked = True Then vyplnFormular(systemRulety.hra(urciTah.barvaCervena).serieAktualni, systemRulety.hra(urciTah.barvaCervena).serieProfit, systemRulety.hra(urciTah.barvaCervena).celkemProfit, systemRulety.hra(urciTah.barvaCervena).serieSazka)
        If RadioButton_nizka.Checked = True Then vyplnFormular(systemRulety.hra(urciTah.barvaNizka).serieAktualni, systemRulety.hra(urciTah.barvaNizka).serieProfit, systemRulety.hra(urciTah.barvaNizka).celkemProfit, systemRulety.hra(urciTah.barvaNizka).serieSazka)
        If RadioButton_vysoka.Checked = True Then vyplnFormular(systemRulety.hra(urciTah.barvaVysoka).serieAktualni, systemRulety.hra(urciTah.barvaVysoka).serieProfit, systemRulety.hra(urciTah.barvaVysoka).celkemProfit, systemRulety.hra(urciTah.barvaVysoka).serieSazka)
    End Sub

    ''' <summary>
    ''' Writes one entry's four figures to the labels; the caller chooses which entry by reading it
    ''' from systemRulety.hra.
    ''' </summary>
    Private Sub vyplnFormular(ByVal serieaktualni As Byte, ByVal serieProfit As Single, ByVal celkemProfit As Single, ByVal serieSazka As Single)
        ' Serie
        LabelSerie.Text = CStr(serieaktualni)

        ' Profit v serii
        If serieProfit = 0 Then
            ' The custom format "#,###" prints an empty string for zero, because # placeholders
            ' show no insignificant digits, so zero is written out explicitly.
            LabelSerieProfit.Text = "0"
        Else
            ' Decimals are rounded away and tisiceMezerou groups thousands with a space. For
            ' example, -1150 gives "-1 150".
            LabelSerieProfit.Text = serieProfit.ToString("#,###", tisiceMezerou)
        End If
        ' Celkový profit.
        If celkemProfit = 0 Then
            ' Same zero case as the series profit: the format alone would leave the label blank.
            LabelCelkovyProfit.Text = "0"
        Else
            LabelCelkovyProfit.Text = celkemProfit.ToString("#,###", tisiceMezerou)
        End If
        ' Jak vysoko se vsazují.
        LabelVsaditKolik.Text = serieSazka.ToString("#,###", tisiceMezerou)

    End Sub
    ''' <summary>
    ''' Forces the labels to redraw after a reset. Setting Checked to the value it already has
    ''' raises no CheckedChanged, so when black is already selected it is cleared and set again to
    ''' fire the handler; otherwise checking it fires once. Either way the selection ends on black.
    ''' </summary>
    Private Sub vymazCislaNaFormulari()
        If RadioButton_cerna.Checked = True Then
            RadioButton_cerna.Checked = False
            RadioButton_cerna.Checked = True
        Else
            RadioButton_cerna.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' A new series length is written into all six entries, then every entry is reset, so
    ''' accumulated series and profits are lost and the form is redrawn from the cleared state.
    ''' </summary>
    Private Sub NumericUpDown_kolik_serii_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_kolik_serii.ValueChanged
        systemRulety.hra(urciTah.barvaSuda).ZakladniSerie = KolikSerieHrat
        systemRulety.hra(urciTah.barvaLicha).ZakladniSerie = KolikSerieHrat
        systemRulety.hra(urciTah.barvaCerna).ZakladniSerie = KolikSerieHrat
        systemRulety.hra(urciTah.barvaCervena).ZakladniSerie = KolikSerieHrat
        systemRulety.hra(urciTah.barvaNizka).ZakladniSerie = KolikSerieHrat
        systemRulety.hra(urciTah.barvaVysoka).ZakladniSerie = KolikSerieHrat
        systemRulety.vynulujVse()
        vymazCislaNaFormulari()
    End Sub
    ''' <summary>
    ''' The base stake follows the same sequence: every entry gets the new value, then all are reset
    ''' and redrawn.
    ''' </summary>
    Private Sub NumericUpDown_prvni_sazka_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_prvni_sazka.ValueChanged
        systemRulety.hra(urciTah.barvaSuda).zakladniSazka = prvniSazka
        systemRulety.hra(urciTah.barvaLicha).zakladniSazka = prvniSazka
        systemRulety.hra(urciTah.barvaCerna).zakladniSazka = prvniSazka
        systemRulety.hra(urciTah.barvaCervena).zakladniSazka = prvniSazka
        systemRulety.hra(urciTah.barvaNizka).zakladniSazka = prvniSazka
        systemRulety.hra(urciTah.barvaVysoka).zakladniSazka = prvniSazka
        systemRulety.vynulujVse()
        vymazCislaNaFormulari()
    End Sub



#Region "context menu"
    ''' <summary>
    ''' Each context-menu item only checks its radio button, so the background, caption and figures
    ''' change through that button's CheckedChanged handler.
    ''' </summary>
    Private Sub ČernáToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ČernáToolStripMenuItem.Click
        RadioButton_cerna.Checked = True
    End Sub

    Private Sub ČervenáToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ČervenáToolStripMenuItem.Click
        RadioButton_cervena.Checked = True
    End Sub

    Private Sub LicháToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicháToolStripMenuItem.Click
        RadioButton_licha.Checked = True
    End Sub

    Private Sub SudáToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SudáToolStripMenuItem.Click
        RadioButton_suda.Checked = True
    End Sub

    Private Sub NízkáToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NízkáToolStripMenuItem.Click
        RadioButton_nizka.Checked = True
    End Sub

    Private Sub VysokáToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VysokáToolStripMenuItem.Click
        RadioButton_vysoka.Checked = True
    End Sub
    ''' <summary>
    ''' Clears all entries but keeps the stake and series settings, then redraws through
    ''' vymazCislaNaFormulari, which also switches the selection to black.
    ''' </summary>
    Private Sub VynulujToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VynulujToolStripMenuItem.Click
        systemRulety.vynulujVse()
        vymazCislaNaFormulari()
    End Sub
#End Region

    ''' <summary>
    ''' The language comes from the parameter here, not from deklarace.vybranyJazyk as in
    ''' vyberTypuSazeni, and a value matching neither case changes no text. The 1-18 and 19-36
    ''' controls get no text from this method.
    ''' </summary>
    Public Sub zmenJazyk(ByVal jakyJazyk As Byte)

        Select Case jakyJazyk
            Case cAJazyky.cesky
                Label5.Text = My.Resources.jCesky.CelkovyZisk
                RadioButton_cerna.Text = My.Resources.jCesky.Cerna
                RadioButton_cervena.Text = My.Resources.jCesky.Cervena
                RadioButton_licha.Text = My.Resources.jCesky.Licha
                RadioButton_suda.Text = My.Resources.jCesky.Suda

                ČernáToolStripMenuItem.Text = My.Resources.jCesky.Cerna
                ČervenáToolStripMenuItem.Text = My.Resources.jCesky.Cervena
                LicháToolStripMenuItem.Text = My.Resources.jCesky.Licha
                SudáToolStripMenuItem.Text = My.Resources.jCesky.Suda
                VynulujToolStripMenuItem.Text = My.Resources.jCesky.Vymaž

                Label1.Text = My.Resources.jCesky.HranaSerie
                Label3.Text = My.Resources.jCesky.ProfitVSerii


                Label8.Text = My.Resources.jCesky.PrvniSazka
                Label7.Text = My.Resources.jCesky.KolikSerii

            Case cAJazyky.anglicky
                Label5.Text = My.Resources.jAnglicky.CelkovyZisk
                RadioButton_cerna.Text = My.Resources.jAnglicky.Cerna
                RadioButton_cervena.Text = My.Resources.jAnglicky.Cervena
                RadioButton_licha.Text = My.Resources.jAnglicky.Licha
                RadioButton_suda.Text = My.Resources.jAnglicky.Suda

                ČernáToolStripMenuItem.Text = My.Resources.jAnglicky.Cerna
                ČervenáToolStripMenuItem.Text = My.Resources.jAnglicky.Cervena
                LicháToolStripMenuItem.Text = My.Resources.jAnglicky.Licha
                SudáToolStripMenuItem.Text = My.Resources.jAnglicky.Suda
                VynulujToolStripMenuItem.Text = My.Resources.jAnglicky.Vymaž
                Label1.Text = My.Resources.jAnglicky.HranaSerie
                Label3.Text = My.Resources.jAnglicky.ProfitVSerii
                Label8.Text = My.Resources.jAnglicky.PrvniSazka
                Label7.Text = My.Resources.jAnglicky.KolikSerii
        End Select
        ' LabelTypSazeni is refreshed only when one of the four translated types is selected; the
        ' 1-18 and 19-36 captions don't depend on language and keep what vyberTypuSazeni set.
        If RadioButton_cerna.Checked Then LabelTypSazeni.Text = RadioButton_cerna.Text
        If RadioButton_cervena.Checked Then LabelTypSazeni.Text = RadioButton_cervena.Text
        If RadioButton_licha.Checked Then LabelTypSazeni.Text = RadioButton_licha.Text
        If RadioButton_suda.Checked Then LabelTypSazeni.Text = RadioButton_suda.Text
    End Sub
End Class
