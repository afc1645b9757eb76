''' <summary>
''' Records roulette results entered on a grid of number buttons or loaded from a text file, keeps
''' them in a list box, and after each one starts the strategy objects whose controls sit on the
''' main form. Every number goes through prirad_tah, whether it comes from the 37 buttons or from a
''' file import. prirad_tah stores the number, appends and selects it in the list, then walks
''' FlowLayoutPanel1 on FormHlavni to start the matching objects held in deklarace. The save handler
''' writes the list as numbers each followed by a semicolon, and the load handler parses that format
''' back and replays each number through prirad_tah. Captions can be switched between the Czech and
''' English resource sets.
''' </summary>
Public Class ruleta


    ''' <summary>
    ''' Holds the last number drawn, which is 0 to 36 when it comes from the buttons or the file
    ''' import; the Byte type alone would allow up to 255.
    ''' </summary>
    Dim vylosovaneCisl As Byte
  
    ''' <summary>
    ''' The property is untyped, so it accepts any Object. The setter's CByte throws for values
    ''' outside 0 to 255 or values that cannot be converted, and in that case the field keeps its
    ''' old value.
    ''' </summary>
    Property vylosovaneCislo
        Get
            Return vylosovaneCisl
        End Get
        Set(ByVal value)
            vylosovaneCisl = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Every draw enters here. The field and the list are updated before any strategy is started,
    ''' so the new number is already in place when each start() runs.
    ''' </summary>
    Public Sub prirad_tah(ByVal vylosovane_cislo As Byte)
        vylosovaneCisl = vylosovane_cislo
        listbox_jakeCisloPadlo.Items.Add(vylosovaneCisl)
        ' Selecting the last index keeps the newest number highlighted and scrolled into view;
        ' with one item, Count - 1 is 0.
        listbox_jakeCisloPadlo.SelectedIndex = listbox_jakeCisloPadlo.Items.Count - 1
        Dim jakaStrategie As Control

        ' Controls are matched by Name only, in the panel's control order, and a control whose
        ' name is not listed is ignored. Two controls with the same listed name would start the
        ' same deklarace object twice for one draw.
        For Each jakaStrategie In FormHlavni.FlowLayoutPanel1.Controls
            Select Case jakaStrategie.Name
                Case "martingale"
                    deklarace._cMartingale.start()
                Case "dalembert"
                    deklarace._cDalembert.start()
                Case "velkyMartingale"
                    deklarace._cVelkyMartingale.start()
                Case "antiMartingale"
                    deklarace._cAntiMantingale.start()
                Case "fibonacci"
                    deklarace._cFibonacci.start()
                Case "antiFibonacci"
                    deklarace._cAntiFibonacci.start()
                Case "antiDalembert"
                    deklarace._cAntiDalembert.start()
                Case "oscar"
                    deklarace._cOscar.start()
                Case "dveNahoruDveDolu"
                    deklarace._cdveNahoruDveDolu.start()
                Case "kralovsky"
                    deklarace._cKralovsky.start()
                Case Else
            End Select
        Next
    End Sub


    ''' <summary>
    ''' Each of the 37 number buttons, 0 through 36, passes its own value straight to prirad_tah.
    ''' </summary>
    Private Sub Button_cislo_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_1.Click
        prirad_tah(1)
    End Sub

    Private Sub Button_cislo_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_2.Click
        prirad_tah(2)
    End Sub

    Private Sub Button_cislo_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_4.Click
        prirad_tah(4)
    End Sub

    Private Sub Button_cislo_nula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_nula.Click
        prirad_tah(0)
    End Sub

    Private Sub Button_cislo_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_3.Click
        prirad_tah(3)
    End Sub

    Private Sub Button_cislo_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_5.Click
        prirad_tah(5)
    End Sub

    Private Sub Button_cislo_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_6.Click
        prirad_tah(6)
    End Sub

    Private Sub Button_cislo_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_7.Click
        prirad_tah(7)
    End Sub

    Private Sub Button_cislo_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_8.Click
        prirad_tah(8)
    End Sub

    Private Sub Button_cislo_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_9.Click
        prirad_tah(9)
    End Sub

    Private Sub Button_cislo_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_10.Click
        prirad_tah(10)
    End Sub

    Private Sub Button_cislo_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_11.Click
        prirad_tah(11)
    End Sub

    Private Sub Button_cislo_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_12.Click
        prirad_tah(12)
    End Sub

    Private Sub Button_cislo_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_13.Click
        prirad_tah(13)
    End Sub

    Private Sub Button_cislo_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_14.Click
        prirad_tah(14)
    End Sub

    Private Sub Button_cislo_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_15.Click
        prirad_tah(15)
    End Sub

    Private Sub Button_cislo_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_16.Click
        prirad_tah(16)
    End Sub

    Private Sub Button_cislo_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_17.Click
        prirad_tah(17)
    End Sub

    Private Sub Button_cislo_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_18.Click
        prirad_tah(18)
    End Sub

    Private Sub Button_cislo_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_19.Click
        prirad_tah(19)
    End Sub

    Private Sub Button_cislo_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_20.Click
        prirad_tah(20)
    End Sub

    Private Sub Button_cislo_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_21.Click
        prirad_tah(21)
    End Sub

    Private Sub Button_cislo_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_22.Click
        prirad_tah(22)
    End Sub

    Private Sub Button_cislo_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_23.Click
        prirad_tah(23)
    End Sub

    Private Sub Button_cislo_24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_24.Click
        prirad_tah(24)
    End Sub

    Private Sub Button_cislo_25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_25.Click
        prirad_tah(25)
    End Sub

    Private Sub Button_cislo_26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_26.Click
        prirad_tah(26)
    End Sub

    Private Sub Button_cislo_27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_27.Click
        prirad_tah(27)
    End Sub

    Private Sub Button_cislo_28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_28.Click
        prirad_tah(28)
    End Sub

    Private Sub Button_cislo_29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_29.Click
        prirad_tah(29)
    End Sub

    Private Sub Button_cislo_30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_30.Click
        prirad_tah(30)
    End Sub

    Private Sub Button_cislo_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_31.Click
        prirad_tah(31)
    End Sub

    Private Sub Button_cislo_32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_32.Click
        prirad_tah(32)
    End Sub

    Private Sub Button_cislo_33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_33.Click
        prirad_tah(33)
    End Sub

    Private Sub Button_cislo_34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_34.Click
        prirad_tah(34)
    End Sub

    Private Sub Button_cislo_35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_35.Click
        prirad_tah(35)
    End Sub

    Private Sub Button_cislo_36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cislo_36.Click
        prirad_tah(36)
    End Sub

    Private Sub VymažToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VymažToolStripMenuItem.Click
        ' Only the list is emptied; vylosovaneCisl keeps the last number and no strategy is
        ' notified.
        listbox_jakeCisloPadlo.Items.Clear()
    End Sub


    Sub UložČíslaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UložČíslaToolStripMenuItem.Click
        ' This is the same filter the import dialog uses, so saved files show up there.
        SaveFileDialog1.Filter = "Soubory rulety txt (*.txt) |*.txt"
        SaveFileDialog1.Title = "Vyberte složku kam se má uložit export čísel z rulety"
        ' An empty list shows an error box instead of opening the dialog.
        If listbox_jakeCisloPadlo.Items.Count > 0 Then
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim i As Integer
                Dim j As String
                Dim pocet As Integer = listbox_jakeCisloPadlo.Items.Count
                i = 0
                j = ""
                ' Each item is followed by a semicolon, so items 12, 0 and 5 give "12;0;5;". That
                ' trailing separator matters because the load handler only imports a number once a
                ' non-digit follows it.
                While pocet > i
                    j = j & (listbox_jakeCisloPadlo.Items(i) & ";")
                    i = i + 1
                End While
                ' False overwrites an existing file rather than appending to it.
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, j, False)
            End If
        Else
            MsgBox("Není co ukládat", MsgBoxStyle.Critical, "Chyba")
        End If
    End Sub
    Public Sub zmenJazyk(ByVal jaky As Byte)
        ' A language code other than the two listed leaves every caption as it is.
        Select Case jaky
            Case cAJazyky.cesky
                LabelSystem.Text = My.Resources.jCesky.Ruleta
                VymažToolStripMenuItem.Text = My.Resources.jCesky.Vymaž
                UložČíslaToolStripMenuItem.Text = My.Resources.jCesky.UlozCisla
                NačtiČíslaToolStripMenuItem.Text = My.Resources.jCesky.NactiCisla
            Case cAJazyky.anglicky
                LabelSystem.Text = My.Resources.jAnglicky.Ruleta
                VymažToolStripMenuItem.Text = My.Resources.jAnglicky.Vymaž
                UložČíslaToolStripMenuItem.Text = My.Resources.jAnglicky.UlozCisla
                NačtiČíslaToolStripMenuItem.Text = My.Resources.jAnglicky.NactiCisla
        End Select
    End Sub

    Public Sub zmenJazyk()
        ' This overload sets only the label, always to the Czech text, and leaves the menu items
        ' untouched.
        LabelSystem.Text = My.Resources.jCesky.Ruleta
    End Sub


    ''' <summary>
    ''' Import appends to the current list without clearing it, and each number read starts the
    ''' strategies just as a button click does.
    ''' </summary>
    Public Sub NačtiČíslaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NačtiČíslaToolStripMenuItem.Click
        OpenFileDialog1.Filter = "Soubory rulety txt (*.txt) |*.txt"

        OpenFileDialog1.InitialDirectory = Application.StartupPath

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim StahnutyText As String = "0"
            Dim CtuciSe As String = Nothing

            Try
                StahnutyText = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
            Catch ex As Exception
                ' A read failure ends the import silently, with no message and nothing added.
                Exit Sub
            End Try

            ' The first character seeds the current run so that the loop can start at index 1; an
            ' empty file skips both this step and the loop.
            If StahnutyText.Length > 0 AndAlso IsNumeric(StahnutyText.Substring(0, 1)) Then
                ''' Jestliže je znak číslo
                CtuciSe = StahnutyText.Substring(0, 1)
            End If

            For i = 1 To StahnutyText.Length - 1 ''' Cyklus čtení všech čísel od 1 až do konce souboru...
                If IsNumeric(StahnutyText.Substring(i, 1)) Then ''' Jestliže je znak číslo
                    ' Digits accumulate into a multi-digit string, so '3' then '2' builds "32".
                    ' Concatenating onto Nothing yields just the new digit.
                    CtuciSe += StahnutyText.Substring(i, 1) ''' Přidá se k čtenému
                Else ''' Jestliže je znak text
                    ' An empty run, such as between two separators in a row, is skipped here, and
                    ' so is anything 37 or above. For example, "12;;0;5;" imports 12, 0 and 5.
                    If CtuciSe <> "" AndAlso CInt(CtuciSe) < 37 Then
                        prirad_tah(CInt(CtuciSe))
                    End If
                    ' The run is reset after every separator. VB treats Nothing as equal to "" in
                    ' the check above, so an empty run is never passed to CInt.
                    CtuciSe = Nothing
                End If
                ' This is true when i is a multiple of 100: i = 200 gives 2 = 2, while i = 150
                ' gives 1 against 1.5. Every 100 characters the form processes pending messages,
                ' so a long import does not freeze the window.
                If Fix(i / 100) = (i / 100) Then
                    Application.DoEvents()
                End If
            Next
        End If
    End Sub
End Class
