''' <summary>
''' Tracks an anti-martingale betting system for six roulette bets: black, red, even, odd, 1-18 and
''' 19-36. Each bet is a separate game in systemRulety.hra, indexed by urciTah. On load, the base
''' stake and series length from the two NumericUpDown controls are copied into all six games.
''' Checking a bet-type radio button, directly or through its menu item, repaints the background,
''' caption and result labels from that game. start reads the drawn number, lets systemRulety
''' recompute and redraws the checked bet. A settings change or the reset item pushes the settings
''' to every game, calls vynulujVse and re-fires black's handler so the labels show the reset
''' figures.
''' </summary>
Public Class antiMartingale
    ''' <summary>
    ''' Every handler reads or writes the six games held here, so the settings and results live in
    ''' systemRulety and not in the controls.
    ''' </summary>
    Public systemRulety As New systemAntiMantingale

    ''' <summary>
    ''' Convert.ToByte rounds the decimal value of the control and throws OverflowException for
    ''' values above 255 or below 0. The property has no As clause, so callers receive the Byte as
    ''' Object.
    ''' </summary>
    Public ReadOnly Property KolikSerieHrat()
        Get
            Return Convert.ToByte(NumericUpDown_kolik_serii.Value)
        End Get
    End Property

    ''' <summary>
    ''' Convert.ToInt32 rounds the decimal to the nearest integer and sends ties to the even
    ''' neighbour, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Public ReadOnly Property prvniSazka()
        Get
            Return Convert.ToInt32(NumericUpDown_prvni_sazka.Value)
        End Get
    End Property

    ''' <summary>
    ''' The caption language comes from the global deklarace.vybranyJazyk and not from the argument
    ''' zmenJazyk receives. For any other language value the caption is left unchanged, while the
    ''' background is still replaced.
    ''' </summary>
    Public Sub vyberTypuSazeni(ByVal pozadi As Object, ByVal textCesky As String, ByVal textAnglicky As String)
        Me.BackgroundImage = pozadi
        Select Case deklarace.vybranyJazyk
            Case cAJazyky.anglicky
                LabelTypSazeni.Text = textAnglicky
            Case cAJazyky.cesky
                LabelTypSazeni.Text = textCesky
        End Select
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on unchecking as well as checking, so each of these six handlers also
    ''' runs for the button that loses the selection. Each handler reads its four figures straight
    ''' from its own game, so switching bet type only changes what is shown and never the stored
    ''' state.
    ''' </summary>
    Private Sub RadioButton_suda_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_suda.CheckedChanged
        vyberTypuSazeni(My.Resources.barvafialova, My.Resources.jCesky.Suda, My.Resources.jAnglicky.Suda)
        vyplnFormular(systemRulety.hra(urciTah.barvaSuda).serieAktualni, systemRulety.hra(urciTah.barvaSuda).serieProfit, systemRulety.hra(urciTah.barvaSuda).celkemProfit, systemRulety.hra(urciTah.barvaSuda).serieSazka)
    End Sub

    Private Sub RadioButton_cerna_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_cerna.CheckedChanged
        vyberTypuSazeni(My.Resources.barvacerna, My.Resources.jCesky.Cerna, My.Resources.jAnglicky.Cerna)
        vyplnFormular(systemRulety.hra(urciTah.barvaCerna).serieAktualni, systemRulety.hra(urciTah.barvaCerna).serieProfit, systemRulety.hra(urciTah.barvaCerna).celkemProfit, systemRulety.hra(urciTah.barvaCerna).serieSazka)
    End Sub

    Private Sub RadioButton_cervena_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_cervena.CheckedChanged
        vyberTypuSazeni(My.Resources.barvacervena, My.Resources.jCesky.Cervena, My.Resources.jAnglicky.Cervena)
        vyplnFormular(systemRulety.hra(urciTah.barvaCervena).serieAktualni, systemRulety.hra(urciTah.barvaCervena).serieProfit, systemRulety.hra(urciTah.barvaCervena).celkemProfit, systemRulety.hra(urciTah.barvaCervena).serieSazka)
    End Sub

    Private Sub RadioButton_licha_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_licha.CheckedChanged
        vyberTypuSazeni(My.Resources.barvamodra, My.Resources.jCesky.Licha, My.Resources.jAnglicky.Licha)
        vyplnFormular(systemRulety.hra(urciTah.barvaLicha).serieAktualni, systemRulety.hra(urciTah.barvaLicha).serieProfit, systemRulety.hra(urciTah.barvaLicha).celkemProfit, systemRulety.hra(urciTah.barvaLicha).serieSazka)
    End Sub

    Private Sub RadioButton_nizka_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_nizka.CheckedChanged
        ' The number ranges need no translation, so the same text is passed for both languages.
        vyberTypuSazeni(My.Resources.barvaoraznzova, "1-18", "1-18")
        vyplnFormular(systemRulety.hra(urciTah.barvaNizka).serieAktualni, systemRulety.hra(urciTah.barvaNizka).serieProfit, systemRulety.hra(urciTah.barvaNizka).celkemProfit, systemRulety.hra(urciTah.barvaNizka).serieSazka)
    End Sub

    Private Sub RadioButton_vysoka_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_vysoka.CheckedChanged
        vyberTypuSazeni(My.Resources.barvazelena, "19-36", "19-36")
        vyplnFormular(systemRulety.hra(urciTah.barvaVysoka).serieAktualni, systemRulety.hra(urciTah.barvaVysoka).serieProfit, systemRulety.hra(urciTah.barvaVysoka).celkemProfit, systemRulety.hra(urciTah.barvaVysoka).serieSazka)
    End Sub

    ''' <summary>
    ''' Every game must hold the settings before anything is shown or computed. Checking black last
    ''' raises its CheckedChanged handler, which paints the form and fills the labels; that handler
    ''' runs only if black was not already checked.
    ''' </summary>
    Private Sub martingale_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
        RadioButton_cerna.Checked = True
    End Sub

    Public Sub start()
        systemRulety.tah = deklarace._cRuleta.vylosovaneCislo
        systemRulety.vypoctiTah()
        ' After the computation only the checked bet type's figures reach the labels. The other
        ' games are displayed when their button is checked.
        If RadioButton_suda.Checked Then
            vyplnFormular(systemRulety.hra(urciTah.barvaSuda).serieAktualni, systemRulety.hra(urciTah.barvaSuda).serieProfit, systemRulety.hra(urciTah.barvaSuda).celkemProfit, systemRulety.hra(urciTah.barvaSuda).serieSazka)
        End If
        If RadioButton_licha.Checked Then
            vyplnFormular(systemRulety.hra(urciTah.barvaLicha).serieAktualni, systemRulety.hra(urciTah.barvaLicha).serieProfit, systemRulety.hra(urciTah.barvaLicha).celkemProfit, systemRulety.hra(urciTah.barvaLicha).serieSazka)
        End If
        If RadioButton_cerna.Checked Then
            vyplnFormular(systemRulety.hra(urciTah.barvaCerna).serieAktualni, systemRulety.hra(urciTah.barvaCerna).serieProfit, systemRulety.hra(urciTah.barvaCerna).celkemProfit, systemRulety.hra(urciTah.barvaCerna).serieSazka)
        End If
        If RadioButton_cervena.Checked Then
            vyplnFormular(systemRulety.hra(urciTah.barvaCervena).serieAktualni, systemRulety.hra(urciTah.barvaCervena).serieProfit, systemRulety.hra(urciTah.barvaCervena).celkemProfit, systemRulety.hra(urciTah.barvaCervena).serieSazka)
        End If
        If RadioButton_nizka.Checked Then
            vyplnFormular(systemRulety.hra(urciTah.barvaNizka).serieAktualni, systemRulety.hra(urciTah.barvaNizka).serieProfit, systemRulety.hra(urciTah.barvaNizka).celkemProfit, systemRulety.hra(urciTah.barvaNizka).serieSazka)
        End If
        If RadioButton_vysoka.Checked Then
            vyplnFormular(systemRulety.hra(urciTah.barvaVysoka).serieAktualni, systemRulety.hra(urciTah.barvaVysoka).serieProfit, systemRulety.hra(urciTah.barvaVysoka).celkemProfit, systemRulety.hra(urciTah.barvaVysoka).serieSazka)
        End If
    End Sub

    ''' <summary>
    ''' "#,###" with tisiceMezerou puts a space between thousands and drops decimals, so -1150
    ''' becomes "-1 150" and 1279872 becomes "1 279 872". It produces no digits for zero, so zero
    ''' is written as "0" explicitly.
    ''' </summary>
    Private Sub vyplnFormular(ByVal serieaktualni As Byte, ByVal serieProfit As Single, ByVal celkemProfit As Single, ByVal serieSazka As Single)
        ' The Byte is converted implicitly, so a series position of 3 shows as "3".
        LabelSerie.Text = serieaktualni
        If serieProfit = 0 Then
            LabelSerieProfit.Text = "0"
        Else
            LabelSerieProfit.Text = serieProfit.ToString("#,###", tisiceMezerou)
        End If

        If celkemProfit = 0 Then
            LabelCelkovyProfit.Text = "0"
        Else
            LabelCelkovyProfit.Text = celkemProfit.ToString("#,###", tisiceMezerou)
        End If

        ' Unlike the two profits, the stake has no zero branch. A stake of 1500 reads "1 500", and
        ' a stake of 0 gives an empty label under this format.
        LabelVsaditKolik.Text = serieSazka.ToString("#,###", tisiceMezerou)
    End Sub

    ''' <summary>
    ''' Refreshes the labels by forcing black's CheckedChanged handler. Setting Checked to True when
    ''' it is already True raises no event, so a selected black is first unchecked and then
    ''' rechecked. Otherwise checking it fires the handler directly. Either way the selection ends
    ''' on black, whatever bet type was shown before.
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
    ''' The new series length goes into all six games first. The games are then reset, and only
    ''' afterwards is the form redrawn, so the labels show the state after vynulujVse rather than
    ''' earlier results.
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
    ''' Follows the same order as the series-length handler: store the new base stake in every game,
    ''' reset them, then redraw.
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

    ''' <summary>
    ''' Each menu item only checks its radio button. The radio's CheckedChanged handler does all the
    ''' repainting, so the menu and the radio buttons cannot show different selections.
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
    ''' Resets all six games, not just the displayed one, and moves the selection back to black.
    ''' </summary>
    Private Sub VynulujToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VynulujToolStripMenuItem.Click
        systemRulety.vynulujVse()
        vymazCislaNaFormulari()
    End Sub

    ''' <summary>
    ''' jakyJazyk is compared with cAJazyky values, and any other value changes no text. The 1-18
    ''' and 19-36 radio buttons and their menu items are not relabelled here.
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
        ' The caption is rebuilt from the newly translated radio text, which is the same resource
        ' string vyberTypuSazeni would choose for these four bets. When 1-18 or 19-36 is selected,
        ' none of these conditions hold and the caption keeps its range text.
        If RadioButton_cerna.Checked Then LabelTypSazeni.Text = RadioButton_cerna.Text
        If RadioButton_cervena.Checked Then LabelTypSazeni.Text = RadioButton_cervena.Text
        If RadioButton_licha.Checked Then LabelTypSazeni.Text = RadioButton_licha.Text
        If RadioButton_suda.Checked Then LabelTypSazeni.Text = RadioButton_suda.Text
    End Sub

End Class
