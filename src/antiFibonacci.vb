''' <summary>
''' A Windows Forms window that follows six even-money roulette bet types (even, odd, black, red,
''' 1-18, 19-36) through one shared systemAntiFibonacci instance and shows the figures of whichever
''' type is selected. The two NumericUpDown controls supply the first stake and the number of
''' series. Load and their ValueChanged handlers copy these into every entry of systemRulety.hra,
''' and a change also calls vynulujVse. After each spin, an outside caller invokes start, which
''' passes the drawn number to the calculator and repaints the labels. Choosing a bet type, by radio
''' button or menu item, only changes the background, the caption and which game's stored values are
''' shown.
''' </summary>
Public Class antiFibonacci
    ''' <summary>
    ''' This calculator is shared by every handler. Its hra is indexed with urciTah values, one
    ''' entry per bet type. This form only sets and reads members of it and never replaces the
    ''' instance.
    ''' </summary>
    Public systemRulety As New systemAntiFibonacci

    ''' <summary>
    ''' Gets the series count from the spinner through CByte, which rounds fractions and throws
    ''' OverflowException above 255. With no As clause, the property's declared type is Object.
    ''' </summary>
    Public ReadOnly Property KolikSerieHrat()
        Get
            Return CByte(NumericUpDown_kolik_serii.Value)
        End Get
    End Property

    ''' <summary>
    ''' Gets the first stake through CInt, which rounds a .5 fraction to the nearest even number, so
    ''' 2.5 gives 2.
    ''' </summary>
    Public ReadOnly Property prvniSazka()
        Get
            Return CInt(NumericUpDown_prvni_sazka.Value)
        End Get
    End Property

    ''' <summary>
    ''' All six radio handlers share this method. It swaps the background image and picks the
    ''' caption that matches deklarace.vybranyJazyk. For any other language value, the caption keeps
    ''' its previous text.
    ''' </summary>
    Public Sub vyberTypuSazeni(ByVal pozadi As System.Drawing.Image, ByVal textCesky As String, ByVal textAnglicky As String)
        Me.BackgroundImage = pozadi
        Select Case deklarace.vybranyJazyk
            Case cAJazyky.cesky
                LabelTypSazeni.Text = textCesky
            Case cAJazyky.anglicky
                LabelTypSazeni.Text = textAnglicky
        End Select
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, and the handler does not test Checked,
    ''' so it also runs when this button loses the selection. Each handler always repaints from its
    ''' own entry in hra.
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
        ' Low and high use the same digit range for both languages. zmenJazyk therefore leaves
        ' LabelTypSazeni untouched for these two types.
        vyberTypuSazeni(My.Resources.barvaoraznzova, "1-18", "1-18")
        vyplnFormular(systemRulety.hra(urciTah.barvaNizka).serieAktualni, systemRulety.hra(urciTah.barvaNizka).serieProfit, systemRulety.hra(urciTah.barvaNizka).celkemProfit, systemRulety.hra(urciTah.barvaNizka).serieSazka)
    End Sub

    Private Sub RadioButton_vysoka_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_vysoka.CheckedChanged
        vyberTypuSazeni(My.Resources.barvazelena, "19-36", "19-36")
        vyplnFormular(systemRulety.hra(urciTah.barvaVysoka).serieAktualni, systemRulety.hra(urciTah.barvaVysoka).serieProfit, systemRulety.hra(urciTah.barvaVysoka).celkemProfit, systemRulety.hra(urciTah.barvaVysoka).serieSazka)
    End Sub

    ''' <summary>
    ''' Although named martingale_Load, this is bound to the form's Load event. It copies both
    ''' spinner settings into each of the six games before anything is shown, then checks black so
    ''' that black's handler fills the labels. Setting Checked raises CheckedChanged only when the
    ''' value actually changes.
    ''' </summary>
    Private Sub martingale_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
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

    ''' <summary>
    ''' Call this once per spin, after deklarace._cRuleta.vylosovaneCislo holds the drawn number,
    ''' because tah is assigned from it before vypoctiTah runs. Afterwards, each checked radio
    ''' button's game is copied to the labels through independent If tests, so one checked button
    ''' means one repaint.
    ''' </summary>
    Public Sub start()
        systemRulety.tah = deklarace._cRuleta.vylosovaneCislo
        systemRulety.vypoctiTah()

        If RadioButton_suda.Checked = True Then vyplnFormular(systemRulety.hra(urciTah.barvaSuda).serieAktualni, systemRulety.hra(urciTah.barvaSuda).serieProfit, systemRulety.hra(urciTah.barvaSuda).celkemProfit, systemRulety.hra(urciTah.barvaSuda).serieSazka)
        If RadioButton_licha.Checked = True Then vyplnFormular(systemRulety.hra(urciTah.barvaLicha).serieAktualni, systemRulety.hra(urciTah.barvaLicha).serieProfit, systemRulety.hra(urciTah.barvaLicha).celkemProfit, systemRulety.hra(urciTah.barvaLicha).serieSazka)
        If RadioButton_cerna.Checked = True Then vyplnFormular(systemRulety.hra(urciTah.barvaCerna).serieAktualni, systemRulety.hra(urciTah.barvaCerna).serieProfit, systemRulety.hra(urciTah.barvaCerna).celkemProfit, systemRulety.hra(urciTah.barvaCerna).serieSazka)
        If RadioButton_cervena.Checked = True Then vyplnFormular(systemRulety.hra(urciTah.barvaCervena).serieAktualni, systemRulety.hra(urciTah.barvaCervena).serieProfit, systemRulety.hra(urciTah.barvaCervena).celkemProfit, systemRulety.hra(urciTah.barvaCervena).serieSazka)
        If RadioButton_nizka.Checked = True Then vyplnFormular(systemRulety.hra(urciTah.barvaNizka).serieAktualni, systemRulety.hra(urciTah.barvaNizka).serieProfit, systemRulety.hra(urciTah.barvaNizka).celkemProfit, systemRulety.hra(urciTah.barvaNizka).serieSazka)
        If RadioButton_vysoka.Checked = True Then vyplnFormular(systemRulety.hra(urciTah.barvaVysoka).serieAktualni, systemRulety.hra(urciTah.barvaVysoka).serieProfit, systemRulety.hra(urciTah.barvaVysoka).celkemProfit, systemRulety.hra(urciTah.barvaVysoka).serieSazka)
    End Sub

    ''' <summary>
    ''' Copies one game's figures into the four value labels. The Byte series number becomes label
    ''' text through implicit conversion.
    ''' </summary>
    Private Sub vyplnFormular(ByVal serieaktualni As Byte, ByVal serieProfit As Single, ByVal celkemProfit As Single, ByVal serieSazka As Single)
        LabelSerie.Text = serieaktualni
        ' "#,###" turns zero into an empty string, so 0 is written explicitly.
        ' Nonzero values are grouped with a space, e.g. -1150 becomes "-1 150".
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

        LabelVsaditKolik.Text = serieSazka.ToString("#,###", tisiceMezerou)
    End Sub

    ''' <summary>
    ''' Forces the view to be redrawn after settings change or a reset. If black is already checked,
    ''' assigning True again raises no event, so black is unchecked and rechecked to fire its
    ''' handler. Otherwise, checking black switches the view and its handler repaints. Either way,
    ''' the display ends on black, whatever type was selected before.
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
    ''' The new series count goes to all six games. Then vynulujVse runs, and the labels are redrawn
    ''' through vymazCislaNaFormulari, which always switches the view to black.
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
    ''' This follows the same order as the series-count handler, but for the first stake: set all
    ''' six games, call vynulujVse, then redraw on black.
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
    ''' Menu items only set the matching radio button, and its CheckedChanged handler does the rest.
    ''' Choosing the type that is already selected raises no event and changes nothing.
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
    ''' The menu reset calls vynulujVse, then redraws through vymazCislaNaFormulari, which leaves
    ''' black selected.
    ''' </summary>
    Private Sub VynulujToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VynulujToolStripMenuItem.Click
        systemRulety.vynulujVse()
        vymazCislaNaFormulari()
    End Sub

    ''' <summary>
    ''' jakyJazyk is compared with cAJazyky members. For any other value, no control text changes,
    ''' but the caption block at the end still runs. Only the four translatable types have their
    ''' radio and menu texts set here.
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
        ' Re-captions the bet-type label from the freshly translated radio text, without touching
        ' the background. Only four types are covered: with low or high selected, the caption
        ' keeps its digit range, which reads the same in both languages.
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
