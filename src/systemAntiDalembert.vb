''' <summary>
''' Plays six even-money bets side by side (red, black, even, odd, low and high), each with its own
''' entry in hra holding its stake, its step in the series and its profits. vypoctiTah reads the
''' spin through jeNula, jeCerna, jeSude and jeNizka and settles each bet through vyhra or prohra: a
''' zero loses all six, otherwise each pair gets one win and one loss. A loss raises the stake by
''' the base stake, a win lowers it by the same amount. zakladniSazka and ZakladniSerie must be set
''' before vynulujVse, which copies the base into the stakes.
''' </summary>
Public Class systemAntiDalembert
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
        ''' <summary>
        ''' Step in the current series, 1 after a reset; prohra raises it only while it is below
        ''' ZakladniSerie.
        ''' </summary>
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
    ''' The stake just won is credited before the step and stake change. With base 10 at step 3 and
    ''' stake 30, a win gives step 2 and stake 20; at step 1 the stake simply stays at the base.
    ''' </summary>
    Public Sub vyhra(ByVal barva As Byte)
        hra(barva).celkemProfit += hra(barva).serieSazka
        ' The guard keeps the Byte step from dropping to 0.
        If hra(barva).serieAktualni < 2 Then
            hra(barva).serieAktualni = 1
            hra(barva).serieProfit = 0
            hra(barva).serieSazka = hra(barva).zakladniSazka
        Else
            hra(barva).serieAktualni -= 1
            hra(barva).serieProfit += hra(barva).serieSazka
            hra(barva).serieSazka -= hra(barva).zakladniSazka
        End If
    End Sub

    ''' <summary>
    ''' Example, base 10 and ZakladniSerie 3: losses from step 1 give stakes 20 then 30 with
    ''' celkemProfit at -30, and a third loss, at step 3, leaves -60 and resets to step 1 and stake
    ''' 10. With ZakladniSerie 0 or 1 every loss resets, so the stake stays at the base.
    ''' </summary>
    Public Sub prohra(ByVal barva As Byte)
        If hra(barva).serieAktualni < hra(barva).ZakladniSerie Then
            hra(barva).serieAktualni += 1
            hra(barva).serieProfit -= hra(barva).serieSazka
            hra(barva).celkemProfit -= hra(barva).serieSazka
            hra(barva).serieSazka += hra(barva).zakladniSazka
        ElseIf hra(barva).serieAktualni < 2 Then
            hra(barva).serieAktualni = 1
            hra(barva).serieProfit = 0
            hra(barva).celkemProfit -= hra(barva).serieSazka
            hra(barva).serieSazka = hra(barva).zakladniSazka
        Else
            hra(barva).serieAktualni = 1
            hra(barva).serieProfit = 0
            hra(barva).celkemProfit -= hra(barva).serieSazka
            hra(barva).serieSazka = hra(barva).zakladniSazka
        End If
    End Sub


End Class
