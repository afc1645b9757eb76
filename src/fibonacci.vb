''' <summary>
''' A Windows form that keeps six separate entries in systemRulety.hra, one for each urciTah value,
''' and shows the figures of whichever entry the radio buttons select. The two numeric inputs are
''' copied into every entry when the form loads and whenever either input changes; a change also
''' resets all entries through vynulujVse. Each radio button and its menu item follow one display
''' path: the handler sets the background and caption through vyberTypuSazeni, then fills the labels
''' through vyplnFormular. Outside code drives the form through start, which passes the drawn number
''' from _cRuleta to systemRulety, recomputes, and redraws the checked option. zmenJazyk swaps every
''' caption between the two resource sets.
''' </summary>
Public Class fibonacci
    ''' <summary>
    ''' This is a single shared instance, so every handler below reads and writes the same six hra
    ''' entries. Switching between options therefore keeps each entry's state intact.
    ''' </summary>
    Public systemRulety As New systemFibonacci
    
    Public ReadOnly Property KolikSerieHrat()
        Get

            ' Convert.ToByte rounds the decimal to the nearest whole number, with ties going to
            ' even, and throws OverflowException outside 0 to 255. The control's range must
            ' therefore stay within a byte.
            Return Convert.ToByte(Me.NumericUpDown_kolik_serii.Value)

        End Get
    End Property

    Public ReadOnly Property prvniSazka()
        Get


            ' The value is rounded to the nearest Int32 the same way, e.g. 12.5 gives 12 and 13.5
            ' gives 14, and values beyond the Int32 range throw.
            Return Convert.ToInt32(NumericUpDown_prvni_sazka.Value)

        End Get
    End Property


    ''' <summary>
    ''' The caption is chosen by the form-level vybranyJazyk. A value that matches neither Case
    ''' leaves the previous caption in place, while the background is still replaced.
    ''' </summary>
    Public Sub vyberTypuSazeni(ByVal pozadi As System.Drawing.Image, ByVal textCesky As String, ByVal textAnglicky As String)

        Me.BackgroundImage = pozadi

        Select Case vybranyJazyk

            Case cAJazyky.anglicky

                Me.LabelTypSazeni.Text = textAnglicky

            Case cAJazyky.cesky

                Me.LabelTypSazeni.Text = textCesky

        End Select

    End Sub

    Private Sub RadioButton_suda_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_suda.CheckedChanged
        Me.vyberTypuSazeni(My.Resources.barvafialova, My.Resources.jCesky.Suda, My.Resources.jAnglicky.Suda)


        ' The entry's four values are passed in the parameter order of vyplnFormular
        ' (serieAktualni, serieProfit, celkemProfit, serieSazka). The other five handlers repeat
        ' this pattern, each with its own urciTah index.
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
        ' The two range options pass the same literal text for both languages, so their caption
        ' does not depend on vybranyJazyk.
        vyberTypuSazeni(My.Resources.barvaoraznzova, "1-18", "1-18")
        vyplnFormular(systemRulety.hra(urciTah.barvaNizka).serieAktualni, systemRulety.hra(urciTah.barvaNizka).serieProfit, systemRulety.hra(urciTah.barvaNizka).celkemProfit, systemRulety.hra(urciTah.barvaNizka).serieSazka)

    End Sub
    Private Sub RadioButton_vysoka_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_vysoka.CheckedChanged
        vyberTypuSazeni(My.Resources.barvazelena, "19-36", "19-36")

        vyplnFormular(systemRulety.hra(urciTah.barvaVysoka).serieAktualni, systemRulety.hra(urciTah.barvaVysoka).serieProfit, systemRulety.hra(urciTah.barvaVysoka).celkemProfit, systemRulety.hra(urciTah.barvaVysoka).serieSazka)

    End Sub
  

    ''' <summary>
    ''' All six entries get their starting values from the two inputs first, because the first
    ''' refresh at the end of this handler reads from those entries.
    ''' </summary>
    Private Sub martingale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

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

        ' Checking this button raises its CheckedChanged handler, which fills the labels for the
        ' first time. If the button is already checked at this point, no event fires.
        RadioButton_cerna.Checked() = True

    End Sub

    Public Sub start()

        ' Order matters here: tah is stored first, then vypoctiTah is called, and only after that
        ' are the labels read. This way the display reflects this draw.
        systemRulety.tah = _cRuleta.vylosovaneCislo

        systemRulety.vypoctiTah()


        ' Only the checked option's entry is redrawn, and if no option is checked the labels keep
        ' their old values.
        If RadioButton_suda.Checked() Then vyplnFormular(systemRulety.hra(urciTah.barvaSuda).serieAktualni, systemRulety.hra(urciTah.barvaSuda).serieProfit, systemRulety.hra(urciTah.barvaSuda).celkemProfit, systemRulety.hra(urciTah.barvaSuda).serieSazka)
        If RadioButton_licha.Checked() Then vyplnFormular(systemRulety.hra(urciTah.barvaLicha).serieAktualni, systemRulety.hra(urciTah.barvaLicha).serieProfit, systemRulety.hra(urciTah.barvaLicha).celkemProfit, systemRulety.hra(urciTah.barvaLicha).serieSazka)
        If RadioButton_cerna.Checked() Then vyplnFormular(systemRulety.hra(urciTah.barvaCerna).serieAktualni, systemRulety.hra(urciTah.barvaCerna).serieProfit, systemRulety.hra(urciTah.barvaCerna).celkemProfit, systemRulety.hra(urciTah.barvaCerna).serieSazka)
        If RadioButton_cervena.Checked() Then vyplnFormular(systemRulety.hra(urciTah.barvaCervena).serieAktualni, systemRulety.hra(urciTah.barvaCervena).serieProfit, systemRulety.hra(urciTah.barvaCervena).celkemProfit, systemRulety.hra(urciTah.barvaCervena).serieSazka)

        If RadioButton_nizka.Checked() Then vyplnFormular(systemRulety.hra(urciTah.barvaNizka).serieAktualni, systemRulety.hra(urciTah.barvaNizka).serieProfit, systemRulety.hra(urciTah.barvaNizka).celkemProfit, systemRulety.hra(urciTah.barvaNizka).serieSazka)
        If RadioButton_vysoka.Checked() Then vyplnFormular(systemRulety.hra(urciTah.barvaVysoka).serieAktualni, systemRulety.hra(urciTah.barvaVysoka).serieProfit, systemRulety.hra(urciTah.barvaVysoka).celkemProfit, systemRulety.hra(urciTah.barvaVysoka).serieSazka)


    End Sub
    Private Sub vyplnFormular(ByVal serieaktualni As Byte, ByVal serieProfit As Single, ByVal celkemProfit As Single, ByVal serieSazka As Single)
         
        Me.LabelSerie.Text = serieaktualni

        If serieProfit = 0 Then

            Me.LabelSerieProfit.Text = "0"

        Else

            ' The "#,###" pattern prints nothing for zero, hence the explicit "0" branch. The
            ' value is rounded to a whole number, e.g. -1150.4 gives "-1 150".
            Me.LabelSerieProfit.Text = serieProfit.ToString("#,###", tisiceMezerou)

        End If


        ' The total gets the same zero handling as the series profit above.
        If celkemProfit = 0 Then

            Me.LabelCelkovyProfit.Text = "0"

        Else

            Me.LabelCelkovyProfit.Text = celkemProfit.ToString("#,###", tisiceMezerou)

        End If

        Me.LabelVsaditKolik.Text = serieSazka.ToString("#,###", tisiceMezerou)


    End Sub
    ''' <summary>
    ''' This method re-displays figures by forcing a CheckedChanged on RadioButton_cerna. Its
    ''' handler is the path that redraws the labels here, since no refresh is called directly.
    ''' </summary>
    Private Sub vymazCislaNaFormulari()

        If RadioButton_cerna.Checked() Then

            ' Setting Checked to the value it already holds raises no event. The button is
            ' therefore cleared and set again, which runs its handler twice and ends on the
            ' freshly read cerna values.
            RadioButton_cerna.Checked = False
            RadioButton_cerna.Checked = True

        Else
            ' When another option was selected, the view switches to cerna rather than refreshing
            ' that option, and the previously checked button is cleared.
            RadioButton_cerna.Checked = True
        End If

    End Sub
    ''' <summary>
    ''' The new ZakladniSerie is written into all six entries, then vynulujVse resets their running
    ''' state. The redraw comes last so the labels never keep numbers from before the reset.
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
    ''' This follows the same sequence for prvniSazka: all six zakladniSazka values are replaced,
    ''' then everything is reset and the form is redrawn.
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
    ''' The menu items only set the matching radio button, so a selection always runs through the
    ''' radio handlers. Choosing the option that is already checked raises no event and changes
    ''' nothing.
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
    ''' The reset must come before the redraw; in the other order the labels would show the values
    ''' from before the reset.
    ''' </summary>
    Private Sub VynulujToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VynulujToolStripMenuItem.Click

        systemRulety.vynulujVse()

        vymazCislaNaFormulari()


    End Sub

    ''' <summary>
    ''' jakyJazyk is compared with the cAJazyky values. Any other value leaves every text unchanged,
    ''' but the caption refresh at the end still runs.
    ''' </summary>
    Public Sub zmenJazyk(ByVal jakyJazyk As Byte)


        Select Case jakyJazyk

            Case cAJazyky.cesky

                Me.Label5.Text = My.Resources.jCesky.CelkovyZisk

                Me.RadioButton_cerna.Text = My.Resources.jCesky.Cerna
                Me.RadioButton_cervena.Text = My.Resources.jCesky.Cervena
                Me.RadioButton_licha.Text = My.Resources.jCesky.Licha
                Me.RadioButton_suda.Text = My.Resources.jCesky.Suda

                Me.ČernáToolStripMenuItem.Text = My.Resources.jCesky.Cerna
                Me.ČervenáToolStripMenuItem.Text = My.Resources.jCesky.Cervena
                Me.LicháToolStripMenuItem.Text = My.Resources.jCesky.Licha
                Me.SudáToolStripMenuItem.Text = My.Resources.jCesky.Suda
                Me.VynulujToolStripMenuItem.Text = My.Resources.jCesky.Vymaž


                Me.Label1.Text = My.Resources.jCesky.HranaSerie
                Me.Label3.Text = My.Resources.jCesky.ProfitVSerii
                Me.Label8.Text = My.Resources.jCesky.PrvniSazka
                Me.Label7.Text = My.Resources.jCesky.KolikSerii

            Case cAJazyky.anglicky


                Me.Label5.Text = My.Resources.jAnglicky.CelkovyZisk

                Me.RadioButton_cerna.Text = My.Resources.jAnglicky.Cerna
                Me.RadioButton_cervena.Text = My.Resources.jAnglicky.Cervena
                Me.RadioButton_licha.Text = My.Resources.jAnglicky.Licha
                Me.RadioButton_suda.Text = My.Resources.jAnglicky.Suda


                Me.ČernáToolStripMenuItem.Text = My.Resources.jAnglicky.Cerna
                Me.ČervenáToolStripMenuItem.Text = My.Resources.jAnglicky.Cervena
                Me.LicháToolStripMenuItem.Text = My.Resources.jAnglicky.Licha
                Me.SudáToolStripMenuItem.Text = My.Resources.jAnglicky.Suda
                Me.VynulujToolStripMenuItem.Text = My.Resources.jAnglicky.Vymaž


                Me.Label1.Text = My.Resources.jAnglicky.HranaSerie
                Me.Label3.Text = My.Resources.jAnglicky.ProfitVSerii
                Me.Label8.Text = My.Resources.jAnglicky.PrvniSazka
                Me.Label7.Text = My.Resources.jAnglicky.KolikSerii

        End Select
        ' LabelTypSazeni takes the new text of the checked radio button so that it follows the
        ' language switch. The two range options are not listed because their caption is the same
        ' in both languages.
        If RadioButton_cerna.Checked Then LabelTypSazeni.Text = RadioButton_cerna.Text
        If RadioButton_cervena.Checked Then LabelTypSazeni.Text = RadioButton_cervena.Text
        If RadioButton_licha.Checked Then LabelTypSazeni.Text = RadioButton_licha.Text
        If RadioButton_suda.Checked Then LabelTypSazeni.Text = RadioButton_suda.Text

    End Sub

    Private Sub LabelTypSazeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelTypSazeni.Click

    End Sub

    Private Sub LabelSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelSystem.Click

    End Sub
End Class
