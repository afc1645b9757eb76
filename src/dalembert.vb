''' <summary>
''' A form that follows six separate roulette bets, one per radio button, all held in a single
''' systemDalembert and indexed by urciTah values. The two NumericUpDown controls feed a base stake
''' and a series count into every bet, and any change to them resets all bets and redraws the form.
''' The public start method is run after a draw. It passes deklarace._cRuleta.vylosovaneCislo to
''' systemRulety, lets it compute, and repaints the checked bet through vyplnFormular. Switching
''' bets, by radio button or by menu item, changes the background, the caption and the figures,
''' while zmenJazyk relabels the controls in Czech or English.
''' </summary>
Public Class dalembert
    ''' <summary>
    ''' The only store of bet state for this form. Every handler reads or writes the six bets
    ''' through hra(...), so replacing this instance discards all series and profit figures.
    ''' </summary>
    Public systemRulety As New systemDalembert
    ''' <summary>
    ''' Convert.ToByte rounds a fractional decimal to the nearest whole number and throws
    ''' OverflowException below 0 or above 255, so the control's range has to stay inside that.
    ''' </summary>
    ReadOnly Property KolikSerieHrat()
        Get
            Return Convert.ToByte(NumericUpDown_kolik_serii.Value)
        End Get
    End Property
    ''' <summary>
    ''' Read fresh from the control on each access. Convert.ToInt32 likewise rounds, and it throws
    ''' OverflowException outside the Int32 range.
    ''' </summary>
    ReadOnly Property prvniSazka
        Get
            Return Convert.ToInt32(NumericUpDown_prvni_sazka.Value)
        End Get
    End Property
    ''' <summary>
    ''' The caption follows deklarace.vybranyJazyk, not zmenJazyk's argument. For any other language
    ''' value, LabelTypSazeni keeps its previous text while the background still changes.
    ''' </summary>
    Sub vyberTypuSazeni(ByVal pozadi As System.Drawing.Image, ByVal textCesky As String, ByVal textAnglicky As String)
        Me.BackgroundImage = pozadi
        Select Case deklarace.vybranyJazyk
            Case cAJazyky.anglicky
                LabelTypSazeni.Text = textAnglicky
            Case cAJazyky.cesky
                LabelTypSazeni.Text = textCesky
        End Select
    End Sub
    ''' <summary>
    ''' CheckedChanged is raised on unchecking as well as on checking, and the handler does not test
    ''' Checked, so it runs in both cases. vymazCislaNaFormulari depends on this to force a repaint.
    ''' </summary>
    Private Sub RadioButton_suda_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_suda.CheckedChanged
        vyberTypuSazeni(My.Resources.barvafialova, My.Resources.jCesky.Suda, My.Resources.jAnglicky.Suda)
        ' Figures are read straight from the stored bet, so switching bets changes only the
        ' display, never any bet state.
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
        ' The low and high captions are the same in both languages, so one literal serves as both
        ' arguments.
        vyberTypuSazeni(My.Resources.barvaoraznzova, "1-18", "1-18")
        vyplnFormular(systemRulety.hra(urciTah.barvaNizka).serieAktualni, systemRulety.hra(urciTah.barvaNizka).serieProfit, systemRulety.hra(urciTah.barvaNizka).celkemProfit, systemRulety.hra(urciTah.barvaNizka).serieSazka)
    End Sub

    Private Sub RadioButton_vysoka_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_vysoka.CheckedChanged
        vyberTypuSazeni(My.Resources.barvazelena, "19-36", "19-36")
        vyplnFormular(systemRulety.hra(urciTah.barvaVysoka).serieAktualni, systemRulety.hra(urciTah.barvaVysoka).serieProfit, systemRulety.hra(urciTah.barvaVysoka).celkemProfit, systemRulety.hra(urciTah.barvaVysoka).serieSazka)
    End Sub

    ''' <summary>
    ''' Copies the current control values into all six bets before anything is shown, so each bet
    ''' starts from the same base stake and series count.
    ''' </summary>
    Private Sub martingale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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
        ' Checking black raises its CheckedChanged handler, which paints black's background,
        ' caption and figures as the opening view.
        RadioButton_cerna.Checked = True
    End Sub
    Public Sub start()
        ' The number is set on systemRulety before vypoctiTah is called, and the figures are read
        ' only afterwards, so the display shows the state after this draw.
        systemRulety.tah = deklarace._cRuleta.vylosovaneCislo
        systemRulety.vypoctiTah()

        ' Each test is independent and only the checked bet is repainted. The other bets' figures
        ' appear only when their button is checked.
        If RadioButton_suda.Checked = True Then
            vyplnFormular(systemRulety.hra(urciTah.barvaSuda).serieAktualni, systemRulety.hra(urciTah.barvaSuda).serieProfit, systemRulety.hra(urciTah.barvaSuda).celkemProfit, systemRulety.hra(urciTah.barvaSuda).serieSazka)
        End If

        If RadioButton_licha.Checked = True Then
            vyplnFormular(systemRulety.hra(urciTah.barvaLicha).serieAktualni, systemRulety.hra(urciTah.barvaLicha).serieProfit, systemRulety.hra(urciTah.barvaLicha).celkemProfit, systemRulety.hra(urciTah.barvaLicha).serieSazka)
        End If

        If RadioButton_cerna.Checked = True Then
            vyplnFormular(systemRulety.hra(urciTah.barvaCerna).serieAktualni, systemRulety.hra(urciTah.barvaCerna).serieProfit, systemRulety.hra(urciTah.barvaCerna).celkemProfit, systemRulety.hra(urciTah.barvaCerna).serieSazka)
        End If

        If RadioButton_cervena.Checked = True Then
            vyplnFormular(systemRulety.hra(urciTah.barvaCervena).serieAktualni, systemRulety.hra(urciTah.barvaCervena).serieProfit, systemRulety.hra(urciTah.barvaCervena).celkemProfit, systemRulety.hra(urciTah.barvaCervena).serieSazka)
        End If

        If RadioButton_nizka.Checked = True Then
            vyplnFormular(systemRulety.hra(urciTah.barvaNizka).serieAktualni, systemRulety.hra(urciTah.barvaNizka).serieProfit, systemRulety.hra(urciTah.barvaNizka).celkemProfit, systemRulety.hra(urciTah.barvaNizka).serieSazka)
        End If

        If RadioButton_vysoka.Checked = True Then
            vyplnFormular(systemRulety.hra(urciTah.barvaVysoka).serieAktualni, systemRulety.hra(urciTah.barvaVysoka).serieProfit, systemRulety.hra(urciTah.barvaVysoka).celkemProfit, systemRulety.hra(urciTah.barvaVysoka).serieSazka)
        End If
    End Sub
    ''' <summary>
    ''' An all-# format prints nothing for zero, so zero is written as "0" explicitly. Other values
    ''' are rounded to whole units and grouped with a space, e.g. 1150 gives "1 150" and
    ''' -1150 gives "-1 150".
    ''' </summary>
    Private Sub vyplnFormular(ByVal serieaktualni As Byte, ByVal serieProfit As Single, ByVal celkemProfit As Single, ByVal serieSazka As Single)
        LabelSerie.Text = serieaktualni
        If (serieProfit = 0) Then
            LabelSerieProfit.Text = "0"
        Else
            LabelSerieProfit.Text = serieProfit.ToString("#,###", tisiceMezerou)
        End If

        If celkemProfit = 0 Then
            LabelCelkovyProfit.Text = "0"
        Else
            LabelCelkovyProfit.Text = celkemProfit.ToString("#,###", tisiceMezerou)
        End If
        LabelVsaditKolik.Text = serieSazka.ToString("#,###", tisiceMezerou)
    End Sub

    ''' <summary>
    ''' Setting Checked to True on a button that is already checked raises no CheckedChanged.
    ''' Unchecking and rechecking black therefore forces the handler to run, and its last run
    ''' repaints black's figures after a reset.
    ''' </summary>
    Private Sub vymazCislaNaFormulari()
        If RadioButton_cerna.Checked = True Then
            RadioButton_cerna.Checked = False
            RadioButton_cerna.Checked = True

        Else
            ' When another bet is checked, checking black unchecks it and fires black's handler,
            ' so either branch leaves the form on black.
            RadioButton_cerna.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' All six bets get the new series count, not just the shown one, so they stay on shared
    ''' settings. vynulujVse runs after the assignments, and the display is then forced to black.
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
    ''' Same sequence as the series handler, applied to the base stake: assign to all six bets,
    ''' reset, then repaint on black.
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
    ''' Menu items only check the matching radio button, so the background, caption and figures all
    ''' come from that button's handler. Choosing the bet that is already checked does nothing.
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
    ''' Resets the bets without touching the base stake or the series count, then repaints on black.
    ''' </summary>
    Private Sub VynulujToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VynulujToolStripMenuItem.Click
        systemRulety.vynulujVse()
        vymazCislaNaFormulari()
    End Sub
    ''' <summary>
    ''' 1 switches to Czech and 2 to English. Other values change nothing. The low and high captions
    ''' are numeric ranges, so they are not translated. LabelTypSazeni then takes the
    ''' checked bet's new caption.
    ''' </summary>
    Sub zmenJazyk(ByVal jakyJazyk As Byte)
        ' Only relabels controls. deklarace.vybranyJazyk is not set here, and vyberTypuSazeni
        ' reads that value, not this argument, when the bet is next switched.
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
        ' The text is copied from the button just relabelled above, so it matches the new
        ' language. With low or high checked none of these four tests match, and LabelTypSazeni
        ' keeps its range caption.
        If RadioButton_cerna.Checked Then LabelTypSazeni.Text = RadioButton_cerna.Text
        If RadioButton_cervena.Checked Then LabelTypSazeni.Text = RadioButton_cervena.Text
        If RadioButton_licha.Checked Then LabelTypSazeni.Text = RadioButton_licha.Text
        If RadioButton_suda.Checked Then LabelTypSazeni.Text = RadioButton_suda.Text
    End Sub

    Private Sub LabelSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelSystem.Click
    End Sub
End Class
