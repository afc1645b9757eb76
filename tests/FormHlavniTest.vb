''' <summary>
''' Drives the shared main window through its menus: a system item toggles its panel, the language
''' items relabel the table and panels, and the prispejte panel closes itself and returns from the
''' menu. The tests share deklarace's panel instances, so each first sets a known state.
''' </summary>
Public Class FormHlavniTest

    <Fact>
    Public Sub SystemZMenuSeVyrovnavaJenKdyzStojiVOkne()
        Dim form = hlavni()
        ' Removing first makes the click that follows an add, whatever earlier tests left.
        form.FlowLayoutPanel1.Controls.Remove(_cDalembert)
        form.DAlembertToolStripMenuItem.PerformClick()
        Assert.True(form.FlowLayoutPanel1.Controls.Contains(_cDalembert))
        ' Every spin wins or loses the bet shown, so its total moves.
        Dim pred = cisla(_cDalembert)
        _cRuleta.prirad_tah(1)
        Assert.NotEqual(pred, cisla(_cDalembert))

        form.DAlembertToolStripMenuItem.PerformClick()
        Assert.False(form.FlowLayoutPanel1.Controls.Contains(_cDalembert))
        pred = cisla(_cDalembert)
        ' A removed panel no longer follows the table's spins, so its figures stay as they were.
        _cRuleta.prirad_tah(1)
        Assert.Equal(pred, cisla(_cDalembert))
    End Sub

    <Fact>
    Public Sub JazykPrepinaPopiskyStoluIPanelu()
        Dim form = hlavni()
        form.EnglishToolStripMenuItem.PerformClick()
        Assert.Equal("Roulette", _cRuleta.LabelSystem.Text)
        Assert.Equal("Total profit:", _cOscar.Label5.Text)
        _cOscar.RadioButton_suda.Checked = True
        Assert.Equal("Even", _cOscar.LabelTypSazeni.Text)

        form.CestinaToolStripMenuItem.PerformClick()
        Assert.Equal("Ruleta", _cRuleta.LabelSystem.Text)
        Assert.Equal("Celk. zisk:", _cOscar.Label5.Text)
        ' Another button is checked, since re-checking a checked one raises no CheckedChanged.
        _cOscar.RadioButton_licha.Checked = True
        Assert.Equal("Lichá", _cOscar.LabelTypSazeni.Text)
    End Sub

    <Fact>
    Public Sub PrispejteSeZaviraAMenuHoVraci()
        Dim form = hlavni()
        If Not form.FlowLayoutPanel1.Controls.Contains(_cPrispejte) Then form.PrispejteToolStripMenuItem.PerformClick()
        _cPrispejte.Button1.PerformClick()
        Assert.False(form.FlowLayoutPanel1.Controls.Contains(_cPrispejte))
        ' Opening the drop-down recomputes each item's Checked from whether its panel is present.
        form.SystemyToolStripMenuItem.ShowDropDown()
        Assert.False(form.PrispejteToolStripMenuItem.Checked)
        form.SystemyToolStripMenuItem.HideDropDown()

        form.PrispejteToolStripMenuItem.PerformClick()
        Assert.True(form.FlowLayoutPanel1.Controls.Contains(_cPrispejte))
    End Sub

End Class
