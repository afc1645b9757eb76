<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The main window as the program shows it, shared by the tests. The last start is set to today
''' first, so the window's update check does not run.
''' </summary>
Module Okno

    Function hlavni() As FormHlavni
        Dim form As FormHlavni = Global.Ruleta.My.MyProject.Forms.FormHlavni
        If Not form.Visible Then
            Global.Ruleta.My.MySettings.Default.PosledniSpusteni = CStr(Today)
            form.Show()
        End If
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Places a system panel in the main window, sets its first stake and series length on its own
    ''' spinners and resets it from its context menu (Vynuluj), as a user would. Black is then shown.
    ''' </summary>
    Sub pripravPanel(ByVal panel As Control, ByVal prvniSazka As Integer, ByVal kolikSerii As Integer)
        hlavni().FlowLayoutPanel1.Controls.Add(panel)
        CType(panel.Controls.Find("NumericUpDown_prvni_sazka", True)(0), NumericUpDown).Value = prvniSazka
        CType(panel.Controls.Find("NumericUpDown_kolik_serii", True)(0), NumericUpDown).Value = kolikSerii
        panel.ContextMenuStrip.Items("VynulujToolStripMenuItem").PerformClick()
    End Sub

    ''' <summary>
    ''' The four figures a system panel shows: series step, next stake, series profit, total profit.
    ''' Spaces are dropped, since the panels group thousands with a space.
    ''' </summary>
    Function cisla(ByVal panel As Control) As String
        Dim popisky() As String = {"LabelSerie", "LabelVsaditKolik", "LabelSerieProfit", "LabelCelkovyProfit"}
        Return String.Join("|", popisky.Select(Function(popisek) panel.Controls.Find(popisek, True)(0).Text.Replace(" ", "")))
    End Function

    ''' <summary>
    ''' "+" for each of the six bets (red, black, odd, even, 1-18, 19-36) that is up so far, "-" for
    ''' each that is down.
    ''' </summary>
    Function vyhrane(ByVal system As Object) As String
        Dim vysledek = ""
        For i = 0 To 5
            vysledek &= If(system.hra(i).celkemProfit > 0, "+", "-")
        Next
        Return vysledek
    End Function

End Module
