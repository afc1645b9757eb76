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
    ''' The four figures a system panel shows: series step, next stake, series profit, total profit.
    ''' Spaces are dropped, since "# ###" groups digits and Mono puts one after the minus sign.
    ''' </summary>
    Function cisla(ByVal panel As Control) As String
        Return String.Join("|", panel.Controls.Find("LabelSerie", True)(0).Text.Replace(" ", ""), panel.Controls.Find("LabelVsaditKolik", True)(0).Text.Replace(" ", ""), panel.Controls.Find("LabelSerieProfit", True)(0).Text.Replace(" ", ""), panel.Controls.Find("LabelCelkovyProfit", True)(0).Text.Replace(" ", ""))
    End Function

End Module
