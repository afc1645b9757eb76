''' <summary>
''' Plays the same six even-money bets, but takes each new stake from the table radaFib, where each
''' entry is the sum of the two before it: a loss moves one step up the table, a win two steps down.
''' vypoctiTah reads the spin and settles each bet through vyhra or prohra. Both refill radaFib from
''' that bet's base stake and ZakladniSerie before reading it, so one table serves all six bets in
''' turn. A loss at step ZakladniSerie resets the series to step 1.
''' </summary>
Public Class systemAntiFibonacci
    Inherits urciTah


    ''' <summary>
    ''' Seven slots, 0 to 6; the reset routines and vypoctiTah touch only the six entries named by
    ''' the barva indices.
    ''' </summary>
    Public hra(6) As barva
    ''' <summary>
    ''' Filled only up to index ZakladniSerie, at most 255, so the upper slots stay unused. Double
    ''' holds the terms of a long series that Integer could not.
    ''' </summary>
    Private radaFib(1000) As Double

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

    Public Sub vyhra(ByVal barva As Byte)
        hra(barva).celkemProfit += hra(barva).serieSazka
        ' Refilled on every call because the previous settlement may have filled the table from
        ' another bet's base and length.
        naplnRaduFib(barva)
        ' Below step 3 the series resets, which also keeps the Byte step from going under 1 after
        ' subtracting 2.
        If hra(barva).serieAktualni < 3 Then
            hra(barva).serieAktualni = 1
            hra(barva).serieProfit = 0
            hra(barva).serieSazka = hra(barva).zakladniSazka
        Else
            ' With the table 0, 10, 10, 20, 30, 50, a win at step 4 with stake 30 adds 30 to
            ' celkemProfit and moves to step 2, stake 10.
            hra(barva).serieAktualni -= 2
            hra(barva).serieProfit += hra(barva).serieSazka
            hra(barva).serieSazka = radaFib(hra(barva).serieAktualni)
        End If
    End Sub

    ''' <summary>
    ''' Each loss takes the next table entry. With base 10 and ZakladniSerie 5, losses from step 1
    ''' give stakes 10, 20, 30, 50, and a loss at step 5 resets to step 1 and stake 10.
    ''' </summary>
    Public Sub prohra(ByVal barva As Byte)
        naplnRaduFib(barva)
        ' The step grows only while below ZakladniSerie, so the index stays within the part of
        ' radaFib that naplnRaduFib has just filled.
        If hra(barva).serieAktualni < hra(barva).ZakladniSerie Then
            hra(barva).serieAktualni += 1
            hra(barva).serieProfit -= hra(barva).serieSazka
            hra(barva).celkemProfit -= hra(barva).serieSazka
            hra(barva).serieSazka = radaFib(hra(barva).serieAktualni)
        ElseIf hra(barva).serieAktualni < 2 Then
            hra(barva).serieAktualni = 1
            hra(barva).serieProfit = 0
            hra(barva).celkemProfit -= hra(barva).serieSazka
            hra(barva).serieSazka = radaFib(hra(barva).serieAktualni)
        Else
            hra(barva).serieAktualni = 1
            hra(barva).serieProfit = 0
            hra(barva).celkemProfit -= hra(barva).serieSazka
            hra(barva).serieSazka = radaFib(hra(barva).serieAktualni)
        End If
    End Sub

    ''' <summary>
    ''' Called with the bet being settled, so each bet's stakes come from its own base stake and
    ''' series length.
    ''' CInt rounds a fractional base half to even, so 2.5 becomes 2. Example with base 10 and
    ''' ZakladniSerie 5: 0, 10, 10, 20, 30, 50. With ZakladniSerie below 2 only indices 0 and 1 are
    ''' set.
    ''' </summary>
    Sub naplnRaduFib(ByVal barva As Byte)
        Dim i As Byte
        radaFib(0) = 0
        radaFib(1) = CInt(hra(barva).zakladniSazka)
        For i = 2 To hra(barva).ZakladniSerie
            radaFib(i) = radaFib(i - 1) + radaFib(i - 2)
        Next i
    End Sub
End Class
