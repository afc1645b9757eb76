Public Class systemVelkyMartingale
    Inherits urciTah
    ''' <summary> Hracova zakladna pole bude index v jakem poradi jsou vsazky - vsazka, profit, celkprofit, sazka
    ''' Pořadu čísel pole: 
    ''' 3=sude
    ''' 2=liche
    ''' 1=cerna
    ''' 0=cervena
    ''' 4=nizka
    ''' 5=vysoka
    ''' </summary>
    Public hra() As barva
    ''' <summary>Vynuluje seriaktualni na 1</summary>
    Public Sub vynulujSerieaktualni()
        For x = 0 To 5
            Me.hra(x).serieAktualni = 1
        Next
    End Sub
    ''' <summary>Nastavi SerieSazka na zakladniSazka</summary>
    Public Sub vynulujSerieSazka()
        For x = 0 To 5
            Me.hra(x).serieSazka = Me.hra(x).zakladniSazka
        Next
    End Sub
    ''' <summary>Vynuluji celkemprofit na 0</summary>
    Public Sub vynulujCelkemProfit()
        For x = 0 To 5
            Me.hra(x).celkemProfit = 0
        Next
    End Sub
    ''' <summary>Vynuluji serieprofit na 0</summary>
    Public Sub vynulujSerieProfit()
        For x = 0 To 5
            Me.hra(x).serieProfit = 0
        Next
    End Sub
    Public Sub vynulujVse()
        vynulujSerieaktualni()
        vynulujSerieSazka()
        vynulujCelkemProfit()
        vynulujSerieProfit()
    End Sub
   
    ''' <summary>Vypocte zda muzu hrat a vzsadku nebo ne a take 
    ''' obnovi vysledky v Me.hra</summary>
    ''' <remarks>Vraci informace do pole poradi su su zprava doleva
    ''' 3 Sude
    ''' 2 Liche
    ''' 1 cerna
    ''' 0 cervena
    ''' 4 Nizka
    ''' 5 Vysoka</remarks> 
    Public Sub vypoctiTah()
        ''jeNula???
        If Me.jeNula() = True Then
            Me.prohra(barvaCerna)
            Me.prohra(barvaCervena)
            Me.prohra(barvaSuda)
            Me.prohra(barvaLicha)
            Me.prohra(barvaNizka)
            Me.prohra(barvaVysoka)
            Exit Sub
        End If
        ' Cerna Cervena  vsazka
        Dim cerna As Boolean = Me.jeCerna()
        If cerna = False Then
            Me.prohra(barvaCerna)
            Me.vyhra(barvaCervena)
        ElseIf cerna = True Then
            Me.vyhra(barvaCerna)
            Me.prohra(barvaCervena)
        End If
        ' Sude Liche
        Dim sude As Boolean = Me.jeSude()
        If sude = False Then
            Me.prohra(barvaSuda)
            Me.vyhra(barvaLicha)
        ElseIf sude = True Then
            Me.vyhra(barvaSuda)
            Me.prohra(barvaLicha)
        End If
        ' Vysoka Nizka
        Dim nizka As Boolean = Me.jeNizka()
        If nizka = False Then
            Me.prohra(barvaNizka)
            Me.vyhra(barvaVysoka)
        ElseIf nizka = True Then
            Me.vyhra(barvaNizka)
            Me.prohra(barvaVysoka)
        End If
    End Sub
    Public Sub vyhra(ByVal barva As Byte)
        Me.hra(barva).serieAktualni = 1
        Me.hra(barva).serieProfit = 0
        ' A win adds only the current stake to the total. Earlier losses in the series were
        ' already subtracted there.
        Me.hra(barva).celkemProfit += Me.hra(barva).serieSazka
        Me.hra(barva).serieSazka = Me.hra(barva).zakladniSazka
    End Sub
    Public Sub prohra(ByVal barva As Byte)
        ' While the loss count is below ZakladniSerie, the series continues. For example, with
        ' ZakladniSerie 3, the first two losses double the stake and the third resets everything.
        If Me.hra(barva).serieAktualni < Me.hra(barva).ZakladniSerie Then
            Me.hra(barva).serieProfit -= Me.hra(barva).serieSazka
            Me.hra(barva).celkemProfit -= Me.hra(barva).serieSazka
            ' Doubling plus one: with a base stake of 1, successive losses stake 1, 3, 7, 15.
            Me.hra(barva).serieSazka = Me.hra(barva).serieSazka * 2 + 1
            Me.hra(barva).serieAktualni += 1
            Exit Sub
        End If
        Me.hra(barva).serieAktualni = 1
        ' The closing loss still counts against the total, but the series profit is cleared rather
        ' than reduced.
        Me.hra(barva).celkemProfit -= Me.hra(barva).serieSazka
        Me.hra(barva).serieProfit = 0
        Me.hra(barva).serieSazka = Me.hra(barva).zakladniSazka
    End Sub

    ''' <summary>Vnitrni strutktura pro hrace</summary>
    Public Structure barva
        ''' <summary>
        ''' vsazka
        ''' </summary>
        Public serieSazka As Single
        Public celkemProfit As Single
        Public serieProfit As Single
        Public zakladniSazka As Single
        Public ZakladniSerie As Byte
        ''' <summary>Prubezna serie kterou sledyji, pri ziskuprofitu 1 pri prohre +1 
        ''' </summary>
        Public serieAktualni As Byte
    End Structure
    Public Sub New()
        ' ReDim takes the upper bound, so this makes seven elements, 0 to 6, while every loop here
        ' walks only 0 to 5.
        ReDim hra(6)
    End Sub
End Class
