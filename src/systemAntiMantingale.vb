''' <summary>
''' Plays the same six even-money bets with a doubling scheme: each loss doubles the stake of that
''' bet, and any win credits the stake and returns to the base stake. vypoctiTah reads the spin
''' through jeNula, jeCerna, jeSude and jeNizka and calls vyhra or prohra for each bet, with a zero
''' losing all six. A loss at step ZakladniSerie ends the series and resets it to the base.
''' </summary>
Public Class systemAntiMantingale
    Inherits urciTah


    ''' <summary>
    ''' Seven slots, 0 to 6; the reset routines and vypoctiTah touch only the six entries named by
    ''' the barva indices.
    ''' </summary>
    Public hra(6) As barva


    Public Structure barva
        Dim serieSazka As Single
        Dim celkemProfit As Single
        Dim serieProfit As Single
        Dim zakladniSazka As Single
        Dim ZakladniSerie As Byte
        Dim serieAktualni As Byte
    End Structure

    Public Sub vynulujSerieaktualni()
        hra(barvaCervena).serieAktualni = 1
        hra(barvaCerna).serieAktualni = 1
        hra(barvaSuda).serieAktualni = 1
        hra(barvaLicha).serieAktualni = 1
        hra(barvaNizka).serieAktualni = 1
        hra(barvaVysoka).serieAktualni = 1
    End Sub

    Public Sub vynulujSerieSazka()
        hra(barvaCervena).serieSazka = hra(barvaCervena).zakladniSazka
        hra(barvaCerna).serieSazka = hra(barvaCerna).zakladniSazka
        hra(barvaSuda).serieSazka = hra(barvaSuda).zakladniSazka
        hra(barvaLicha).serieSazka = hra(barvaLicha).zakladniSazka
        hra(barvaNizka).serieSazka = hra(barvaNizka).zakladniSazka
        hra(barvaVysoka).serieSazka = hra(barvaVysoka).zakladniSazka
    End Sub

    Public Sub vynulujCelkemProfit()
        hra(barvaCervena).celkemProfit = 0
        hra(barvaCerna).celkemProfit = 0
        hra(barvaSuda).celkemProfit = 0
        hra(barvaLicha).celkemProfit = 0
        hra(barvaNizka).celkemProfit = 0
        hra(barvaVysoka).celkemProfit = 0
    End Sub

    Public Sub vynulujSerieProfit()
        hra(barvaCervena).serieProfit = 0
        hra(barvaCerna).serieProfit = 0
        hra(barvaSuda).serieProfit = 0
        hra(barvaLicha).serieProfit = 0
        hra(barvaNizka).serieProfit = 0
        hra(barvaVysoka).serieProfit = 0
    End Sub

    Public Sub vynulujVse()
        vynulujSerieaktualni()
        vynulujSerieSazka()
        vynulujCelkemProfit()
        vynulujSerieProfit()
    End Sub

    Public Sub vypoctiTah()

        'Ziskam jestli nahodou nevypadla nula
        Dim _blnZjistiJeNula As Boolean = jeNula()
        'Pokud vypadla nula
        If _blnZjistiJeNula = True Then
            'prohra vsem
            prohra(barvaCervena)
            prohra(barvaCerna)
            prohra(barvaSuda)
            prohra(barvaLicha)
            prohra(barvaNizka)
            prohra(barvaVysoka)
            'Pokud nevypadla nula jde se 
        Else
            'Zjisteni jestli nahodou nevypadla cerna barva
            Dim _blnZjistiJeCerna As Boolean = jeCerna()
            'jestli nevypadla cerna barva
            If _blnZjistiJeCerna = False Then
                vyhra(barvaCervena)
                prohra(barvaCerna)
                'Pokud vypadla cerna barva
            ElseIf _blnZjistiJeCerna = True Then
                prohra(barvaCervena)
                vyhra(barvaCerna)
            End If

            Dim _blnZjistiJeSude As Boolean = jeSude()
            If _blnZjistiJeSude = True Then
                vyhra(barvaSuda)
                prohra(barvaLicha)
            Else
                prohra(barvaSuda)
                vyhra(barvaLicha)
            End If

            Dim _blnZjistiJeNizka As Boolean = jeNizka()
            If _blnZjistiJeNizka = True Then
                vyhra(barvaNizka)
                prohra(barvaVysoka)
            Else
                prohra(barvaNizka)
                vyhra(barvaVysoka)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A win at any step ends the series, so serieProfit, which here only ever accumulates losses,
    ''' is cleared rather than credited.
    ''' </summary>
    Public Sub vyhra(ByVal barva As Byte)
        hra(barva).serieAktualni = 1
        hra(barva).serieProfit = 0
        hra(barva).celkemProfit += hra(barva).serieSazka
        hra(barva).serieSazka = hra(barva).zakladniSazka
    End Sub

    ''' <summary>
    ''' Example, base 10 and ZakladniSerie 4: stakes run 10, 20, 40, 80 while celkemProfit falls to
    ''' -70; the loss of 80 at step 4 brings it to -150 and resets to step 1 and stake 10.
    ''' </summary>
    Public Sub prohra(ByVal barva As Byte)
        If hra(barva).serieAktualni < hra(barva).ZakladniSerie Then
            hra(barva).serieProfit -= hra(barva).serieSazka
            hra(barva).celkemProfit -= hra(barva).serieSazka
            ' Doubles the current stake, not the base, so after k losses in a row the stake is the
            ' base times 2 to the power k.
            hra(barva).serieSazka = hra(barva).serieSazka * 2
            hra(barva).serieAktualni += 1
        Else
            hra(barva).serieAktualni = 1
            hra(barva).celkemProfit -= hra(barva).serieSazka
            ' On this last loss serieProfit is cleared instead of charged, so it does not show the
            ' loss that ended the series.
            hra(barva).serieProfit = 0
            hra(barva).serieSazka = hra(barva).zakladniSazka
        End If

    End Sub

End Class
